Option Strict On
Option Explicit On


Namespace serveiPersones
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPersonesPerIdRequest
        
        ''' <summary>
        ''' The Name and Namespace in this attribute, not the field name, set the element the
        ''' service receives. Renaming the field is harmless, but changing either string means the
        ''' service no longer finds its operation element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPersonesPerId", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing. DonaPersonesPerId fills it before sending, and a caller of the
        ''' Task version must set it the same way.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given body rather than a copy, so changes made to that object
        ''' before the call is sent still reach the message.
        ''' </summary>
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The Namespace qualifies the NIF_PASS child element, so it must equal the service's namespace
    ''' for the member to be matched on either side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPersonesPerIdRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false drops a Nothing value from the message entirely instead of
        ''' sending a nil element, while an empty string is still written as an empty element. Order
        ''' 0 places it first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public NIF_PASS As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor, equivalent to the parameterless one followed by setting
        ''' NIF_PASS.
        ''' </summary>
        Public Sub New(ByVal NIF_PASS As String)
            MyBase.New
            Me.NIF_PASS = NIF_PASS
        End Sub
    End Class
    
    ''' <summary>
    ''' DonaPersonesPerId reads this reply's Body without checking it, so the reply must carry the
    ''' body element named below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPersonesPerIdResponse
        
        ''' <summary>
        ''' The element name and namespace must match the reply the service sends; changing either
        ''' string means the body no longer matches what arrives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPersonesPerIdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPersonesPerIdResponseBody
        
        ''' <summary>
        ''' The entire answer of the lookup is this one string, handed to the caller unchanged. A
        ''' result element missing from the reply leaves it Nothing, and DonaPersonesPerId returns
        ''' that Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPersonesPerIdResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPersonesPerIdResult As String)
            MyBase.New
            Me.DonaPersonesPerIdResult = DonaPersonesPerIdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the lookup by three fields. It uses the same unwrapped layout as the
    ''' single-field request and differs only in the body element name and payload type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPersonesPerIdNomCognomRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPersonesPerIdNomCognom", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPersonesPerIdNomCognomRequestBody
        
        ''' <summary>
        ''' Orders 0, 1 and 2 fix the element sequence NIF_PASS, NOM, COGNOM. Elements are written
        ''' strictly in Order, so changing an Order changes the sequence the service must accept.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public NIF_PASS As String
        
        ''' <summary>
        ''' Any of the three members left as Nothing is omitted, so a caller can send any subset.
        ''' For example, setting only NOM yields a body with a single NOM element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public NOM As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public COGNOM As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All three parameters are strings, so passing NOM and COGNOM in the wrong order compiles
        ''' and sends each value under the other's element.
        ''' </summary>
        Public Sub New(ByVal NIF_PASS As String, ByVal NOM As String, ByVal COGNOM As String)
            MyBase.New
            Me.NIF_PASS = NIF_PASS
            Me.NOM = NOM
            Me.COGNOM = COGNOM
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the three-field lookup, read by DonaPersonesPerIdNomCognom the same way as
    ''' the single-field reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPersonesPerIdNomCognomResponse
        
        ''' <summary>
        ''' The reply's body element; its name must match the service's reply for Body to be read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPersonesPerIdNomCognomResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPersonesPerIdNomCognomResponseBody
        
        ''' <summary>
        ''' A single string carries the whole answer. It is Nothing when the reply omits the
        ''' element, and it is passed on unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPersonesPerIdNomCognomResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPersonesPerIdNomCognomResult As String)
            MyBase.New
            Me.DonaPersonesPerIdNomCognomResult = DonaPersonesPerIdNomCognomResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the lookup by sMOT_PASS and sNIF_PASS. Its body element name,
    ''' DonaPersonesPerLogin, is what distinguishes it on the wire from the other lookups.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPersonesPerLoginRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPersonesPerLogin", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPersonesPerLoginRequestBody
        
        ''' <summary>
        ''' sMOT_PASS is written before sNIF_PASS, the reverse of the other requests, where NIF_PASS
        ''' leads. Both are strings, so a mixup compiles and sends each value under the wrong
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public sMOT_PASS As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sNIF_PASS As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the element order, with sMOT_PASS first.
        ''' </summary>
        Public Sub New(ByVal sMOT_PASS As String, ByVal sNIF_PASS As String)
            MyBase.New
            Me.sMOT_PASS = sMOT_PASS
            Me.sNIF_PASS = sNIF_PASS
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPersonesPerLoginResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPersonesPerLoginResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPersonesPerLoginResponseBody
        
        ''' <summary>
        ''' The login lookup's answer, Nothing if the reply leaves the element out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaPersonesPerLoginResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaPersonesPerLoginResult As String)
            MyBase.New
            Me.DonaPersonesPerLoginResult = DonaPersonesPerLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Update request carrying one string, strPersones. This client passes it through untouched and
    ''' applies no format to it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaPersonesRequest
        
        ''' <summary>
        ''' The element named ActualitzaPersones carries the update string. As with the lookups,
        ''' only this attribute's strings decide the name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaPersones", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaPersonesRequestBody
        
        ''' <summary>
        ''' A Nothing strPersones is omitted, so the service receives an ActualitzaPersones element
        ''' with no child.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public strPersones As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strPersones As String)
            MyBase.New
            Me.strPersones = strPersones
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaPersonesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaPersonesResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The body has no members, so the reply tells the caller only that the call finished without a
    ''' fault. With no Namespace given, the contract falls back to the default namespace derived
    ''' from the CLR namespace, unlike the other bodies here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class ActualitzaPersonesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the persons service. Each operation has a hidden explicit interface implementation
    ''' that forwards a request object to the channel, and a public method that builds that object
    ''' from plain arguments, calls through the interface and unpacks the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class srvPersonesSoapClient
        Inherits System.ServiceModel.ClientBase(Of SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap)
        Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap
        
        ''' <summary>
        ''' Uses the one endpoint in the configuration for this contract; the base class throws if
        ''' there is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint whose name in the configuration equals endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but replaces its address with
        ''' remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: binding and address come entirely from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reached only through the interface. It passes the request object to Channel unchanged,
        ''' so Body must already be set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_DonaPersonesPerId(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequest) As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponse Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.DonaPersonesPerId
            Return MyBase.Channel.DonaPersonesPerId(request)
        End Function
        
        ''' <summary>
        ''' Builds a fresh request and body on each call, sets NIF_PASS, sends synchronously and
        ''' returns the result string. Faults and communication errors from the channel reach the
        ''' caller, since nothing here catches them.
        ''' </summary>
        Public Function DonaPersonesPerId(ByVal NIF_PASS As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequest = New SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequestBody()
            inValue.Body.NIF_PASS = NIF_PASS
            ' The cast sends the call through the interface to the explicit implementation above,
            ' because the class's own public member named DonaPersonesPerId takes a string, not
            ' the request object.
            Dim retVal As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap).DonaPersonesPerId(inValue)
            ' Reads Body directly, so a reply whose Body is Nothing raises NullReferenceException
            ' here, while a Body with an omitted result returns Nothing.
            Return retVal.Body.DonaPersonesPerIdResult
        End Function
        
        ''' <summary>
        ''' The Task form takes and yields the wrappers. No string overload exists for it, so
        ''' callers build the request and Body themselves and read the result from the response's
        ''' Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_DonaPersonesPerIdAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdResponse) Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.DonaPersonesPerIdAsync
            Return MyBase.Channel.DonaPersonesPerIdAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the three-field request as it is; Nothing values set on its Body are omitted on
        ''' the wire.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_DonaPersonesPerIdNomCognom(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequest) As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponse Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.DonaPersonesPerIdNomCognom
            Return MyBase.Channel.DonaPersonesPerIdNomCognom(request)
        End Function
        
        ''' <summary>
        ''' Same flow as DonaPersonesPerId with three arguments; any argument passed as Nothing is
        ''' left out of the message.
        ''' </summary>
        Public Function DonaPersonesPerIdNomCognom(ByVal NIF_PASS As String, ByVal NOM As String, ByVal COGNOM As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequest = New SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequestBody()
            inValue.Body.NIF_PASS = NIF_PASS
            inValue.Body.NOM = NOM
            inValue.Body.COGNOM = COGNOM
            Dim retVal As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap).DonaPersonesPerIdNomCognom(inValue)
            Return retVal.Body.DonaPersonesPerIdNomCognomResult
        End Function
        
        ''' <summary>
        ''' Task form; the returned wrapper carries the result string in
        ''' Body.DonaPersonesPerIdNomCognomResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_DonaPersonesPerIdNomCognomAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerIdNomCognomResponse) Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.DonaPersonesPerIdNomCognomAsync
            Return MyBase.Channel.DonaPersonesPerIdNomCognomAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_DonaPersonesPerLogin(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequest) As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponse Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.DonaPersonesPerLogin
            Return MyBase.Channel.DonaPersonesPerLogin(request)
        End Function
        
        ''' <summary>
        ''' Same flow for the login lookup. Arguments map by name onto the body fields, so sMOT_PASS
        ''' and sNIF_PASS keep their own elements whatever the element order.
        ''' </summary>
        Public Function DonaPersonesPerLogin(ByVal sMOT_PASS As String, ByVal sNIF_PASS As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequest = New SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequestBody()
            inValue.Body.sMOT_PASS = sMOT_PASS
            inValue.Body.sNIF_PASS = sNIF_PASS
            Dim retVal As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap).DonaPersonesPerLogin(inValue)
            Return retVal.Body.DonaPersonesPerLoginResult
        End Function
        
        ''' <summary>
        ''' Task form of the login lookup, returning the response wrapper rather than the string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_DonaPersonesPerLoginAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.DonaPersonesPerLoginResponse) Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.DonaPersonesPerLoginAsync
            Return MyBase.Channel.DonaPersonesPerLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the update request to the channel; the response it returns holds no data.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_ActualitzaPersones(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequest) As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponse Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.ActualitzaPersones
            Return MyBase.Channel.ActualitzaPersones(request)
        End Function
        
        ''' <summary>
        ''' A Sub because the reply body has no members. The call still blocks until the reply or a
        ''' fault arrives, so returning normally means the service answered without a fault.
        ''' </summary>
        Public Sub ActualitzaPersones(ByVal strPersones As String)
            Dim inValue As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequest = New SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequestBody()
            inValue.Body.strPersones = strPersones
            ' The reply is waited for synchronously here; its empty body gives nothing to return.
            Dim retVal As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap).ActualitzaPersones(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPersones_srvPersonesSoap_ActualitzaPersonesAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPersones.ActualitzaPersonesResponse) Implements SYSADEX.TestServeisWeb.serveiPersones.srvPersonesSoap.ActualitzaPersonesAsync
            ' Returns the channel's Task directly; awaiting it yields an
            ' ActualitzaPersonesResponse with an empty body.
            Return MyBase.Channel.ActualitzaPersonesAsync(request)
        End Function
        
    End Class
End Namespace
