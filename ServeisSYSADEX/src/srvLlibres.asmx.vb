Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports SYSADEX.Model
Imports SYSADEX.Dades
Imports SYSADEX.Datasets

Imports Newtonsoft.Json


''' <summary>
''' Exposes book operations as SOAP methods that take JSON text, turn it into model objects, pass
''' them to gestorLlibre and return any result as JSON.
''' </summary>
<WebService(Namespace:="http://tempuri.org/")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)>
<ToolboxItem(False)>
Public Class srvLlibres
    Inherits System.Web.Services.WebService

    <WebMethod()>
    Public Function DonaLlibresPerFiltre(ByVal sfiltre As String) As String
        Try

            ' sfiltre must be JSON matching FiltreDadesLlibres, and malformed text makes
            ' DeserializeObject throw before any lookup runs.
            Dim ofiltre As SYSADEX.Datasets.FiltreDadesLlibres = JsonConvert.DeserializeObject(Of SYSADEX.Datasets.FiltreDadesLlibres)(sfiltre)
            Dim oLlibres As List(Of LLIBRE) = gestorLlibre.DonaLlibresPerFiltre(ofiltre)

            Return JsonConvert.SerializeObject(oLlibres)
        Catch ex As Exception
            ' Throw with no operand rethrows the original exception with its stack trace, so the
            ' caller gets the failure as a SOAP fault.
            Throw
        End Try
    End Function

    <WebMethod()>
    Public Function DonaLlibresPerIdLlibre(ByVal ID_LLIBRE As String) As String
        Try

            ' The id arrives as a JSON string literal, so a caller sends "\"15\"" to look up "15".
            Dim sID_Llibre As String = JsonConvert.DeserializeObject(Of String)(ID_LLIBRE)
            Dim oLlibres As LLIBRE = gestorLlibre.DonaLlibresPerIdLlibre(sID_Llibre)

            Return JsonConvert.SerializeObject(oLlibres)
        Catch ex As Exception
            Throw
        End Try
    End Function

    <WebMethod()>
    Public Sub EsborraPerIdLlibre(ByVal ID_LLIBRE As String)
        Try

            ' The JSON number is read as a Long and then narrowed to Integer, and a value outside
            ' Integer range raises an OverflowException.
            Dim idLlibre As Integer = JsonConvert.DeserializeObject(Of Long)(ID_LLIBRE)
            gestorLlibre.EsborraPerIdLlibre(idLlibre)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    <WebMethod()>
    Public Sub ActualitzaLlibres(ByVal strLlibres As String)
        Try
            ' Expects a JSON array of LLIBRE objects, and the whole list goes to gestorLlibre in
            ' one call.
            Dim oLLibres As List(Of LLIBRE) = JsonConvert.DeserializeObject(Of List(Of LLIBRE))(strLlibres)
            gestorLlibre.ActualitzaLlibres(oLLibres)
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
