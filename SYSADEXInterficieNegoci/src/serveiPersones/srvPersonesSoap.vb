Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ServiceModel

Namespace serveiPersones
    
    ''' <summary>
    ''' An endpoint in the application configuration must refer to this ConfigurationName for a
    ''' client to be built against this contract.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPersones.srvPersonesSoap")>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface srvPersonesSoap
        
        ''' <summary>
        ''' The Action value is the SOAP action sent with the request and must match the service's
        ''' operation; ReplyAction "*" places no constraint on the reply's action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerId", ReplyAction:="*")>  _
        Function DonaPersonesPerId(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdRequest) As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdResponse
        
        ''' <summary>
        ''' This shares its Action with DonaPersonesPerId, which is what lets WCF treat the
        ''' Task-returning form as the same operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerId", ReplyAction:="*")>  _
        Function DonaPersonesPerIdAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerIdNomCognom", ReplyAction:="*")>  _
        Function DonaPersonesPerIdNomCognom(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdNomCognomRequest) As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdNomCognomResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerIdNomCognom", ReplyAction:="*")>  _
        Function DonaPersonesPerIdNomCognomAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdNomCognomRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerIdNomCognomResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerLogin", ReplyAction:="*")>  _
        Function DonaPersonesPerLogin(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerLoginRequest) As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerLoginResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerLogin", ReplyAction:="*")>  _
        Function DonaPersonesPerLoginAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerLoginRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPersones.DonaPersonesPerLoginResponse)
        
        ''' <summary>
        ''' The update is sent as one request message; with the Async form, the response is
        ''' available only once the returned Task completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPersones", ReplyAction:="*")>  _
        Function ActualitzaPersones(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.ActualitzaPersonesRequest) As SYSADEX.InterficieNegoci.serveiPersones.ActualitzaPersonesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPersones", ReplyAction:="*")>  _
        Function ActualitzaPersonesAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPersones.ActualitzaPersonesRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPersones.ActualitzaPersonesResponse)
        
    End Interface
    
End Namespace
