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


    ''' <summary>
    ''' Obté les dades de la rejilla de llibres: una fila per llibre
    ''' </summary>
    ''' <param name="llibres">Llibres amb els seus camps (LLIBRE_CLAU_VALOR)</param>
    ''' <returns>DataSet amb una fila a LLIBRES_REJILLA per cada llibre</returns>
    Public Shared Function ObtenirDadesLlibresRejilla(ByVal llibres As List(Of LLIBRE)) As DSTLlibresRejilla
        Dim ds As New DSTLlibresRejilla
        For Each llibre As LLIBRE In llibres
            Dim fila As DSTLlibresRejilla.LLIBRES_REJILLARow = ds.LLIBRES_REJILLA.NewLLIBRES_REJILLARow
            fila.ID_LLIBRE = llibre.ID_LLIBRE
            fila.DESC_DOMINI = CType(llibre.DOMINI, eTipusDomini).ToString
            OmplirDadesLlibre(fila, llibre)
            ds.LLIBRES_REJILLA.AddLLIBRES_REJILLARow(fila)
        Next
        Return ds
    End Function

    ''' <summary>
    ''' Omple les columnes del llibre que tenen en comú les rejilles de llibres i de préstecs: el tipus i els valors dels camps
    ''' </summary>
    ''' <param name="fila">Fila amb les columnes DESC_TIPUS, SIGNATURA, TITOL, AUTOR, ISBN, ISSN, LLOC_PUB, TEMA i DATA_ENTRADA</param>
    ''' <param name="llibre">Llibre amb els seus camps; un camp que no hi és deixa la columna buida i un de repetit hi deixa el darrer valor</param>
    Friend Shared Sub OmplirDadesLlibre(ByVal fila As DataRow, ByVal llibre As LLIBRE)
        fila("DESC_TIPUS") = CType(llibre.TIPUS, eTipusPublicacio).ToString
        For Each clauValor As LLIBRE_CLAU_VALOR In llibre.LLIBRE_CLAU_VALOR
            Select Case clauValor.CLAU
                Case CAMP_SIGNATURA : fila("SIGNATURA") = LlegirValorCamp(clauValor)
                Case CAMP_TITOL : fila("TITOL") = LlegirValorCamp(clauValor)
                Case CAMP_AUTOR : fila("AUTOR") = LlegirValorCamp(clauValor)
                Case CAMP_ISBN : fila("ISBN") = LlegirValorCamp(clauValor)
                Case CAMP_ISSN : fila("ISSN") = LlegirValorCamp(clauValor)
                Case CAMP_LLOC_PUB : fila("LLOC_PUB") = LlegirValorCamp(clauValor)
                Case CAMP_TEMA : fila("TEMA") = LlegirValorCamp(clauValor)
                Case CAMP_DATA_ENTRADA
                    ' Els formularis guarden la data d'entrada com a aaaammdd
                    Dim data As Date
                    If Date.TryParseExact(clauValor.VALOR, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, data) Then fila("DATA_ENTRADA") = data
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Valor d'un camp tal com es mostra: els formularis guarden en XML (&lt;Cnnn&gt;&lt;A&gt;…&lt;/A&gt;…&lt;/Cnnn&gt;) els camps amb subcamps, i la resta tal qual
    ''' </summary>
    ''' <param name="clauValor">Camp del llibre</param>
    ''' <returns>El subcamp A d'un camp en XML (de l'autor, nom i cognoms) o el valor tal qual</returns>
    Private Shared Function LlegirValorCamp(ByVal clauValor As LLIBRE_CLAU_VALOR) As String
        Dim valor As String = clauValor.VALOR
        If Not valor.StartsWith("<C" & clauValor.CLAU & ">") Then Return valor
        If clauValor.CLAU = CAMP_AUTOR Then
            Return (LlegirValorTagXML(valor, CAMP_AUTOR, "A") & " " & LlegirValorTagXML(valor, CAMP_AUTOR, "B")).Trim
        End If
        Return LlegirValorTagXML(valor, clauValor.CLAU, "A")
    End Function

    Public Shared Function GetMetadadesCampsSYSADEXLlibre() As Stream
        Dim assemblatge As Assembly = Assembly.GetExecutingAssembly
        Return assemblatge.GetManifestResourceStream("SYSADEX.Datasets.DSMetadadesCampsSysadexLlibre.xml") 'namespace + name resource
    End Function

End Class
