' Wraps the books SOAP service for code that works with LLIBRE objects. Each method creates the
' service client on first use, turns its arguments into strings (JSON for lists and filters, CStr
' for numeric ids), calls the matching service operation and deserializes any JSON reply into
' LLIBRE values. Exceptions are rethrown unchanged.
Imports Newtonsoft.Json
Imports SYSADEX.Datasets
Imports SYSADEX.Model

Public Class clsLlibres
    ''' <summary>
    ''' The first method to run creates this client, and every later call on the same instance
    ''' reuses it.
    ''' </summary>
    Dim srvLlibres As serveiLlibres.srvLlibresSoapClient

    Public Sub ActualitzaLlibres(llibres As List(Of LLIBRE))
        Try
            If srvLlibres Is Nothing Then srvLlibres = New serveiLlibres.srvLlibresSoapClient

            Dim collLlibresNet As String = JsonConvert.SerializeObject(llibres)
            srvLlibres.ActualitzaLlibres(collLlibresNet)
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Public Function DonaLlibresPerFiltre(filtre As FiltreDadesLlibres) As List(Of LLIBRE)
        Try
            If srvLlibres Is Nothing Then srvLlibres = New serveiLlibres.srvLlibresSoapClient
            Dim collLlibresIsJson As String

            Dim filtreToNet As String = JsonConvert.SerializeObject(filtre)
            collLlibresIsJson = srvLlibres.DonaLlibresPerFiltre(filtreToNet)
            Return JsonConvert.DeserializeObject(Of List(Of LLIBRE))(collLlibresIsJson)

        Catch ex As Exception
            Throw
        End Try
    End Function
    Public Function DonaLlibresPerIdLlibre(ID_LLIBRE As Long) As LLIBRE
        Try
            If srvLlibres Is Nothing Then srvLlibres = New serveiLlibres.srvLlibresSoapClient
            Dim llibre As LLIBRE
            Dim collLlibresNet As String

            ' The id is sent as its decimal text, so 42 becomes "42", and the reply is a JSON
            ' string that is read back as a single LLIBRE.
            collLlibresNet = srvLlibres.DonaLlibresPerIdLlibre(CStr(ID_LLIBRE))
            llibre = JsonConvert.DeserializeObject(Of LLIBRE)(collLlibresNet)
            Return llibre
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Sub EsborraPerIdLlibre(id_Llibre As Long)

        Try
            If srvLlibres Is Nothing Then srvLlibres = New serveiLlibres.srvLlibresSoapClient

            srvLlibres.EsborraPerIdLlibre(CStr(id_Llibre))
        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
