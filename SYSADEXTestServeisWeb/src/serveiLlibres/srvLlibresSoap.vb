' Declares the client-side WCF contract for a SOAP books service that offers DonaLlibresPerFiltre
' and ActualitzaLlibres, each as a blocking call and as a Task-returning call. Each call sends one
' request object as a SOAP message tagged with its Action value and returns the reply as one
' response object. No state is kept between calls.
Option Strict On
Option Explicit On


Namespace serveiLlibres
    
    ''' <summary>
    ''' ConfigurationName must equal the contract named on the client endpoint in configuration, or
    ''' the channel cannot find its endpoint settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiLlibres.srvLlibresSoap")>  _
    Public Interface srvLlibresSoap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltre(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequest) As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponse
        
        ''' <summary>
        ''' This method shares the blocking method's Action, so WCF treats the pair as one operation
        ''' that sends an identical message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibres(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequest) As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibresAsync(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponse)
    End Interface
    
End Namespace
