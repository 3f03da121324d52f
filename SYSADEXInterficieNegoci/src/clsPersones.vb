' Gives callers access to the persons SOAP service. Each lookup creates the service client on
' first use, trims every string argument, sends the arguments to the matching service operation
' and deserializes the returned JSON text into one PERSONA or a list of them. ActualitzaPersones
' works the other way and serializes the list to JSON before sending it. Exceptions propagate to
' the caller unchanged.
Imports Newtonsoft.Json
Imports SYSADEX.Datasets
Imports SYSADEX.Model

Public Class clsPersones
    ''' <summary>
    ''' All four methods share this client, which stays Nothing until the first call creates it.
    ''' </summary>
    Dim srvPersones As serveiPersones.srvPersonesSoapClient

    Public Function DonaPersonaPerId(sNIF_PASS As String) As PERSONA
        Try
            If srvPersones Is Nothing Then srvPersones = New serveiPersones.srvPersonesSoapClient
            Dim persona As PERSONA
            Dim collPersonaNet As String

            ' Trim removes surrounding spaces, so " X123 " is sent as "X123". A Nothing argument
            ' raises NullReferenceException here, before any service call is made.
            collPersonaNet = srvPersones.DonaPersonesPerId(sNIF_PASS.Trim)

            persona = JsonConvert.DeserializeObject(Of PERSONA)(collPersonaNet)
            Return persona


        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function DonaPersonesPerLogin(sMOT_PASS As String, sNIF_PASS As String) As List(Of PERSONA)
        Try
            If srvPersones Is Nothing Then srvPersones = New serveiPersones.srvPersonesSoapClient
            Dim collPersones As List(Of PERSONA)
            Dim collPersonesNet As String

            collPersonesNet = srvPersones.DonaPersonesPerLogin(sMOT_PASS.Trim, sNIF_PASS.Trim)

            collPersones = JsonConvert.DeserializeObject(Of List(Of PERSONA))(collPersonesNet)
            Return collPersones

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function DonaPersonesPerIdNomCognom(sNIF_PASS As String, sNOM As String, sCOGNOM As String) As List(Of PERSONA)
        Try
            If srvPersones Is Nothing Then srvPersones = New serveiPersones.srvPersonesSoapClient
            Dim collPersones As List(Of PERSONA)
            Dim collPersonesNet As String

            ' Because all three criteria are trimmed, none of them may be Nothing.
            collPersonesNet = srvPersones.DonaPersonesPerIdNomCognom(sNIF_PASS.Trim, sNOM.Trim, sCOGNOM.Trim)

            collPersones = JsonConvert.DeserializeObject(Of List(Of PERSONA))(collPersonesNet)
            Return collPersones

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Sub ActualitzaPersones(persones As List(Of PERSONA))
        Try
            If srvPersones Is Nothing Then srvPersones = New serveiPersones.srvPersonesSoapClient
            ' The whole list is sent in a single call as one JSON array.
            Dim collPersonesNet As String = JsonConvert.SerializeObject(persones)

            srvPersones.ActualitzaPersones(collPersonesNet)
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
