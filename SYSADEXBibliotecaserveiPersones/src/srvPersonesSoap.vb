' Declares the client-side WCF contract for a SOAP service whose operations are DonaPersonesPerId,
' DonaPersonesPerIdNomCognom, DonaPersonesPerLogin and ActualitzaPersones. Each call passes a
' generated request wrapper and gets back a matching response wrapper. Every operation appears
' twice: once blocking and once returning a Task, and both members of a pair carry the same SOAP
' Action.
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName must match the contract name in the client endpoint configuration; renaming
''' one without the other stops WCF from finding the endpoint.
''' </summary>
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPersones.srvPersonesSoap"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Interface srvPersonesSoap
    
    ''' <summary>
    ''' The Action string is what the service matches on, so it must stay identical to the service's
    ''' own value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerId", ReplyAction:="*")>  _
    Function DonaPersonesPerId(ByVal request As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdRequest) As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdResponse
    
    ''' <summary>
    ''' Because the Action matches the blocking method above, WCF treats the pair as one operation,
    ''' and callers may use either form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerId", ReplyAction:="*")>  _
    Function DonaPersonesPerIdAsync(ByVal request As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerIdNomCognom", ReplyAction:="*")>  _
    Function DonaPersonesPerIdNomCognom(ByVal request As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdNomCognomRequest) As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdNomCognomResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerIdNomCognom", ReplyAction:="*")>  _
    Function DonaPersonesPerIdNomCognomAsync(ByVal request As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdNomCognomRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerIdNomCognomResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerLogin", ReplyAction:="*")>  _
    Function DonaPersonesPerLogin(ByVal request As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerLoginRequest) As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerLoginResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerLogin", ReplyAction:="*")>  _
    Function DonaPersonesPerLoginAsync(ByVal request As SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerLoginRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPersones.DonaPersonesPerLoginResponse)
    
    ''' <summary>
    ''' Changing this Action also requires changing it on the asynchronous twin below.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPersones", ReplyAction:="*")>  _
    Function ActualitzaPersones(ByVal request As SYSADEX.Biblioteca.serveiPersones.ActualitzaPersonesRequest) As SYSADEX.Biblioteca.serveiPersones.ActualitzaPersonesResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPersones", ReplyAction:="*")>  _
    Function ActualitzaPersonesAsync(ByVal request As SYSADEX.Biblioteca.serveiPersones.ActualitzaPersonesRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPersones.ActualitzaPersonesResponse)
End Interface
