''' <summary>
''' Exercises the book SOAP service by inserting one book with fixed placeholder fields and then
''' querying it with a filter built from the same placeholder strings. Both requests are Newtonsoft
''' JSON strings passed to srvLlibresSoapClient, and the query's JSON answer is parsed back into
''' LLIBRE objects. executaTest runs the insert before the query. Every method rethrows with a bare
''' Throw, so the original exception and its stack trace reach the form.
''' </summary>
Public Class Llibres
    ''' <summary>
    ''' True means only that both calls finished without throwing. The books the query returns are
    ''' discarded, so an empty result still counts as success.
    ''' </summary>
    Public Shared Function executaTest() As Boolean
        Try
            AfegirLlibre()
            DonaLlibresPerFiltre()
            Return True
        Catch ex As Exception
            Throw
        End Try
    End Function
    Private Shared Sub AfegirLlibre()
        Try
            ' Nine key/value entries are built here, each with ID_LLIBRE -1 like the book itself.
            ' The eight named-field entries carry VALOR strings that reappear in
            ' DonaLlibresPerFiltre's filter, for example cv_CAMP_ISBN for the ISBN field.
            Dim claus As New List(Of Model.LLIBRE_CLAU_VALOR)
            Dim llibres As New List(Of Model.LLIBRE)
            Dim llibre As New Model.LLIBRE
            llibre.TIPUS = Datasets.eTipusPublicacio.Llibre
            llibre.ID_LLIBRE = -1 'Nou registre
            Dim clau As New Model.LLIBRE_CLAU_VALOR
            clau.CLAU = 1 'ISBD
            clau.VALOR = "1"
            clau.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau)

            Dim clau2 As New Model.LLIBRE_CLAU_VALOR
            clau2.CLAU = Datasets.TransformadorDadesLlibres.CAMP_SIGNATURA
            clau2.VALOR = "cv_CAMP_SIGNATURA"
            clau2.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau2)

            Dim clau3 As New Model.LLIBRE_CLAU_VALOR
            clau3.CLAU = Datasets.TransformadorDadesLlibres.CAMP_TITOL
            clau3.VALOR = "cv_CAMP_TITOL"
            clau3.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau3)

            Dim clau4 As New Model.LLIBRE_CLAU_VALOR
            clau4.CLAU = Datasets.TransformadorDadesLlibres.CAMP_AUTOR
            clau4.VALOR = "cv_CAMP_AUTOR"
            clau4.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau4)

            Dim clau5 As New Model.LLIBRE_CLAU_VALOR
            clau5.CLAU = Datasets.TransformadorDadesLlibres.CAMP_TEMA
            clau5.VALOR = "cv_CAMP_TEMA"
            clau5.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau5)

            Dim clau6 As New Model.LLIBRE_CLAU_VALOR
            clau6.CLAU = Datasets.TransformadorDadesLlibres.CAMP_ISBN
            clau6.VALOR = "cv_CAMP_ISBN"
            clau6.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau6)

            Dim clau7 As New Model.LLIBRE_CLAU_VALOR
            clau7.CLAU = Datasets.TransformadorDadesLlibres.CAMP_ISSN
            clau7.VALOR = "cv_CAMP_ISSN"
            clau7.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau7)

            Dim clau8 As New Model.LLIBRE_CLAU_VALOR
            clau8.CLAU = Datasets.TransformadorDadesLlibres.CAMP_LLOC_PUB
            clau8.VALOR = "cv_CAMP_LLOC_PUB"
            clau8.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau8)

            Dim clau9 As New Model.LLIBRE_CLAU_VALOR
            clau9.CLAU = Datasets.TransformadorDadesLlibres.CAMP_DATA_ENTRADA
            clau9.VALOR = "cv_CAMP_DATA_ENTRADA"
            clau9.ID_LLIBRE = -1 'Nou registre
            claus.Add(clau9)

            ' The book's LLIBRE_CLAU_VALOR collection is never assigned here, so the LLIBRE
            ' constructor must create it or Add throws.
            For Each clauLlibre As Model.LLIBRE_CLAU_VALOR In claus
                Dim nclau As Model.LLIBRE_CLAU_VALOR = clauLlibre
                llibre.LLIBRE_CLAU_VALOR.Add(nclau)
            Next
            llibres.Add(llibre) 'Només volem afegir 1 llibre
            Dim client As New serveiLlibres.srvLlibresSoapClient
            ' The service takes a JSON array, so even a single book is sent inside a list.
            ' ActualitzaLlibres's return value is ignored.
            Dim s As String = Newtonsoft.Json.JsonConvert.SerializeObject(llibres)
            client.ActualitzaLlibres(s)
            client.Close()

        Catch ex As Exception
            Throw
        End Try

    End Sub

    Public Shared Function DonaLlibresPerFiltre() As List(Of Model.LLIBRE)
        Try
            Dim filtre As New Datasets.FiltreDadesLlibres
            filtre.cognomsAutor = "CAMP_AUTOR"
            filtre.ISBN = "cv_CAMP_ISBN"
            filtre.ISSN = "cv_CAMP_ISSN"
            filtre.llocPublicacio = "cv_CAMP_LLOC_PUB"
            filtre.nomAutor = "cv_CAMP_AUTOR"
            filtre.signatura = "CAMP_SIGNATURA"
            filtre.tema = "cv_CAMP_TEMA"
            filtre.tipusPublicacio = Datasets.eTipusPublicacio.Llibre
            filtre.titol = "cv_CAMP_TITOL"
            Dim client As New serveiLlibres.srvLlibresSoapClient
            Dim lretorn As New List(Of Model.LLIBRE)
            ' On any failure of the request or of parsing, the inner Try calls Abort instead of
            ' Close and then rethrows to the outer handler.
            Try
                Dim sfiltre As String = Newtonsoft.Json.JsonConvert.SerializeObject(filtre)
                Dim s As String = client.DonaLlibresPerFiltre(sfiltre)
                client.Close()
                ' If the response is JSON null, this yields Nothing rather than an empty list.
                lretorn = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of Model.LLIBRE))(s)
                Return lretorn
            Catch ex As Exception
                client.Abort()
                Throw
            End Try
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
