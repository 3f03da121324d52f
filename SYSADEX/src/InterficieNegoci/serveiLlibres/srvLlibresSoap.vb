' Declares the client-side SOAP contract for the DonaLlibresPerFiltre, DonaLlibresPerIdLlibre,
' EsborraPerIdLlibre and ActualitzaLlibres operations. Each operation is declared twice, once as a
' blocking call and once returning a Task, and the service model pairs each two into one wire
' operation. Every call sends a single request object and gets back a single response object.
Option Strict On
Option Explicit On


Namespace InterficieNegoci.serveiLlibres
    
    ''' <summary>
    ''' ConfigurationName must match the contract named on a client endpoint in the application
    ''' configuration, or no endpoint can be found for this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiLlibres.srvLlibresSoap")>  _
    Public Interface srvLlibresSoap
        
        ''' <summary>
        ''' A ReplyAction of * accepts a reply with any action header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse
        
        ''' <summary>
        ''' The Async method shares its partner's Action and name stem, which is how the two are
        ''' paired; giving them different Actions makes the contract fail validation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse)
        
        ''' <summary>
        ''' Blocking form of the lookup by book id.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerIdLlibre", ReplyAction:="*")>  _
        Function DonaLlibresPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse
        
        ''' <summary>
        ''' Task form; awaiting it leaves the calling thread free during the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerIdLlibre", ReplyAction:="*")>  _
        Function DonaLlibresPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse)
        
        ''' <summary>
        ''' Blocking form of the delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsborraPerIdLlibre", ReplyAction:="*")>  _
        Function EsborraPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse
        
        ''' <summary>
        ''' Task form of the delete, paired with the blocking form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsborraPerIdLlibre", ReplyAction:="*")>  _
        Function EsborraPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse)
        
        ''' <summary>
        ''' Blocking form of the update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibres(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest) As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse
        
        ''' <summary>
        ''' Task form of the update, paired with the blocking form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibresAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse)
    End Interface
    
End Namespace
