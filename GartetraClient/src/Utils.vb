''' <summary>
''' Converts asterisks to percent wildcards and refuses patterns with too few non-wildcard
''' characters.
''' </summary>
Public Class Utils

    Public Shared Function trataAsteriscTexteBusqueda(txtBusqueda As String, numMinCaracteres As Integer) As String
        Dim textCercaBD As String = txtBusqueda.Replace("*", "%")
        ' For example, "*ab*" with a minimum of 3 leaves 2 characters and throws.
        If textCercaBD.Replace("%", "").Length < numMinCaracteres Then
            Throw New ApplicationException("El patró de búsqueda és massa genèric.")
        End If
        Return textCercaBD
    End Function
End Class
