' Declares the client-side WCF contract for a SOAP persons service. It has three lookups
' (DonaPersonesPerId, DonaPersonesPerIdNomCognom and DonaPersonesPerLogin) and one update,
' ActualitzaPersones, each in a blocking and a Task-returning form. Every call wraps its input in
' one request object, which the channel sends with the Action value as its SOAP action header, and
' gets one response object back. No state is kept between calls, so they can be made in any order.
Option Strict On
Option Explicit On


Namespace serveiPersones
    
    ''' <summary>
    ''' The contract is found in configuration by this ConfigurationName, so renaming the namespace
    ''' or interface also means changing the contract attribute of the client endpoint that uses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPersones.srvPersonesSoap")>  _
    Public Interface srvPersonesSoap
        
        ''' <summary>
        ''' With ReplyAction set to an asterisk, the client accepts the reply whatever action header
        ''' the service puts on it, so only the request Action has to match the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerId", ReplyAction:="*")>  _
        Function DonaPersonesPerId(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequest) As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerId", ReplyAction:="*")>  _
        Function DonaPersonesPerIdAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerIdNomCognom", ReplyAction:="*")>  _
        Function DonaPersonesPerIdNomCognom(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequest) As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponse
        
        ''' <summary>
        ''' As with each pair here, the Async method shares the Action of its blocking twin and so
        ''' sends the same message. WCF treats the two as one operation, and the caller chooses only
        ''' whether to block or await a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerIdNomCognom", ReplyAction:="*")>  _
        Function DonaPersonesPerIdNomCognomAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerLogin", ReplyAction:="*")>  _
        Function DonaPersonesPerLogin(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequest) As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPersonesPerLogin", ReplyAction:="*")>  _
        Function DonaPersonesPerLoginAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPersones", ReplyAction:="*")>  _
        Function ActualitzaPersones(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequest) As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPersones", ReplyAction:="*")>  _
        Function ActualitzaPersonesAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponse)
    End Interface
    
End Namespace
