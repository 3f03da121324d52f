Option Strict On
Option Explicit On


Namespace serveiLlibres
    
    ''' <summary>
    ''' Unwrapped message contract: the body member below is the whole SOAP body, so its Name and
    ''' Namespace set the element the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaLlibresPerFiltreRequest
        
        ''' <summary>
        ''' The only body member, so Order 0 has no sibling to sort against; with IsWrapped False
        ''' the fields of DonaLlibresPerFiltreRequestBody are written inside this element, not
        ''' inside a wrapper named after the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerFiltre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing; the string-based DonaLlibresPerFiltre uses this form and assigns
        ''' a new body right after, before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body object as it is, for callers that build the body themselves and
        ''' call the Advanced interface member directly.
        ''' </summary>
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body contract in the same namespace as its message element, so sfiltre is written in
    ''' that namespace too, as the first and only child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaLlibresPerFiltreRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue False, a sfiltre of Nothing is left out of the message instead of
        ''' being sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public sfiltre As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sfiltre As String)
            MyBase.New
            Me.sfiltre = sfiltre
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DonaLlibresPerFiltre; like the request it is unwrapped, so the reply's
    ''' body element maps straight onto the Body field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaLlibresPerFiltreResponse
        
        ''' <summary>
        ''' The reply body is read from the element DonaLlibresPerFiltreResponse in the same
        ''' namespace. If this name or namespace no longer matches the reply, Body is not filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerFiltreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body contract in the same namespace as its element, so DonaLlibresPerFiltreResult is
    ''' looked up in that namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaLlibresPerFiltreResponseBody
        
        ''' <summary>
        ''' The whole answer travels as one string, and this proxy returns it unchanged; any
        ''' structure inside it is for the caller to read. If the reply has no such element the
        ''' field stays Nothing, because the member is not marked required.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaLlibresPerFiltreResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaLlibresPerFiltreResult As String)
            MyBase.New
            Me.DonaLlibresPerFiltreResult = DonaLlibresPerFiltreResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ActualitzaLlibres, built the same way as the DonaLlibresPerFiltre
    ''' request: unwrapped, with one body member whose element is named ActualitzaLlibres.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaLlibresRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaLlibres", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the books to update as a single string in strLlibres; the proxy neither builds nor
    ''' checks what the string holds.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaLlibresRequestBody
        
        ''' <summary>
        ''' Because EmitDefaultValue is False, ActualitzaLlibres(Nothing) sends a body element with
        ''' no strLlibres child rather than an empty one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public strLlibres As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strLlibres As String)
            MyBase.New
            Me.strLlibres = strLlibres
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaLlibresResponse
        
        ''' <summary>
        ''' The reply is read from the ActualitzaLlibresResponse element in the same namespace as
        ''' the request element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaLlibresResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no members, so the reply carries no data and only its arrival matters; this is why the
    ''' string-based ActualitzaLlibres is a Sub.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class ActualitzaLlibresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy: ClientBase supplies the channel, and each operation appears twice, once as an
    ''' Advanced explicit implementation taking and returning message contracts, and once as a
    ''' public method on plain strings that wraps it. The Async members have no string form, so
    ''' their callers build the request objects themselves.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class srvLlibresSoapClient
        Inherits System.ServiceModel.ClientBase(Of SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap)
        Implements SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap
        
        ''' <summary>
        ''' Uses the endpoint configured for the srvLlibresSoap contract in the application
        ''' configuration; ClientBase throws InvalidOperationException if it cannot pick one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint element whose name equals endpointConfigurationName, with
        ''' its binding and address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Same configured binding, but remoteAddress replaces the configured address, so one
        ''' endpoint entry can point at different hosts.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: binding and address both come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, named apart from the public string overload; it sends
        ''' the message through Channel, which ClientBase creates and opens on first use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_DonaLlibresPerFiltre(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequest) As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponse Implements SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap.DonaLlibresPerFiltre
            Return MyBase.Channel.DonaLlibresPerFiltre(request)
        End Function
        
        ''' <summary>
        ''' Wraps the filter in a request message, sends it synchronously and unwraps the result.
        ''' Example: DonaLlibresPerFiltre("x") sends a body whose sfiltre element holds x and
        ''' returns whatever string the reply's DonaLlibresPerFiltreResult element holds.
        ''' </summary>
        Public Function DonaLlibresPerFiltre(ByVal sfiltre As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequest = New SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequestBody()
            inValue.Body.sfiltre = sfiltre
            ' The cast is needed because the interface member is public only under a longer name;
            ' through Me alone, DonaLlibresPerFiltre takes a String and, under Option Strict,
            ' would not accept the request object.
            Dim retVal As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponse = CType(Me,SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap).DonaLlibresPerFiltre(inValue)
            ' Reads Body without a check: if Body stayed Nothing because the reply element did not
            ' match, this line throws NullReferenceException instead of returning Nothing.
            Return retVal.Body.DonaLlibresPerFiltreResult
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task without waiting; the caller builds the request and reads
        ''' Body.DonaLlibresPerFiltreResult once the task completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_DonaLlibresPerFiltreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreResponse) Implements SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap.DonaLlibresPerFiltreAsync
            Return MyBase.Channel.DonaLlibresPerFiltreAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_ActualitzaLlibres(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequest) As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponse Implements SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap.ActualitzaLlibres
            Return MyBase.Channel.ActualitzaLlibres(request)
        End Function
        
        ''' <summary>
        ''' Wraps strLlibres in a request and blocks until the reply arrives, returning nothing
        ''' since the reply body is empty; a SOAP fault from the service surfaces here as a
        ''' FaultException.
        ''' </summary>
        Public Sub ActualitzaLlibres(ByVal strLlibres As String)
            Dim inValue As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequest = New SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequestBody()
            inValue.Body.strLlibres = strLlibres
            Dim retVal As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponse = CType(Me,SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap).ActualitzaLlibres(inValue)
        End Sub
        
        ''' <summary>
        ''' Task-based form of the update; the Task completing, not its empty result, tells the
        ''' caller the service has replied.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_ActualitzaLlibresAsync(ByVal request As SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiLlibres.ActualitzaLlibresResponse) Implements SYSADEX.TestServeisWeb.serveiLlibres.srvLlibresSoap.ActualitzaLlibresAsync
            Return MyBase.Channel.ActualitzaLlibresAsync(request)
        End Function
        
    End Class
End Namespace
