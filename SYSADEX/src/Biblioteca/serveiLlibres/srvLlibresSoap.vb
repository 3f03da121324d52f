' Declares the client-side WCF contract for a book SOAP service with four operations: filter,
' fetch by id, delete by id and update. Each operation takes and returns a wrapped
' request/response message type.
Namespace Biblioteca.serveiLlibres
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint entry in configuration must
    ''' use to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiLlibres.srvLlibresSoap")>  _
    Public Interface srvLlibresSoap
        
        ''' <summary>
        ''' The Action string selects the SOAP operation on the wire. A ReplyAction of "*" leaves
        ''' the reply's action header unconstrained.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltre(ByVal request As DonaLlibresPerFiltreRequest) As DonaLlibresPerFiltreResponse
        
        ''' <summary>
        ''' This Task-based twin shares its Action with the synchronous method, so WCF treats the
        ''' pair as one operation; the two Action strings must stay identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltreAsync(ByVal request As DonaLlibresPerFiltreRequest) As System.Threading.Tasks.Task(Of DonaLlibresPerFiltreResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerIdLlibre", ReplyAction:="*")>  _
        Function DonaLlibresPerIdLlibre(ByVal request As DonaLlibresPerIdLlibreRequest) As DonaLlibresPerIdLlibreResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerIdLlibre", ReplyAction:="*")>  _
        Function DonaLlibresPerIdLlibreAsync(ByVal request As DonaLlibresPerIdLlibreRequest) As System.Threading.Tasks.Task(Of DonaLlibresPerIdLlibreResponse)
        
        ''' <summary>
        ''' The same sync/async pairing applies to the delete operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsborraPerIdLlibre", ReplyAction:="*")>  _
        Function EsborraPerIdLlibre(ByVal request As EsborraPerIdLlibreRequest) As EsborraPerIdLlibreResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsborraPerIdLlibre", ReplyAction:="*")>  _
        Function EsborraPerIdLlibreAsync(ByVal request As EsborraPerIdLlibreRequest) As System.Threading.Tasks.Task(Of EsborraPerIdLlibreResponse)
        
        ''' <summary>
        ''' The update operation follows the same pairing and the same shared Action rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibres(ByVal request As ActualitzaLlibresRequest) As ActualitzaLlibresResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibresAsync(ByVal request As ActualitzaLlibresRequest) As System.Threading.Tasks.Task(Of ActualitzaLlibresResponse)
    End Interface
End Namespace
