Namespace serveiLlibres
    
    ''' <summary>
    ''' With IsWrapped false there is no wrapper element, so the Body member is itself the SOAP body
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaLlibresPerFiltreRequest
        
        ''' <summary>
        ''' This name and namespace must match the request element the service expects, or the
        ''' request will not bind on the service side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerFiltre", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequestBody
        
        ''' <summary>
        ''' The parameterless constructor leaves Body as Nothing. DonaLlibresPerFiltre further down
        ''' relies on this form and then assigns a fresh body before sending. A request sent with
        ''' Body still Nothing carries no DonaLlibresPerFiltre element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body object itself. Because the body is a class, later changes to that
        ''' object are still seen by this request until it is sent.
        ''' </summary>
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the reply to DonaLlibresPerFiltre. As with the request, IsWrapped false makes Body
    ''' the SOAP body element itself, so the single string result sits one level down inside Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaLlibresPerFiltreResponse
        
        ''' <summary>
        ''' The reply element is the operation name plus "Response". If the name or namespace
        ''' differs from what the service sends, Body stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerFiltreResponse", Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts a ready body so a reply can be built in code, for example to stand in for the
        ''' service when calling code is exercised.
        ''' </summary>
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the one request parameter. The data contract namespace must match the one the service
    ''' uses for its parameters, or sfiltre is not recognised on the service side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaLlibresPerFiltreRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means a Nothing sfiltre is left out of the message rather than
        ''' sent as an empty element, so the service receives no filter at all. An empty string is
        ''' still sent, because only Nothing is the default for String. Order 0 makes it the first
        ''' and only child element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public sfiltre As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the filter text in one step. DonaLlibresPerFiltre sets the field after
        ''' construction instead, and the result is the same.
        ''' </summary>
        Public Sub New(ByVal sfiltre As String)
            MyBase.New
            Me.sfiltre = sfiltre
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the one string the service returns for a filter query. The client reads it back as
    ''' DonaLlibresPerFiltreResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaLlibresPerFiltreResponseBody
        
        ''' <summary>
        ''' If the reply omits this element, the field stays Nothing and DonaLlibresPerFiltre passes
        ''' Nothing on to its caller. Callers should therefore treat Nothing as a possible result,
        ''' not only text.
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
    ''' Request message for a lookup by book id. It follows the same unwrapped pattern: the Body
    ''' member below is the DonaLlibresPerIdLlibre element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaLlibresPerIdLlibreRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerIdLlibre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The single parameter of the id lookup. It is named ID_LLIBRE both here and on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaLlibresPerIdLlibreRequestBody
        
        ''' <summary>
        ''' The id travels as text rather than a number, so a numeric id must be turned into a
        ''' string before the call. For example, 42 becomes "42". A Nothing id is left out of the
        ''' message, because EmitDefaultValue is false.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ID_LLIBRE As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ID_LLIBRE As String)
            MyBase.New
            Me.ID_LLIBRE = ID_LLIBRE
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the id lookup. It mirrors DonaLlibresPerFiltreResponse, but its element
    ''' name is DonaLlibresPerIdLlibreResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaLlibresPerIdLlibreResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerIdLlibreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaLlibresPerIdLlibreResponseBody
        
        ''' <summary>
        ''' The text returned for the id. It is Nothing when the reply does not include this
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DonaLlibresPerIdLlibreResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DonaLlibresPerIdLlibreResult As String)
            MyBase.New
            Me.DonaLlibresPerIdLlibreResult = DonaLlibresPerIdLlibreResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for deleting a book by its id. The deletion itself is carried out by the
    ''' service, not here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class EsborraPerIdLlibreRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EsborraPerIdLlibre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class EsborraPerIdLlibreRequestBody
        
        ''' <summary>
        ''' Same text id rule as the lookup request: convert the id to a string first. A Nothing
        ''' value is left out of the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ID_LLIBRE As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ID_LLIBRE As String)
            MyBase.New
            Me.ID_LLIBRE = ID_LLIBRE
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the delete request. Its body has no data, so only the arrival of the reply, or an
    ''' exception in its place, tells the caller how the call ended.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class EsborraPerIdLlibreResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EsborraPerIdLlibreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract declares no data members, so nothing is read out of the reply element. The
    ''' absent namespace does not affect what the client gets back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Public Class EsborraPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for updating books. All book data goes through the single string field of
    ''' its body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaLlibresRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaLlibres", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaLlibresRequestBody
        
        ''' <summary>
        ''' The books to update, packed into one string. Whatever format the service expects is up
        ''' to the caller to produce. A Nothing value is left out of the message entirely.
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
    
    ''' <summary>
    ''' Reply to the update request. Like the delete reply, it has an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaLlibresResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaLlibresResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' No data members, so the update reports nothing back beyond finishing without an exception.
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
    ''' Client proxy for the books service. ClientBase supplies the Channel that each interface
    ''' method forwards to. The longer-named methods implement the interface, while the short-named
    ''' public methods take and return plain strings. Each short method builds the request message,
    ''' calls through the interface, and unwraps the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class srvLlibresSoapClient
        Inherits System.ServiceModel.ClientBase(Of SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap)
        Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap
        
        ''' <summary>
        ''' Uses the endpoint for this contract found in the application configuration. ClientBase
        ''' throws InvalidOperationException if the configuration has no such endpoint, or has more
        ''' than one and so leaves it ambiguous which to use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses one configured endpoint by its name. This is needed when the configuration
        ''' defines several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named configuration entry but sends to the address given
        ''' as text. The text must be a valid absolute URI, or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no configuration lookup at all. Binding and address come entirely
        ''' from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that forwards the full message to the channel. ClientBase opens
        ''' the channel on first use if it is not open yet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_DonaLlibresPerFiltre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.DonaLlibresPerFiltre
            Return MyBase.Channel.DonaLlibresPerFiltre(request)
        End Function
        
        ''' <summary>
        ''' Wraps the filter string in a request message and hands it to the service. It returns the
        ''' result string from the reply. For example, a filter "abc" becomes Request.Body.sfiltre =
        ''' "abc", and the reply's Body.DonaLlibresPerFiltreResult is returned as is.
        ''' </summary>
        Public Function DonaLlibresPerFiltre(ByVal sfiltre As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest = New SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequestBody()
            inValue.Body.sfiltre = sfiltre
            ' The cast to the interface is what reaches the message-based implementation. On the
            ' class itself, the name DonaLlibresPerFiltre is this string overload, which takes a
            ' String and so does not accept the request object. The call blocks until the reply
            ' arrives or a fault or timeout raises an exception.
            Dim retVal As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse = CType(Me,SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap).DonaLlibresPerFiltre(inValue)
            ' If the reply element did not bind, Body is Nothing and this line throws
            ' NullReferenceException rather than returning Nothing.
            Return retVal.Body.DonaLlibresPerFiltreResult
        End Function
        
        ''' <summary>
        ''' The asynchronous form has no string overload. Callers get a Task of the whole response
        ''' and must read Body.DonaLlibresPerFiltreResult themselves after it completes, with the
        ''' same risk that Body is Nothing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_DonaLlibresPerFiltreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponse) Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.DonaLlibresPerFiltreAsync
            Return MyBase.Channel.DonaLlibresPerFiltreAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the id lookup message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_DonaLlibresPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.DonaLlibresPerIdLlibre
            Return MyBase.Channel.DonaLlibresPerIdLlibre(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as DonaLlibresPerFiltre, but for a single id string.
        ''' For example, "42" goes out in Body.ID_LLIBRE, and the reply's
        ''' DonaLlibresPerIdLlibreResult comes back.
        ''' </summary>
        Public Function DonaLlibresPerIdLlibre(ByVal ID_LLIBRE As String) As String
            Dim inValue As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest = New SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequestBody()
            inValue.Body.ID_LLIBRE = ID_LLIBRE
            ' The cast again selects the interface member that takes the request message. This
            ' class's own DonaLlibresPerIdLlibre takes a String.
            Dim retVal As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse = CType(Me,SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap).DonaLlibresPerIdLlibre(inValue)
            ' Throws NullReferenceException when the reply's body element is missing or does not
            ' bind.
            Return retVal.Body.DonaLlibresPerIdLlibreResult
        End Function
        
        ''' <summary>
        ''' Returns the full response Task. Unwrapping the result string is left to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_DonaLlibresPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerIdLlibreResponse) Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.DonaLlibresPerIdLlibreAsync
            Return MyBase.Channel.DonaLlibresPerIdLlibreAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the delete message to the channel and returns its empty reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_EsborraPerIdLlibre(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest) As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.EsborraPerIdLlibre
            Return MyBase.Channel.EsborraPerIdLlibre(request)
        End Function
        
        ''' <summary>
        ''' Sends the id to delete and gives nothing back. Success is known only because no
        ''' exception was raised.
        ''' </summary>
        Public Sub EsborraPerIdLlibre(ByVal ID_LLIBRE As String)
            Dim inValue As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest = New SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequestBody()
            inValue.Body.ID_LLIBRE = ID_LLIBRE
            ' The reply is awaited here, so the method does not return before the service has
            ' answered. Faults arrive as exceptions from this call.
            Dim retVal As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse = CType(Me,SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap).EsborraPerIdLlibre(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous delete. Completion of the returned Task is the only signal of success, and
        ''' a fault surfaces when the Task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_EsborraPerIdLlibreAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.EsborraPerIdLlibreResponse) Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.EsborraPerIdLlibreAsync
            Return MyBase.Channel.EsborraPerIdLlibreAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_ActualitzaLlibres(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest) As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.ActualitzaLlibres
            Return MyBase.Channel.ActualitzaLlibres(request)
        End Function
        
        ''' <summary>
        ''' Sends the packed books string in a single request. Nothing is returned to the caller.
        ''' </summary>
        Public Sub ActualitzaLlibres(ByVal strLlibres As String)
            Dim inValue As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest = New SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest()
            inValue.Body = New SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequestBody()
            inValue.Body.strLlibres = strLlibres
            ' Blocks until the service answers. A fault or timeout is raised here as an exception,
            ' so returning normally is the only sign the update was accepted.
            Dim retVal As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse = CType(Me,SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap).ActualitzaLlibres(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous update. It yields the empty response once the service replies.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiLlibres_srvLlibresSoap_ActualitzaLlibresAsync(ByVal request As SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresRequest) As System.Threading.Tasks.Task(Of SYSADEX.InterficieNegoci.serveiLlibres.ActualitzaLlibresResponse) Implements SYSADEX.InterficieNegoci.serveiLlibres.srvLlibresSoap.ActualitzaLlibresAsync
            ' The Task faults instead of completing if the service call fails. Callers must await
            ' it, or inspect it, to see the failure.
            Return MyBase.Channel.ActualitzaLlibresAsync(request)
        End Function
        
    End Class
End Namespace
