' Gives callers PRESTEC objects from the loans SOAP service and sends changes back to it. Every
' method creates the service client on first use, encodes its arguments as strings, mostly through
' JsonConvert, and turns the service's JSON reply into one PRESTEC or a list. There are two ways
' to fetch a loan by id. DonaPrestecs uses the service's single-loan operation, while
' DonaPrestecPerIdPrestec reuses the list operation behind DonaPrestecsPerIdPrestec and keeps only
' its first entry. Exceptions are rethrown as they are.
Imports Newtonsoft.Json
Imports SYSADEX.Datasets
Imports SYSADEX.Model

Public Class clsPrestecs
    ''' <summary>
    ''' The client is created lazily and then shared by all methods of the instance.
    ''' </summary>
    Dim srvPrestecs As serveiPrestecs.srvPrestecsSoapClient

    Public Function DonaPrestecs(P_ID_PRESTEC As Long) As PRESTEC
        Try
            If srvPrestecs Is Nothing Then srvPrestecs = New serveiPrestecs.srvPrestecsSoapClient

            ' SerializeObject on a Long gives its plain decimal text, so 7 becomes "7". The id
            ' therefore reaches the service in the same form CStr would produce.
            Dim idPrestec As String = JsonConvert.SerializeObject(P_ID_PRESTEC)
            Dim collPrestecIsJson As String = srvPrestecs.DonaPrestec(idPrestec)
            Dim prestec As PRESTEC = JsonConvert.DeserializeObject(Of PRESTEC)(collPrestecIsJson)
            Return prestec
        Catch ex As Exception
            ' Catch with a bare Throw keeps the original exception and its stack trace, so the Try
            ' block adds no handling of its own.
            Throw
        End Try
    End Function

    Public Function DonaPrestecsPerFiltres(dP_DATA_PRESTEC_INI As String, _
                                           dP_DATA_PRESTEC_FI As String, _
                                           estatPrestec As eEstatPrestec, _
                                           sP_NIF_PASS As String, _
                                           sP_NOM As String, _
                                           sP_COGNOM As String, _
                                           filtreLlibres As FiltreDadesLlibres) As List(Of PRESTEC)
        Try
            If srvPrestecs Is Nothing Then srvPrestecs = New serveiPrestecs.srvPrestecsSoapClient
            ' Only the book filter is packed as JSON. The dates, the state and the person fields
            ' pass through exactly as given, without any trimming.
            Dim filtreLlibresToNet As String = JsonConvert.SerializeObject(filtreLlibres)

            Dim collPrestecsIsJson As String = srvPrestecs.DonaPrestecsPerFiltres(dP_DATA_PRESTEC_INI, _
                                                                 dP_DATA_PRESTEC_FI, _
                                                                 estatPrestec, _
                                                                 sP_NIF_PASS, _
                                                                 sP_NOM, _
                                                                 sP_COGNOM, _
                                                                 filtreLlibresToNet)

            Return JsonConvert.DeserializeObject(Of List(Of PRESTEC))(collPrestecsIsJson)


        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function DonaPrestecsPendentsPerIdLlibre(idLlibre As Long) As List(Of PRESTEC)
        Try
            If srvPrestecs Is Nothing Then srvPrestecs = New serveiPrestecs.srvPrestecsSoapClient
            Dim collPrestec As List(Of PRESTEC)

            Dim idLlibreToNet As String = JsonConvert.SerializeObject(idLlibre)
            Dim collPrestecIsJson As String = srvPrestecs.DonaPrestecsPendentsPerIdLlibre(idLlibreToNet)
            collPrestec = JsonConvert.DeserializeObject(Of List(Of PRESTEC))(collPrestecIsJson)

            Return collPrestec

        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns the full deserialized list, which DonaPrestecPerIdPrestec narrows down to its first
    ''' item.
    ''' </summary>
    Public Function DonaPrestecsPerIdPrestec(ID_PRESTEC As Long) As List(Of PRESTEC)
        Try
            If srvPrestecs Is Nothing Then srvPrestecs = New serveiPrestecs.srvPrestecsSoapClient
            Dim collPrestec As List(Of PRESTEC)

            Dim idPrestecToNet As String = JsonConvert.SerializeObject(ID_PRESTEC)
            Dim collPrestecIsJson As String = srvPrestecs.DonaPrestecsPerIdPrestec(idPrestecToNet)
            collPrestec = JsonConvert.DeserializeObject(Of List(Of PRESTEC))(collPrestecIsJson)

            Return collPrestec

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function DonaPrestecPerIdPrestec(ID_PRESTEC As Long) As PRESTEC
        Try
            If srvPrestecs Is Nothing Then srvPrestecs = New serveiPrestecs.srvPrestecsSoapClient
            Dim collPrestec As List(Of PRESTEC)

            Dim idPrestecToNet As String = JsonConvert.SerializeObject(ID_PRESTEC)
            Dim collPrestecIsJson As String = srvPrestecs.DonaPrestecsPerIdPrestec(idPrestecToNet)

            collPrestec = JsonConvert.DeserializeObject(Of List(Of PRESTEC))(collPrestecIsJson)

            ' Only the first entry is returned. An empty list raises ArgumentOutOfRangeException
            ' and a Nothing list raises NullReferenceException, and both are rethrown to the
            ' caller.
            Return collPrestec(0)

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Sub ActualitzaPrestec(prestecs As List(Of PRESTEC))
        Try
            If srvPrestecs Is Nothing Then srvPrestecs = New serveiPrestecs.srvPrestecsSoapClient
            ' The whole list is sent in one call as a JSON array.
            Dim collPrestecNet As String = JsonConvert.SerializeObject(prestecs)

            srvPrestecs.ActualitzaPrestec(collPrestecNet)
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
