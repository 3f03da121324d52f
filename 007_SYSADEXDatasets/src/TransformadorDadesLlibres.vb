Imports System.Xml
Imports System.Reflection
Imports System.IO

''' <summary>
''' Classe per transformar les dades rebudes des d'un component Dan (format XML) i dades alamcenades a la Base de daes en Entities Dades
''' </summary>
Public Class TransformadorDadesLlibres
    ''' <summary>
    ''' Camps base de dades
    ''' </summary>
    Public Const CAMP_SIGNATURA As Integer = 5
    Public Const CAMP_TITOL As Integer = 245
    Public Const CAMP_AUTOR As Integer = 100
    Public Const CAMP_TEMA As Integer = 650

    Public Const CAMP_ISBN As Integer = 21
    Public Const CAMP_ISSN As Integer = 22
    Public Const CAMP_LLOC_PUB As Integer = 259
    Public Const CAMP_DATA_ENTRADA As Integer = 2 ' CAMP AMB LA DATA I HORA DE CREACIÓ DEL REGISTRE

    ''' <summary>
    ''' Permet obtenir el valor d'u nTg que es trodba en la cadena comprimida
    ''' </summary>
    ''' <param name="cadenaXML">Cadena del format llibres comrpimit corresponent a una columna</param>
    ''' <param name="numCamp">Número de camp d?XML de la qual es vol obtenir el valor  </param>
    ''' <param name="Tag">Nom del tag que es vol buscar</param>
    ''' <returns>Retorna una cadena de carcaters amb el valor del Tag, sinó es present retrona una cadena buida</returns>
    Shared Function LlegirValorTagXML(ByVal cadenaXML As String, ByVal numCamp As Integer, ByVal Tag As String) As String
        Dim xmlDoc As New XmlDocument
        xmlDoc.XmlResolver = Nothing
        Try
            xmlDoc.LoadXml(cadenaXML)
        Catch ex As Exception
            Return String.Empty
            'Debes controlar que siempre que se llame a esta funcion, la cadena contenga algo
        End Try
        Dim nodTag As XmlNode = xmlDoc.SelectSingleNode("C" & numCamp.ToString & "/" & Tag)
        If Not IsNothing(nodTag) Then
            Return nodTag.InnerText
        Else
            Return String.Empty
        End If
    End Function


    Public Shared Function GetMetadadesCampsSYSADEXLlibre() As Stream
        Dim execute As Assembly = Assembly.GetExecutingAssembly
        Dim stream As Stream = execute.GetManifestResourceStream("SYSADEX.Datasets.DSMetadadesCampsSysadexLlibre.xml") 'namespace + name resource
        Return stream
    End Function

End Class
