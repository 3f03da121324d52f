
''' <summary>
''' Calls a remote SOAP service over WCF and exposes seven loan and book operations, each in a
''' blocking form and a Task-returning form. Every operation follows one path. A public method
''' taking plain strings builds a request object and its body. It then casts Me to the contract
''' interface, so the call lands on the matching Implements method. That method hands the wrapped
''' request to the channel that ClientBase opens from the chosen endpoint. The blocking query
''' methods unwrap the single string result from the response body, while the Async methods return
''' the whole response task and leave the unwrapping to the caller. The interface at the end defines
''' the contract and binds each blocking/Async pair to one SOAP action, so both reach the same
''' remote operation. One client instance holds one channel, so once a communication error leaves it
''' faulted, a new instance is needed.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class srvPrestecsSoapClient
    Inherits System.ServiceModel.ClientBase(Of SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap)
    Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap
    
    ''' <summary>
    ''' Reads the binding and address from the application configuration, taking the endpoint whose
    ''' contract is serveiPrestecs.srvPrestecsSoap. ClientBase throws InvalidOperationException when
    ''' no such endpoint exists or when more than one does.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configured endpoint by its name attribute, which is required once the
    ''' configuration lists several endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviours from the named endpoint but sends to remoteAddress instead
    ''' of the configured address. The string must parse as an absolute URI or construction fails.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress can also carry an identity or headers
    ''' for the endpoint.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Reads no endpoint section from configuration; the binding and address given in code alone
    ''' decide the transport and the destination.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract method by forwarding the already wrapped request to the channel.
    ''' EditorBrowsable Advanced only hides it from IntelliSense, so it stays callable under this
    ''' name and through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestec(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestec
        ' ClientBase creates MyBase.Channel on first access and opens the client if it is not yet
        ' open, so the first call of any operation bears the setup cost.
        Return MyBase.Channel.DonaPrestec(request)
    End Function
    
    ''' <summary>
    ''' Blocking call that sends one loan identifier and returns the service's answer as one string.
    ''' For example, DonaPrestec("42") sends a body whose ID_PRESTEC is "42" and returns whatever
    ''' text the service put in DonaPrestecResult.
    ''' </summary>
    Public Function DonaPrestec(ByVal ID_PRESTEC As String) As String
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequestBody()
        ' The identifier is copied into the body unchanged, with no trimming or checking here; how
        ' an unknown value is answered is up to the service.
        inValue.Body.ID_PRESTEC = ID_PRESTEC
        ' The cast to the interface is needed because calling DonaPrestec on Me by name would
        ' resolve to this string overload, not to the Implements method. Through the interface,
        ' the call reaches the forwarding method and then the channel. It blocks until the reply
        ' arrives, and a SOAP fault or transport error surfaces here as an exception.
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestec(inValue)
        ' If the reply arrives without a body, reading Body throws NullReferenceException instead
        ' of returning Nothing.
        Return retVal.Body.DonaPrestecResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecAsync
        ' Returns the channel's task without awaiting it, so any error appears only when the
        ' caller awaits the task.
        Return MyBase.Channel.DonaPrestecAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking version, returns the whole response task rather than the string, so the
    ''' caller reads Body.DonaPrestecResult after awaiting.
    ''' </summary>
    Public Function DonaPrestecAsync(ByVal ID_PRESTEC As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequestBody()
        inValue.Body.ID_PRESTEC = ID_PRESTEC
        ' The request object is built synchronously before this returns; only the network exchange
        ' runs asynchronously.
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the wrapped request of the filtered query to the channel, as the other Implements
    ''' methods do.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerFiltres(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerFiltres
        Return MyBase.Channel.DonaPrestecsPerFiltres(request)
    End Function
    
    ''' <summary>
    ''' Sends seven filter values as strings in one request and returns the single string result.
    ''' The dates travel as text, so their format and the handling of absent filters are set by the
    ''' service, not checked here.
    ''' </summary>
    Public Function DonaPrestecsPerFiltres(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As String, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String) As String
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequestBody()
        ' Each argument is copied into the body field of the same name. Because every parameter is
        ' a String, swapping two arguments (for instance P_NOM and P_COGNOM) still compiles but
        ' sends the wrong filter.
        inValue.Body.P_DATA_PRESTEC_INI = P_DATA_PRESTEC_INI
        inValue.Body.P_DATA_PRESTEC_FI = P_DATA_PRESTEC_FI
        inValue.Body.estatPrestec = estatPrestec
        inValue.Body.P_NIF_PASS = P_NIF_PASS
        inValue.Body.P_NOM = P_NOM
        inValue.Body.P_COGNOM = P_COGNOM
        inValue.Body.sfiltreLlibres = sfiltreLlibres
        ' Same interface cast as in DonaPrestec, needed because this public overload shares the
        ' operation's name.
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerFiltres(inValue)
        Return retVal.Body.DonaPrestecsPerFiltresResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerFiltresAsync
        Return MyBase.Channel.DonaPrestecsPerFiltresAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form taking the same seven filters in the same order. The task completes with the
    ''' whole response, so the result is read from Body.DonaPrestecsPerFiltresResult after awaiting.
    ''' </summary>
    Public Function DonaPrestecsPerFiltresAsync(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As String, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequestBody()
        inValue.Body.P_DATA_PRESTEC_INI = P_DATA_PRESTEC_INI
        inValue.Body.P_DATA_PRESTEC_FI = P_DATA_PRESTEC_FI
        inValue.Body.estatPrestec = estatPrestec
        inValue.Body.P_NIF_PASS = P_NIF_PASS
        inValue.Body.P_NOM = P_NOM
        inValue.Body.P_COGNOM = P_COGNOM
        inValue.Body.sfiltreLlibres = sfiltreLlibres
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerFiltresAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdPrestec(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdPrestec
        Return MyBase.Channel.DonaPrestecsPerIdPrestec(request)
    End Function
    
    ''' <summary>
    ''' Sends one loan identifier to an operation distinct from DonaPrestec. The two differ here
    ''' only in SOAP action and response field, so what data comes back is defined by the service.
    ''' </summary>
    Public Function DonaPrestecsPerIdPrestec(ByVal ID_PRESTEC As String) As String
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequestBody()
        inValue.Body.ID_PRESTEC = ID_PRESTEC
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdPrestec(inValue)
        ' The result is read from DonaPrestecsPerIdPrestecResult, the field belonging to this
        ' response type; a wrong field name would not compile.
        Return retVal.Body.DonaPrestecsPerIdPrestecResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdPrestecAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdPrestecAsync
        Return MyBase.Channel.DonaPrestecsPerIdPrestecAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response task; read Body.DonaPrestecsPerIdPrestecResult after awaiting.
    ''' </summary>
    Public Function DonaPrestecsPerIdPrestecAsync(ByVal ID_PRESTEC As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequestBody()
        inValue.Body.ID_PRESTEC = ID_PRESTEC
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdPrestecAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPendentsPerIdLlibre
        Return MyBase.Channel.DonaPrestecsPendentsPerIdLlibre(request)
    End Function
    
    ''' <summary>
    ''' Sends one book identifier in the idLlibre field and returns the string the service sends
    ''' back. Any selection of pending loans happens on the server side.
    ''' </summary>
    Public Function DonaPrestecsPendentsPerIdLlibre(ByVal idLlibre As String) As String
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody()
        inValue.Body.idLlibre = idLlibre
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPendentsPerIdLlibre(inValue)
        Return retVal.Body.DonaPrestecsPendentsPerIdLlibreResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPendentsPerIdLlibreAsync
        Return MyBase.Channel.DonaPrestecsPendentsPerIdLlibreAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart; the task completes with the whole response rather than the unwrapped
    ''' string.
    ''' </summary>
    Public Function DonaPrestecsPendentsPerIdLlibreAsync(ByVal idLlibre As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody()
        inValue.Body.idLlibre = idLlibre
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPendentsPerIdLlibreAsync(inValue)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdLlibre
        Return MyBase.Channel.DonaPrestecsPerIdLlibre(request)
    End Function
    
    ''' <summary>
    ''' Same request shape as DonaPrestecsPendentsPerIdLlibre but a different SOAP action, so the
    ''' service, not this code, decides how the two results differ.
    ''' </summary>
    Public Function DonaPrestecsPerIdLlibre(ByVal idLlibre As String) As String
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody()
        inValue.Body.idLlibre = idLlibre
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdLlibre(inValue)
        Return retVal.Body.DonaPrestecsPerIdLlibreResult
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdLlibreAsync
        Return MyBase.Channel.DonaPrestecsPerIdLlibreAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart returning the response task; read Body.DonaPrestecsPerIdLlibreResult after
    ''' awaiting.
    ''' </summary>
    Public Function DonaPrestecsPerIdLlibreAsync(ByVal idLlibre As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody()
        inValue.Body.idLlibre = idLlibre
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdLlibreAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the wrapped update request to the channel and returns the service's response
    ''' object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_ActualitzaPrestec(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.ActualitzaPrestec
        Return MyBase.Channel.ActualitzaPrestec(request)
    End Function
    
    ''' <summary>
    ''' Sends a single string in strPrestecs and returns nothing to the caller. The call still
    ''' blocks until the service replies, so a fault or timeout raises an exception here even though
    ''' no value comes back. The string's format is whatever the service parses; nothing is
    ''' validated on this side.
    ''' </summary>
    Public Sub ActualitzaPrestec(ByVal strPrestecs As String)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequestBody()
        inValue.Body.strPrestecs = strPrestecs
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).ActualitzaPrestec(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_ActualitzaPrestecAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.ActualitzaPrestecAsync
        Return MyBase.Channel.ActualitzaPrestecAsync(request)
    End Function
    
    ''' <summary>
    ''' Async update whose task completes when the service replies. Awaiting the task is the only
    ''' way the caller observes a fault.
    ''' </summary>
    Public Function ActualitzaPrestecAsync(ByVal strPrestecs As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequestBody()
        inValue.Body.strPrestecs = strPrestecs
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).ActualitzaPrestecAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Forwards the wrapped full-update request to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_Actualitza(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest) As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaResponse Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.Actualitza
        Return MyBase.Channel.Actualitza(request)
    End Function
    
    ''' <summary>
    ''' Sends strPrestecsComplert, a different field and SOAP action from ActualitzaPrestec. It has
    ''' the same blocking and exception behaviour and also returns no value.
    ''' </summary>
    Public Sub Actualitza(ByVal strPrestecsComplert As String)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequestBody()
        inValue.Body.strPrestecsComplert = strPrestecsComplert
        Dim retVal As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaResponse = CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).Actualitza(inValue)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function serveiPrestecs_srvPrestecsSoap_ActualitzaAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.ActualitzaResponse) Implements SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap.ActualitzaAsync
        Return MyBase.Channel.ActualitzaAsync(request)
    End Function
    
    ''' <summary>
    ''' Async counterpart; await the returned task to observe a fault or timeout from the update.
    ''' </summary>
    Public Function ActualitzaAsync(ByVal strPrestecsComplert As String) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.ActualitzaResponse)
        Dim inValue As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest()
        inValue.Body = New SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequestBody()
        inValue.Body.strPrestecsComplert = strPrestecsComplert
        Return CType(Me,SYSADEX.Biblioteca.serveiPrestecs.srvPrestecsSoap).ActualitzaAsync(inValue)
    End Function
    
End Class

''' <summary>
''' Defines the service contract the channel is built from. ConfigurationName must match the
''' contract attribute of the endpoint entries that the configuration-based constructors look up.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPrestecs.srvPrestecsSoap")>  _
Public Interface srvPrestecsSoap
    
    ''' <summary>
    ''' Action is the SOAP action sent with the request, and the service dispatches on it;
    ''' ReplyAction "*" accepts a reply carrying any action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
    Function DonaPrestec(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecResponse
    
    ''' <summary>
    ''' Shares its action with DonaPrestec, so WCF treats this Task-returning method as the
    ''' asynchronous form of the same operation rather than a second one. When changing either
    ''' action, keep both identical.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
    Function DonaPrestecAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecResponse)
    
    ''' <summary>
    ''' All seven filter fields travel together in one request under this action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
    Function DonaPrestecsPerFiltres(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
    Function DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerFiltresResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdPrestec", ReplyAction:="*")>  _
    Function DonaPrestecsPerIdPrestec(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdPrestec", ReplyAction:="*")>  _
    Function DonaPrestecsPerIdPrestecAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdPrestecResponse)
    
    ''' <summary>
    ''' Has its own action, separate from DonaPrestecsPerIdLlibre, even though both request bodies
    ''' carry idLlibre.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
    Function DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
    Function DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
    Function DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
    Function DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.DonaPrestecsPerIdLlibreResponse)
    
    ''' <summary>
    ''' An update that is still request and reply, so callers wait for the service's response before
    ''' continuing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
    Function ActualitzaPrestec(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
    Function ActualitzaPrestecAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.ActualitzaPrestecResponse)
    
    ''' <summary>
    ''' Separate action from ActualitzaPrestec, so the two updates reach different service
    ''' operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
    Function Actualitza(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest) As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaResponse
    
    ''' <summary>
    ''' Async half of the last pair, bound to the same action as Actualitza under the same
    ''' shared-action rule as the others.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
    Function ActualitzaAsync(ByVal request As SYSADEX.Biblioteca.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.Biblioteca.serveiPrestecs.ActualitzaResponse)
    
End Interface
