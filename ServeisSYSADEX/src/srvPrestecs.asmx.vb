Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports SYSADEX.Model
Imports SYSADEX.Dades
Imports SYSADEX.Datasets

Imports Newtonsoft.Json

''' <summary>
''' Loan queries and updates as SOAP methods; most parameters are plain strings handed to
''' gestorPrestec, only the book filter and the update payloads are JSON, and every result is
''' returned as JSON text.
''' </summary>
<ToolboxItem(False)>
<WebService(Namespace:="http://tempuri.org/")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)>
Public Class srvPrestecs
    Inherits System.Web.Services.WebService

    <WebMethod()> _
    Public Function DonaPrestec(ByVal ID_PRESTEC As String) As String

        ' Calls the plural DonaPrestecs yet stores and serializes a single PRESTEC.
        Dim oPrestec As PRESTEC = gestorPrestec.DonaPrestecs(ID_PRESTEC)
        

        Return JsonConvert.SerializeObject(oPrestec)
    End Function

    <WebMethod()>
    Public Function DonaPrestecsPerFiltres( _
                                           ByVal P_DATA_PRESTEC_INI As String, _
                                           ByVal P_DATA_PRESTEC_FI As String, _
                                           ByVal estatPrestec As eEstatPrestec, _
                                           ByVal P_NIF_PASS As String, _
                                           ByVal P_NOM As String, _
                                           ByVal P_COGNOM As String, _
                                           ByVal sfiltreLlibres As String _
                                           ) As String

        Dim ofiltre As SYSADEX.Datasets.FiltreDadesLlibres = JsonConvert.DeserializeObject(Of SYSADEX.Datasets.FiltreDadesLlibres)(sfiltreLlibres)

        ' The dates pass through as unparsed strings, and the enum is sent as its underlying
        ' integer, so the service contract carries eEstatPrestec while the data layer receives a
        ' number.
        Dim oPrestecs As List(Of PRESTEC) = gestorPrestec.DonaPrestecsPerFiltres(P_DATA_PRESTEC_INI, P_DATA_PRESTEC_FI, CInt(estatPrestec), P_NIF_PASS, P_NOM, P_COGNOM, ofiltre)
        Return JsonConvert.SerializeObject(oPrestecs)
    End Function

    <WebMethod()>
    Public Function DonaPrestecsPerIdPrestec(ByVal ID_PRESTEC As String) As String

        Dim oPrestecs As List(Of PRESTEC) = gestorPrestec.DonaPrestecsPerIdPrestec(ID_PRESTEC)
        Return JsonConvert.SerializeObject(oPrestecs)
    End Function

    <WebMethod()>
    Public Function DonaPrestecsPendentsPerIdLlibre(ByVal idLlibre As String) As String

        ' CDec converts the text using the current culture, so "12" becomes 12D, while non-numeric
        ' text raises an InvalidCastException before the data layer is called.
        Dim oPrestecs As List(Of PRESTEC) = gestorPrestec.DonaPrestecsPendentsPerIdLlibre(CDec(idLlibre))
        Return JsonConvert.SerializeObject(oPrestecs)
    End Function

    <WebMethod()>
    Public Function DonaPrestecsPerIdLlibre(ByVal idLlibre As String) As String

        ' Unlike the pending-loan lookup above, the id is passed on as the raw string.
        Dim oPrestecs As List(Of PRESTEC) = gestorPrestec.DonaPrestecsPerIdLlibre(idLlibre)
        Return JsonConvert.SerializeObject(oPrestecs)
    End Function

    <WebMethod()>
    Public Sub ActualitzaPrestec(ByVal strPrestecs As String)

        ' Expects a JSON array of PRESTEC objects, which is sent to the data layer in one call.
        Dim oPrestecs As List(Of PRESTEC) = JsonConvert.DeserializeObject(Of List(Of PRESTEC))(strPrestecs)
        gestorPrestec.ActualitzaPrestec(oPrestecs)


    End Sub

    <WebMethod()>
    Public Sub Actualitza(ByVal strPrestecsComplert As String)
        ' Performs the same deserialize-and-update as ActualitzaPrestec; only the method and
        ' parameter names differ.
        Dim oPrestec As List(Of PRESTEC) = JsonConvert.DeserializeObject(Of List(Of PRESTEC))(strPrestecsComplert)
        gestorPrestec.ActualitzaPrestec(oPrestec)

    End Sub

End Class
