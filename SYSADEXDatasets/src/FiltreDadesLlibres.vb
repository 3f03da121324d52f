''' <summary>
''' Holds book search criteria in public fields and wraps some values in % wildcards and a subfield
''' tag, for matching text inside stored tagged field values.
''' </summary>
Public Class FiltreDadesLlibres
    Public tipusPublicacio As eTipusPublicacio
    Public signatura As String
    Public titol As String
    Public nomAutor As String
    Public cognomsAutor As String
    Public tema As String
    Public ISBN As String
    Public ISSN As String
    Public llocPublicacio As String


    Public Function ObtenirCadenaBusquedaSignatura() As String
        Return "%<B>" & signatura & "</B>%"
    End Function
    Public Function ObtenirCadenaBusquedaNomAutor() As String
        Return "%<A>" & nomAutor & "</A>%"
    End Function
    Public Function ObtenirCadenaBusquedaCognomsAutor() As String
        ' Surnames use tag B because stored author values keep the name in subfield A and the
        ' surnames in B.
        Return "%<B>" & cognomsAutor & "</B>%"
    End Function

End Class
