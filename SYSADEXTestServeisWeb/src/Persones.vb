''' <summary>
''' Tests the person SOAP service by inserting one person under a fixed NIF and reading it back
''' three ways: by NIF, by NIF plus name and surnames, and by password plus NIF. The lookup
''' arguments repeat the values AfegirPersona writes. Each lookup opens its own
''' srvPersonesSoapClient, closes it after the call, aborts it if anything throws and rethrows.
''' Responses are Newtonsoft JSON parsed into PERSONA objects and then discarded, and executaTest
''' returns True only when no call throws.
''' </summary>
Public Class Persones
    Public Shared Function executaTest() As Boolean
        Try
            Dim NIF As String = "A00000001"
            AfegirPersona(NIF)
            DonaPersonaperID(NIF)
            ' "Nom Lector" and "Cognom1 Cognom2" match the NOM and COGNOMS set in AfegirPersona,
            ' and "123456" on the next line matches its MOT_PASS.
            DonaPersonesPerIdNomCognom(NIF, "Nom Lector", "Cognom1 Cognom2")
            DonaPersonesPerLogin("123456", NIF)
            Return True
        Catch ex As Exception
            Throw
        End Try
    End Function
    Private Shared Sub AfegirPersona(ByVal NIF As String)
        Try
            Dim lpersones As New List(Of Model.PERSONA)
            Dim nperson As New Model.PERSONA
            nperson.ADRECA = "Carrer de Prova nº 1"
            nperson.COGNOMS = "Cognom1 Cognom2"
            nperson.CP = 2014
            nperson.MOT_PASS = "123456"
            nperson.EMAIL = "lector@biblioteca.example"
            nperson.NIF_PASS = NIF
            nperson.ROL = Datasets.eTipusUsuari.Registrat
            nperson.NOM = "Nom Lector"
            nperson.TELEFON = 932221100
            lpersones.Add(nperson)
            Dim client As New serveiPersones.srvPersonesSoapClient
            ' The person goes inside a one-element list, so ActualitzaPersones receives a JSON
            ' array.
            Dim sjson As String = Newtonsoft.Json.JsonConvert.SerializeObject(lpersones)
            client.ActualitzaPersones(sjson)
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Public Shared Function DonaPersonesPerLogin(sMOT_PASS As String, ByVal sNIF_PASS As String) As List(Of Model.PERSONA)
        Dim client As New serveiPersones.srvPersonesSoapClient
        Dim lretorn As New List(Of Model.PERSONA)
        Try
            Dim s As String = client.DonaPersonesPerLogin(sMOT_PASS, sNIF_PASS)
            client.Close()
            lretorn = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of Model.PERSONA))(s)
            Return lretorn
        Catch ex As Exception
            client.Abort()
            Throw
        End Try
    End Function
    Private Shared Function DonaPersonesPerIdNomCognom(ByVal sNIF As String, ByVal sNOM As String, ByVal sCOGNOM As String) As List(Of Model.PERSONA)
        Dim client As New serveiPersones.srvPersonesSoapClient
        Dim lretorn As New List(Of Model.PERSONA)
        Try
            Dim s As String = client.DonaPersonesPerIdNomCognom(sNIF, sNOM, sCOGNOM)
            client.Close()
            lretorn = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of Model.PERSONA))(s)
            Return lretorn
        Catch ex As Exception
            client.Abort()
            Throw
        End Try
    End Function
    Private Shared Function DonaPersonaperID(ByVal NIF As String) As Model.PERSONA
        Dim client As New serveiPersones.srvPersonesSoapClient
        Try
            Dim s As String = client.DonaPersonesPerId(NIF)
            client.Close()
            ' Unlike the other lookups, this response is parsed as a single PERSONA, not a list.
            Dim persona As Model.PERSONA = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Model.PERSONA)(s)
            Return persona
        Catch ex As Exception
            client.Abort()
            Throw
        End Try
    End Function

End Class
