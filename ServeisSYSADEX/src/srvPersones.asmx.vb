Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports SYSADEX.Model
Imports SYSADEX.Dades
Imports SYSADEX.Datasets

Imports Newtonsoft.Json

''' <summary>
''' Person lookups and updates as SOAP methods; unlike the book service, lookup parameters arrive as
''' plain strings and only the results are JSON.
''' </summary>
<WebService(Namespace:="http://tempuri.org/")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)>
<ToolboxItem(False)>
Public Class srvPersones
    Inherits System.Web.Services.WebService

    <WebMethod()>
    Public Function DonaPersonesPerId(ByVal NIF_PASS As String) As String

        ' The NIF or passport value goes to gestorPersona unchanged, and a single PERSONA is
        ' serialized back.
        Dim oPersona As PERSONA = gestorPersona.DonaPersonaPerId(NIF_PASS)

        Return JsonConvert.SerializeObject(oPersona)
    End Function

    <WebMethod()>
    Public Function DonaPersonesPerIdNomCognom(ByVal NIF_PASS As String, ByVal NOM As String, ByVal COGNOM As String) As String

        Dim oPersones As List(Of PERSONA) = gestorPersona.DonaPersonesPerIdNomCognom(NIF_PASS, NOM, COGNOM)

        Return JsonConvert.SerializeObject(oPersones)

    End Function

    <WebMethod()>
    Public Function DonaPersonesPerLogin(ByVal sMOT_PASS As String, ByVal sNIF_PASS As String) As String

        ' The password is passed before the NIF or passport value; keep this order when changing
        ' the call.
        Dim oPersones As List(Of PERSONA) = gestorPersona.DonaPersonesPerLogin(sMOT_PASS, sNIF_PASS)

        Return JsonConvert.SerializeObject(oPersones)

    End Function

    <WebMethod()>
    Public Sub ActualitzaPersones(ByVal strPersones As String)
        Try
            ' Expects a JSON array of PERSONA objects, and a parse error is rethrown unchanged by
            ' the Catch below.
            Dim oPersones As List(Of PERSONA) = JsonConvert.DeserializeObject(Of List(Of PERSONA))(strPersones)
            gestorPersona.ActualitzaPersones(oPersones)
        Catch ex As Exception
            Throw
        End Try

    End Sub


End Class
