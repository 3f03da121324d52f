' Declares the client-side WCF contract for a SOAP service over books: filtered lookup, lookup by
' book id, deletion by book id and update. Each operation appears twice, as a blocking method and
' as a Task-returning Async method. Both forms carry the same Action, so WCF treats them as one
' SOAP operation and callers may use either. Every method takes a single request message object
' and returns its matching response object, so inputs and results travel inside those wrapper
' types rather than as separate arguments.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ServiceModel

Namespace serveiLlibres
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiLlibres.srvLlibresSoap")>  _
    Public Interface srvLlibresSoap
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action header, so only the request Action has
        ''' to match what the server expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse
        
        ''' <summary>
        ''' This must keep the same Action as DonaLlibresPerFiltre so that WCF pairs the two as one
        ''' operation instead of seeing two operations with the same action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerFiltre", ReplyAction:="*")>  _
        Function DonaLlibresPerFiltreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerIdLlibre", ReplyAction:="*")>  _
        Function DonaLlibresPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaLlibresPerIdLlibre", ReplyAction:="*")>  _
        Function DonaLlibresPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse)
        
        ''' <summary>
        ''' Deletion follows the same request/response wrapper pattern, so whatever the service
        ''' reports back arrives inside EsborraPerIdLlibreResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsborraPerIdLlibre", ReplyAction:="*")>  _
        Function EsborraPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EsborraPerIdLlibre", ReplyAction:="*")>  _
        Function EsborraPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibres(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest) As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaLlibres", ReplyAction:="*")>  _
        Function ActualitzaLlibresAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse)
        
    End Interface
    
End Namespace
