Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace serveiPrestecs
    
    ''' <summary>
    ''' Loan state sent to DonaPrestecsPerFiltres. The Name and Namespace here must match the type
    ''' in the service schema, or the serializer cannot map it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="eEstatPrestec", [Namespace]:="http://tempuri.org/")>  _
    Public Enum eEstatPrestec
        
        ''' <summary>
        ''' EnumMember without a Value sends the member name, not the number. Renaming a member
        ''' changes what goes over the wire; renumbering does not. Tots is 0, the default of the
        ''' type, so a field of this enum left unset is sent as Tots.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Tots = 0
        
        ''' <summary>
        ''' Pendents goes out as the text "Pendents", not as 1. A value with no declared member, for
        ''' example CType(7, eEstatPrestec), has no name to send, so the DataContractSerializer
        ''' refuses it and the call fails on the client before any request is written.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pendents = 1
        
        ''' <summary>
        ''' Finalitzats is sent as its name too. Because names form the contract, a member added to
        ''' this enum is only usable when the service's enumeration declares exactly the same name,
        ''' and renaming an existing member changes the text every filtered search sends.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Finalitzats = 2
        
        ''' <summary>
        ''' Sent as the text "Pendents15dies", so the service must know a member with exactly that
        ''' name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pendents15dies = 3
    End Enum
    
    ''' <summary>
    ''' Contract for the loans service. ConfigurationName must equal the contract attribute of the
    ''' client endpoint in the configuration file, or no endpoint is found for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPrestecs.srvPrestecsSoap")>  _
    Public Interface srvPrestecsSoap
        
        ''' <summary>
        ''' Each operation appears twice, sync and Async, with the same Action, so both are one
        ''' operation on the wire. The Action must match the one the service expects. ReplyAction
        ''' "*" accepts a reply carrying any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
        Function DonaPrestec(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponse
        
        ''' <summary>
        ''' Task form of DonaPrestec. It returns a Task of the whole DonaPrestecResponse message, so
        ''' the caller still reads Body.DonaPrestecResult itself, and a fault or transport error is
        ''' delivered when the task is awaited instead of being thrown at the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
        Function DonaPrestecAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponse)
        
        ''' <summary>
        ''' Filtered search. Request and reply are unwrapped message contracts whose body elements
        ''' are DonaPrestecsPerFiltres and DonaPrestecsPerFiltresResponse; the seven filters travel
        ''' inside the first and a single result string inside the second.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
        Function DonaPrestecsPerFiltres(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponse
        
        ''' <summary>
        ''' Task form of the filtered search, sharing the Action and both message types with the
        ''' sync declaration above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
        Function DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponse)
        
        ''' <summary>
        ''' This operation and DonaPrestec both send a body holding only ID_PRESTEC. The Action here
        ''' and the wrapper element name on the request message are what tell them apart, so those
        ''' two strings change together and stay different from DonaPrestec's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdPrestec", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdPrestec(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponse
        
        ''' <summary>
        ''' Task form of DonaPrestecsPerIdPrestec; the same request type serves both forms, so one
        ''' request object can be sent either way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdPrestec", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdPrestecAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponse)
        
        ''' <summary>
        ''' Lookup by idLlibre rather than by loan id. The body type holds that one string field,
        ''' and the reply is one string whose content is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse
        
        ''' <summary>
        ''' Task form of the lookup above, with the same Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse)
        
        ''' <summary>
        ''' Same request shape as DonaPrestecsPendentsPerIdLlibre, one idLlibre string, but with its
        ''' own Action and its own request and response types; a body built for one of them cannot
        ''' be assigned to the other's message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponse
        
        ''' <summary>
        ''' Task form; the client's string overload DonaPrestecsPerIdLlibreAsync fills its request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponse)
        
        ''' <summary>
        ''' The response type of this operation has an empty body, so callers learn only whether the
        ''' call completed or ended in a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
        Function ActualitzaPrestec(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponse
        
        ''' <summary>
        ''' Task form of ActualitzaPrestec; the task's result is a response with nothing in its body
        ''' to read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
        Function ActualitzaPrestecAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponse)
        
        ''' <summary>
        ''' Actualitza and ActualitzaPrestec are separate operations with separate Actions and
        ''' request types. Keep them apart when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
        Function Actualitza(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponse
        
        ''' <summary>
        ''' Task form of Actualitza, taking an ActualitzaRequest whose body field is
        ''' strPrestecsComplert rather than strPrestecs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
        Function ActualitzaAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponse)
        
    End Interface
    
    ''' <summary>
    ''' Proxy over ClientBase. Each operation has a message-level member that implements the
    ''' interface and a wrapper that takes plain parameters. Once the channel is faulted, further
    ''' calls on the same instance fail, and a new instance is needed. DebuggerStepThrough makes the
    ''' debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class srvPrestecsSoapClient
        Inherits System.ServiceModel.ClientBase(Of SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap)
        Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract. Construction fails if the configuration
        ''' has no matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName picks an endpoint by its name in the configuration file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces the address of the named endpoint. The binding and the other
        ''' settings from the configuration are kept.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that an EndpointAddress can also carry an identity
        ''' and address headers; those headers are then added to every message this client sends.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the binding and the address are given in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this from IntelliSense. It sends a request message built
        ''' by the caller straight through the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestec(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestec
            Return MyBase.Channel.DonaPrestec(request)
        End Function
        
        ''' <summary>
        ''' Wraps the id in a new request body and returns the result string from the response body
        ''' unchanged. The format of that string is set by the service, and parsing it is left to
        ''' the caller.
        ''' </summary>
        Public Function DonaPrestec(ByVal ID_PRESTEC As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest()
            ' The body is created before ID_PRESTEC is set because the parameterless
            ' DonaPrestecRequest constructor leaves Body Nothing; reversing these two lines throws
            ' a NullReferenceException.
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequestBody()
            inValue.Body.ID_PRESTEC = ID_PRESTEC
            ' The cast to the interface routes the call to the explicit implementation, which is
            ' the one that uses the channel.
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestec(inValue)
            ' Nothing comes back when the reply omitted DonaPrestecResult, since that member is
            ' optional and a missing optional member is left at its default.
            Return retVal.Body.DonaPrestecResult
        End Function
        
        ''' <summary>
        ''' Message-level task member. The string overload DonaPrestecAsync just below reaches it
        ''' through the interface cast, so changes to the channel call here affect both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecAsync
            Return MyBase.Channel.DonaPrestecAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the whole response message, not of the string. Read
        ''' Body.DonaPrestecResult after awaiting it.
        ''' </summary>
        Public Function DonaPrestecAsync(ByVal ID_PRESTEC As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponse)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequestBody()
            inValue.Body.ID_PRESTEC = ID_PRESTEC
            ' The channel's task is handed back without being awaited, so this method returns
            ' before any reply arrives and nothing here unwraps the result string.
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level filtered search. A request built by the caller goes out as it is: string
        ''' filters left Nothing on its body are absent from the XML, while estatPrestec is always
        ''' written, even if never set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerFiltres(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerFiltres
            Return MyBase.Channel.DonaPrestecsPerFiltres(request)
        End Function
        
        ''' <summary>
        ''' All filters are passed as strings, plus the enum. Nothing is checked or parsed here, so
        ''' the date format and the meaning of an empty filter are set by the service.
        ''' </summary>
        Public Function DonaPrestecsPerFiltres(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As SYSADEX.InterficieNegoci.serveiPrestecs.eEstatPrestec, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequestBody()
            ' Example: P_DATA_PRESTEC_INI set and P_DATA_PRESTEC_FI Nothing gives a body with a
            ' P_DATA_PRESTEC_INI element and no P_DATA_PRESTEC_FI element at all, so how an open
            ' upper bound is treated is up to the service.
            inValue.Body.P_DATA_PRESTEC_INI = P_DATA_PRESTEC_INI
            inValue.Body.P_DATA_PRESTEC_FI = P_DATA_PRESTEC_FI
            ' Sent by member name, following the EnumMember rules on eEstatPrestec. An unset value
            ' goes out as Tots.
            inValue.Body.estatPrestec = estatPrestec
            ' P_NIF_PASS, P_NOM and P_COGNOM fill Order 3 to 5 and are each dropped when Nothing;
            ' for example P_NOM Nothing with P_COGNOM set sends P_NIF_PASS, if given, then
            ' P_COGNOM, with no P_NOM between them.
            inValue.Body.P_NIF_PASS = P_NIF_PASS
            inValue.Body.P_NOM = P_NOM
            inValue.Body.P_COGNOM = P_COGNOM
            ' sfiltreLlibres is written last, at Order 6, and like the other strings it is passed
            ' on with no check of its content.
            inValue.Body.sfiltreLlibres = sfiltreLlibres
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerFiltres(inValue)
            ' The result string is returned as the service produced it, or Nothing when the reply
            ' left the element out.
            Return retVal.Body.DonaPrestecsPerFiltresResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of the filtered search; the overload below with plain filters
        ''' fills a request and passes it here through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerFiltresAsync
            Return MyBase.Channel.DonaPrestecsPerFiltresAsync(request)
        End Function
        
        ''' <summary>
        ''' Takes the same filters as the sync wrapper. The task yields the response message, whose
        ''' Body holds DonaPrestecsPerFiltresResult.
        ''' </summary>
        Public Function DonaPrestecsPerFiltresAsync(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As SYSADEX.InterficieNegoci.serveiPrestecs.eEstatPrestec, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponse)
            ' Fills the body with the same fields, in the same order and under the same rules as
            ' the sync wrapper; only the last step differs, returning the unawaited task instead
            ' of the result string.
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequestBody()
            inValue.Body.P_DATA_PRESTEC_INI = P_DATA_PRESTEC_INI
            inValue.Body.P_DATA_PRESTEC_FI = P_DATA_PRESTEC_FI
            inValue.Body.estatPrestec = estatPrestec
            inValue.Body.P_NIF_PASS = P_NIF_PASS
            inValue.Body.P_NOM = P_NOM
            inValue.Body.P_COGNOM = P_COGNOM
            inValue.Body.sfiltreLlibres = sfiltreLlibres
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerFiltresAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level lookup by ID_PRESTEC under the DonaPrestecsPerIdPrestec Action, separate
        ''' from DonaPrestec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdPrestec(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdPrestec
            Return MyBase.Channel.DonaPrestecsPerIdPrestec(request)
        End Function
        
        ''' <summary>
        ''' Takes the loan id as a string and returns the result string unchanged. A different
        ''' operation from DonaPrestec, with its own Action.
        ''' </summary>
        Public Function DonaPrestecsPerIdPrestec(ByVal ID_PRESTEC As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequestBody()
            ' ID_PRESTEC is text on the wire here, so no numeric conversion or range check happens
            ' on this side, and Nothing leaves the element out of the request.
            inValue.Body.ID_PRESTEC = ID_PRESTEC
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdPrestec(inValue)
            Return retVal.Body.DonaPrestecsPerIdPrestecResult
        End Function
        
        ''' <summary>
        ''' Message-level task form; DonaPrestecsPerIdPrestecAsync with a string argument routes
        ''' through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdPrestecAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdPrestecAsync
            Return MyBase.Channel.DonaPrestecsPerIdPrestecAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the response message. The string is in
        ''' Body.DonaPrestecsPerIdPrestecResult.
        ''' </summary>
        Public Function DonaPrestecsPerIdPrestecAsync(ByVal ID_PRESTEC As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponse)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequestBody()
            inValue.Body.ID_PRESTEC = ID_PRESTEC
            ' As in the other Async overloads, the task is returned unawaited, so a fault appears
            ' only when the caller awaits it.
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdPrestecAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of DonaPrestecsPendentsPerIdLlibre; it forwards the caller's request
        ''' to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPendentsPerIdLlibre
            Return MyBase.Channel.DonaPrestecsPendentsPerIdLlibre(request)
        End Function
        
        ''' <summary>
        ''' idLlibre is passed through as it is. Which loans count as pending is decided by the
        ''' service, not here.
        ''' </summary>
        Public Function DonaPrestecsPendentsPerIdLlibre(ByVal idLlibre As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody()
            ' An idLlibre of Nothing is omitted, so the service receives a
            ' DonaPrestecsPendentsPerIdLlibre element with no idLlibre element inside it.
            inValue.Body.idLlibre = idLlibre
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPendentsPerIdLlibre(inValue)
            ' Returned unparsed; Nothing when the reply has no
            ' DonaPrestecsPendentsPerIdLlibreResult element.
            Return retVal.Body.DonaPrestecsPendentsPerIdLlibreResult
        End Function
        
        ''' <summary>
        ''' Message-level task form; the string overload below builds its request and calls it
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPendentsPerIdLlibreAsync
            Return MyBase.Channel.DonaPrestecsPendentsPerIdLlibreAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the response message. The string is in
        ''' Body.DonaPrestecsPendentsPerIdLlibreResult.
        ''' </summary>
        Public Function DonaPrestecsPendentsPerIdLlibreAsync(ByVal idLlibre As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody()
            inValue.Body.idLlibre = idLlibre
            ' Returns the channel's task without awaiting it, so a fault from the service is only
            ' seen when the caller awaits the task.
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPendentsPerIdLlibreAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of DonaPrestecsPerIdLlibre, which has its own Action although its
        ''' input matches the pending lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdLlibre
            Return MyBase.Channel.DonaPrestecsPerIdLlibre(request)
        End Function
        
        ''' <summary>
        ''' Same parameter as DonaPrestecsPendentsPerIdLlibre, but a separate operation with its own
        ''' Action.
        ''' </summary>
        Public Function DonaPrestecsPerIdLlibre(ByVal idLlibre As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody()
            ' idLlibre is assigned as given; as with the pending lookup, Nothing sends the wrapper
            ' element with no child inside.
            inValue.Body.idLlibre = idLlibre
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdLlibre(inValue)
            ' The result string is handed back as it came, for the caller to parse.
            Return retVal.Body.DonaPrestecsPerIdLlibreResult
        End Function
        
        ''' <summary>
        ''' Message-level task form of DonaPrestecsPerIdLlibre.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdLlibreAsync
            Return MyBase.Channel.DonaPrestecsPerIdLlibreAsync(request)
        End Function
        
        ''' <summary>
        ''' String overload of the task form: it fills the body with idLlibre and returns the
        ''' channel's task unawaited; the result string sits in Body.DonaPrestecsPerIdLlibreResult
        ''' once the task completes.
        ''' </summary>
        Public Function DonaPrestecsPerIdLlibreAsync(ByVal idLlibre As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponse)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody()
            inValue.Body.idLlibre = idLlibre
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdLlibreAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level update; the caller gets back a response whose body carries no data.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_ActualitzaPrestec(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.ActualitzaPrestec
            Return MyBase.Channel.ActualitzaPrestec(request)
        End Function
        
        ''' <summary>
        ''' Synchronous call with no return value. The response is received but nothing in it is
        ''' read. Service faults surface here as exceptions.
        ''' </summary>
        Public Sub ActualitzaPrestec(ByVal strPrestecs As String)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequestBody()
            ' strPrestecs is assigned as given: its layout is set by the service and not checked
            ' here, and Nothing would leave the element out.
            inValue.Body.strPrestecs = strPrestecs
            ' Blocks until the reply arrives, so the update has been answered before the method
            ' returns.
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).ActualitzaPrestec(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level task form of ActualitzaPrestec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_ActualitzaPrestecAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.ActualitzaPrestecAsync
            Return MyBase.Channel.ActualitzaPrestecAsync(request)
        End Function
        
        ''' <summary>
        ''' Service faults surface through the returned task.
        ''' </summary>
        Public Function ActualitzaPrestecAsync(ByVal strPrestecs As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponse)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequestBody()
            inValue.Body.strPrestecs = strPrestecs
            ' The task is returned without awaiting, so the update may still be in flight when
            ' ActualitzaPrestecAsync returns.
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).ActualitzaPrestecAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level form of Actualitza; it differs from ActualitzaPrestec in Action, wrapper
        ''' element and body field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_Actualitza(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest) As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponse Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.Actualitza
            Return MyBase.Channel.Actualitza(request)
        End Function
        
        ''' <summary>
        ''' Takes strPrestecsComplert, a different parameter from the strPrestecs of
        ''' ActualitzaPrestec. The content of either string is defined by the service.
        ''' </summary>
        Public Sub Actualitza(ByVal strPrestecsComplert As String)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequestBody()
            inValue.Body.strPrestecsComplert = strPrestecsComplert
            ' Like ActualitzaPrestec, this waits for the reply, so a fault from the service is
            ' thrown from Actualitza itself.
            Dim retVal As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponse = CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).Actualitza(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level task form of Actualitza.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_ActualitzaAsync(ByVal request As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponse) Implements SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap.ActualitzaAsync
            Return MyBase.Channel.ActualitzaAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes when the reply arrives, and service faults surface through it.
        ''' </summary>
        Public Function ActualitzaAsync(ByVal strPrestecsComplert As String) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponse)
            Dim inValue As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequestBody()
            inValue.Body.strPrestecsComplert = strPrestecsComplert
            ' The task is returned unawaited; the response it yields has an empty body.
            Return CType(Me,SYSADEX.InterficieNegoci.serveiPrestecs.srvPrestecsSoap).ActualitzaAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request message for DonaPrestec. Being unwrapped, the SOAP body contains only the element of
    ''' its single body member: with ID_PRESTEC set, that is a DonaPrestec element in the tempuri
    ''' namespace holding one ID_PRESTEC element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecRequest
        
        ''' <summary>
        ''' The element name and namespace here, not the field name Body, are what appear in the XML
        ''' and what the service matches for this operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestec", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequestBody
        
        ''' <summary>
        ''' Leaves Body Nothing; the client's wrappers assign a new body before setting any field on
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecRequestBody
        
        ''' <summary>
        ''' Optional element: an ID_PRESTEC of Nothing is left out of the request instead of being
        ''' sent as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ID_PRESTEC As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ID_PRESTEC As String)
            MyBase.New
            Me.ID_PRESTEC = ID_PRESTEC
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DonaPrestec; the reply's body element must be DonaPrestecResponse in the
    ''' tempuri namespace for its content to be read into Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecResponseBody
        
        ''' <summary>
        ''' The service's answer as one string. It is not marked required, so a reply lacking this
        ''' element is read with the field left Nothing rather than failing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPrestecResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPrestecResult As String)
            MyBase.New
            Me.DonaPrestecResult = DonaPrestecResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DonaPrestecsPerFiltres, wrapping all seven filters in one
    ''' DonaPrestecsPerFiltres element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerFiltresRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerFiltres", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerFiltresRequestBody
        
        ''' <summary>
        ''' The date bounds are plain strings at Order 0 and 1, written first; their format is
        ''' whatever the caller supplies, and either one is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public P_DATA_PRESTEC_INI As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public P_DATA_PRESTEC_FI As String
        
        ''' <summary>
        ''' estatPrestec is the only field in these request bodies without EmitDefaultValue false,
        ''' so it is written in every request. Being a value type it is never Nothing, and Tots,
        ''' which is 0, is therefore sent as an explicit element instead of being skipped like a
        ''' Nothing string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public estatPrestec As SYSADEX.InterficieNegoci.serveiPrestecs.eEstatPrestec
        
        ''' <summary>
        ''' P_NIF_PASS, P_NOM and P_COGNOM occupy Order 3 to 5, each optional and omitted when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public P_NIF_PASS As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public P_NOM As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public P_COGNOM As String
        
        ''' <summary>
        ''' sfiltreLlibres closes the sequence at Order 6. Changing any Order value here reorders
        ''' the elements in the body, which then no longer follows the sequence the service's schema
        ''' describes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public sfiltreLlibres As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows Order 0 to 6. Six of the seven parameters are strings, so
        ''' misplaced positional arguments compile and go out under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As SYSADEX.InterficieNegoci.serveiPrestecs.eEstatPrestec, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String)
            MyBase.New
            Me.P_DATA_PRESTEC_INI = P_DATA_PRESTEC_INI
            Me.P_DATA_PRESTEC_FI = P_DATA_PRESTEC_FI
            Me.estatPrestec = estatPrestec
            Me.P_NIF_PASS = P_NIF_PASS
            Me.P_NOM = P_NOM
            Me.P_COGNOM = P_COGNOM
            Me.sfiltreLlibres = sfiltreLlibres
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerFiltresResponse
        
        ''' <summary>
        ''' Reply message for the filtered search; its body element is
        ''' DonaPrestecsPerFiltresResponse in the tempuri namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerFiltresResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerFiltresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerFiltresResponseBody
        
        ''' <summary>
        ''' The search result comes back as a single string; the client returns it unparsed, and
        ''' Nothing when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPrestecsPerFiltresResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPrestecsPerFiltresResult As String)
            MyBase.New
            Me.DonaPrestecsPerFiltresResult = DonaPrestecsPerFiltresResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DonaPrestecsPerIdPrestec. It has the same shape as DonaPrestecRequest,
    ''' and its wrapper element name is what keeps the two operations apart in the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerIdPrestecRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerIdPrestec", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerIdPrestecRequestBody
        
        ''' <summary>
        ''' Optional and omitted when Nothing, like ID_PRESTEC in DonaPrestecRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ID_PRESTEC As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ID_PRESTEC As String)
            MyBase.New
            Me.ID_PRESTEC = ID_PRESTEC
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DonaPrestecsPerIdPrestec, with body element
    ''' DonaPrestecsPerIdPrestecResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerIdPrestecResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerIdPrestecResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdPrestecResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerIdPrestecResponseBody
        
        ''' <summary>
        ''' Single result string, Nothing when the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPrestecsPerIdPrestecResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPrestecsPerIdPrestecResult As String)
            MyBase.New
            Me.DonaPrestecsPerIdPrestecResult = DonaPrestecsPerIdPrestecResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DonaPrestecsPendentsPerIdLlibre, wrapping one idLlibre element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPendentsPerIdLlibreRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPendentsPerIdLlibre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPendentsPerIdLlibreRequestBody
        
        ''' <summary>
        ''' idLlibre travels as text and is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public idLlibre As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal idLlibre As String)
            MyBase.New
            Me.idLlibre = idLlibre
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPendentsPerIdLlibreResponse
        
        ''' <summary>
        ''' The reply's body element must be DonaPrestecsPendentsPerIdLlibreResponse in the tempuri
        ''' namespace to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPendentsPerIdLlibreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPendentsPerIdLlibreResponseBody
        
        ''' <summary>
        ''' Result string returned unchanged by the client; Nothing if the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPrestecsPendentsPerIdLlibreResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPrestecsPendentsPerIdLlibreResult As String)
            MyBase.New
            Me.DonaPrestecsPendentsPerIdLlibreResult = DonaPrestecsPendentsPerIdLlibreResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DonaPrestecsPerIdLlibre. Its body has the same single field as the
    ''' pending lookup's, but the types are separate, so request objects cannot be shared between
    ''' the two operations.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerIdLlibreRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerIdLlibre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerIdLlibreRequestBody
        
        ''' <summary>
        ''' Optional idLlibre, omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public idLlibre As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal idLlibre As String)
            MyBase.New
            Me.idLlibre = idLlibre
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerIdLlibreResponse
        
        ''' <summary>
        ''' The reply's body element must be DonaPrestecsPerIdLlibreResponse in the tempuri
        ''' namespace to be read into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerIdLlibreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.DonaPrestecsPerIdLlibreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerIdLlibreResponseBody
        
        ''' <summary>
        ''' Result string handed back unparsed; Nothing when missing from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPrestecsPerIdLlibreResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPrestecsPerIdLlibreResult As String)
            MyBase.New
            Me.DonaPrestecsPerIdLlibreResult = DonaPrestecsPerIdLlibreResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ActualitzaPrestec, carrying strPrestecs inside an ActualitzaPrestec
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaPrestecRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaPrestec", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaPrestecRequestBody
        
        ''' <summary>
        ''' strPrestecs travels as one string and is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public strPrestecs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strPrestecs As String)
            MyBase.New
            Me.strPrestecs = strPrestecs
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ActualitzaPrestec; its ActualitzaPrestecResponse element holds nothing the
    ''' client reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaPrestecResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaPrestecResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaPrestecResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' DataContract with no Namespace and no data members, so the reply body contributes no values;
    ''' the client only waits for it to arrive.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class ActualitzaPrestecResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Actualitza, wrapping strPrestecsComplert in an Actualitza element in the
    ''' tempuri namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Actualitza", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaRequestBody
        
        ''' <summary>
        ''' The only field; when it is Nothing the Actualitza element is still sent, but with no
        ''' child element inside.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public strPrestecsComplert As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strPrestecsComplert As String)
            MyBase.New
            Me.strPrestecsComplert = strPrestecsComplert
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Actualitza, with body element ActualitzaResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiPrestecs.ActualitzaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty data contract: the Actualitza reply carries no values, so both Actualitza and
    ''' ActualitzaAsync give the caller nothing beyond completion or a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class ActualitzaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
