''' <summary>
''' Tests the loan SOAP service by sending one new loan, serialized as a one-element JSON array, to
''' ActualitzaPrestec. executaTest returns True once that call completes without throwing. A
''' separate public DonaLlibresPerFiltre builds a placeholder filter, queries the book service and
''' parses the JSON answer into LLIBRE objects.
''' </summary>
Public Class Prestecs
    Public Shared Function executaTest() As Boolean
        Try
            AfegirPrestec()
            Return True
        Catch ex As Exception
            Throw
        End Try
    End Function
    Private Shared Sub AfegirPrestec()
        Try
            Dim prestecs As New List(Of Model.PRESTEC)
            Dim prestec As New Model.PRESTEC
            prestec.COMENTARIS = "asfadfsa"
            ' Now reads the local clock, so each run sends a different DATA_PRESTEC.
            prestec.DATA_PRESTEC = Now
            prestec.ID_LLIBRE = 3
            prestec.ID_PRESTEC = -1 'És un autonumèric

            ' This NIF differs from the A00000001 that Persones inserts, and book id 3 is fixed
            ' rather than taken from the Llibres test.
            Dim NIF As String = "A00000008"
            prestec.NIF_PASS = NIF
            prestecs.Add(prestec)
            Dim client As New serveiPrestecs.srvPrestecsSoapClient()
            Dim s As String = Newtonsoft.Json.JsonConvert.SerializeObject(prestecs)
            client.ActualitzaPrestec(s)
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Public Shared Function DonaLlibresPerFiltre() As List(Of Model.LLIBRE)
        Try
            Dim filtre As New Datasets.FiltreDadesLlibres
            filtre.cognomsAutor = "CAMP_SIGNATURA"
            filtre.ISBN = "cv_CAMP_ISBN"
            filtre.ISSN = "cv_CAMP_ISSN"""
            filtre.llocPublicacio = "cv_CAMP_LLOC_PUB"
            filtre.nomAutor = "cv_CAMP_AUTOR"
            filtre.signatura = "CAMP_SIGNATURA"
            filtre.tema = "cv_CAMP_TEMA"
            filtre.tipusPublicacio = Datasets.eTipusPublicacio.llibre
            filtre.titol = "cv_CAMP_TITOL"
            Dim client As New serveiLlibres.srvLlibresSoapClient
            Dim lretorn As New List(Of Model.LLIBRE)
            Try
                Dim sfiltre As String = Newtonsoft.Json.JsonConvert.SerializeObject(filtre)
                Dim s As String = client.DonaLlibresPerFiltre(sfiltre)
                ' The answer is parsed into a list of LLIBRE, and a JSON null answer gives
                ' Nothing.
                lretorn = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of Model.LLIBRE))(s)
                Return lretorn
            Catch ex As Exception
                Throw
            End Try
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
