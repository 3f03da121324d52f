Option Strict On
Option Explicit On


Namespace serveiPrestecs
    
    ''' <summary>
    ''' Members travel as their names, not their integers, because EnumMemberAttribute sets no
    ''' Value; renaming a member breaks the exchange with the service, while the numbers matter only
    ''' inside this client. Name and Namespace must match the service's type.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="eEstatPrestec", [Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Enum eEstatPrestec As Integer
        
        ''' <summary>
        ''' Zero is the default of an unset eEstatPrestec field, so a filter left unset is sent as
        ''' Tots.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Tots = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pendents = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Finalitzats = 2
        
        ''' <summary>
        ''' A response carrying a value the service defines but this enum lacks fails to
        ''' deserialize, so the members must stay in step with the service.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pendents15dies = 3
    End Enum
    
    ''' <summary>
    ''' ConfigurationName must match the endpoint's contract name in the config file, or no endpoint
    ''' is found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="serveiPrestecs.srvPrestecsSoap")>  _
    Public Interface srvPrestecsSoap
        
        ''' <summary>
        ''' Action must equal the SOAP action the service dispatches on for DonaPrestec. ReplyAction
        ''' "*" lets the client accept the reply whatever action it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
        Function DonaPrestec(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse
        
        ''' <summary>
        ''' Shares the Action of DonaPrestec, so the synchronous and Task versions are one operation
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestec", ReplyAction:="*")>  _
        Function DonaPrestecAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse)
        
        ''' <summary>
        ''' Query by filters. Its request body holds seven members, six strings and the state enum,
        ''' making it the one operation here whose payload is not a single string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
        Function DonaPrestecsPerFiltres(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse
        
        ''' <summary>
        ''' Awaiting this Task yields the response wrapper, not the result string, so callers unpack
        ''' Body themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerFiltres", ReplyAction:="*")>  _
        Function DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse)
        
        ''' <summary>
        ''' Takes only idLlibre and has its own Action, unlike DonaPrestecsPerIdLlibre. The two
        ''' share the body field name, so only the Action and element names keep them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse
        
        ''' <summary>
        ''' Task form of the pending-only query, matched to it by the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPendentsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse)
        
        ''' <summary>
        ''' Same request shape as the pending-only query. Copying one operation to make the other
        ''' means changing the Action here and the element names on its wrappers together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse
        
        ''' <summary>
        ''' Task form of the query by idLlibre; it yields the wrapper, with the result in
        ''' Body.DonaPrestecsPerIdLlibreResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DonaPrestecsPerIdLlibre", ReplyAction:="*")>  _
        Function DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse)
        
        ''' <summary>
        ''' Update operation whose reply body is empty, so both the synchronous and Task forms
        ''' convey only completion or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
        Function ActualitzaPrestec(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ActualitzaPrestec", ReplyAction:="*")>  _
        Function ActualitzaPrestecAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse)
        
        ''' <summary>
        ''' Actualitza and ActualitzaPrestec are separate operations with distinct Actions; the
        ''' service dispatches by Action, not by method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
        Function Actualitza(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse
        
        ''' <summary>
        ''' Task form of Actualitza. Its request carries strPrestecsComplert, a different body field
        ''' from ActualitzaPrestec's strPrestecs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Actualitza", ReplyAction:="*")>  _
        Function ActualitzaAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse)
    End Interface
    
    ''' <summary>
    ''' Unwrapped request for DonaPrestec: the Body member alone becomes the child of the SOAP body,
    ''' named by its attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecRequest
        
        ''' <summary>
        ''' These Name and Namespace strings, not the field name, set the element the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestec", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing. DonaPrestec fills it, and Task callers must do the same before
        ''' sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a reference to the given body, so edits to that object before the call still
        ''' reach the message.
        ''' </summary>
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequestBody)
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
        ''' A Nothing ID_PRESTEC is omitted from the message; an empty string is still sent as an
        ''' empty element.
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
    ''' DonaPrestec reads this reply's Body without a check, so the reply must carry the body
    ''' element named below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecResponse
        
        ''' <summary>
        ''' Must match the element name and namespace of the service's reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Data contract of the DonaPrestec reply; its Namespace qualifies DonaPrestecResult and must
    ''' match the service's.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecResponseBody
        
        ''' <summary>
        ''' The whole reply is this string. It stays Nothing when the service leaves the element
        ''' out, and DonaPrestec returns it as it is.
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
    ''' Request wrapper for the filter query, laid out like the others: one unwrapped body member
    ''' named DonaPrestecsPerFiltres.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerFiltresRequest
        
        ''' <summary>
        ''' Only this attribute's Name and Namespace decide the element the filter query is sent
        ''' under.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerFiltres", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the body, so the seven filter fields can still be changed on it
        ''' until the call is made.
        ''' </summary>
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the filter query. Elements are written in the Order values 0 to 6, and each string
    ''' member left as Nothing is dropped, so a caller can send only the filters it sets.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerFiltresRequestBody
        
        ''' <summary>
        ''' The date bounds travel as plain strings. This client neither parses nor checks them, so
        ''' whatever text the caller passes is what the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public P_DATA_PRESTEC_INI As String
        
        ''' <summary>
        ''' Omitted when Nothing, like the start bound, so leaving it unset sends no
        ''' P_DATA_PRESTEC_FI element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public P_DATA_PRESTEC_FI As String
        
        ''' <summary>
        ''' The one member without EmitDefaultValue false. Being a value type it can never be
        ''' Nothing, and it is written on every call, Tots included.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public estatPrestec As SYSADEX.TestServeisWeb.serveiPrestecs.eEstatPrestec
        
        ''' <summary>
        ''' P_NIF_PASS, P_NOM and P_COGNOM follow the state at Orders 3 to 5; each is dropped when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public P_NIF_PASS As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public P_NOM As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public P_COGNOM As String
        
        ''' <summary>
        ''' sfiltreLlibres comes last, at Order 6; its content passes through this client untouched.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public sfiltreLlibres As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six of the seven parameters are strings, so a swapped pair compiles silently. For
        ''' example, New("a", "b", eEstatPrestec.Pendents, Nothing, Nothing, Nothing, Nothing)
        ''' yields a body with three elements: P_DATA_PRESTEC_INI "a", P_DATA_PRESTEC_FI "b" and
        ''' estatPrestec "Pendents".
        ''' </summary>
        Public Sub New(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As SYSADEX.TestServeisWeb.serveiPrestecs.eEstatPrestec, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String)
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
    
    ''' <summary>
    ''' Reply wrapper for the filter query; DonaPrestecsPerFiltres reads its Body without a check.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerFiltresResponse
        
        ''' <summary>
        ''' The element name DonaPrestecsPerFiltresResponse must match the service's reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerFiltresResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract of the filter query: one string member, qualified by the tempuri namespace
    ''' like the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerFiltresResponseBody
        
        ''' <summary>
        ''' The filter query's whole answer is this one string. The client does not split or parse
        ''' it, and Nothing means the element was absent.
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
    ''' Request for the pending-only query by idLlibre. Its body element name is what sets it apart
    ''' from DonaPrestecsPerIdLlibreRequest on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPendentsPerIdLlibreRequest
        
        ''' <summary>
        ''' Body element for the pending-only query; it and the Action are the only things
        ''' distinguishing this query from DonaPrestecsPerIdLlibre.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPendentsPerIdLlibre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Payload of the pending-only query, with one member, idLlibre.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPendentsPerIdLlibreRequestBody
        
        ''' <summary>
        ''' idLlibre is a string, not a number, so any text the caller passes goes out as given;
        ''' Nothing omits the element.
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
    
    ''' <summary>
    ''' Reply wrapper, read without a check by DonaPrestecsPendentsPerIdLlibre.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPendentsPerIdLlibreResponse
        
        ''' <summary>
        ''' Reply element for the pending-only query; its name must match what the service sends.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPendentsPerIdLlibreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract of the pending-only query: one string member in the tempuri namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPendentsPerIdLlibreResponseBody
        
        ''' <summary>
        ''' Single string answer for the pending-only query, Nothing when the reply leaves it out.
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
    ''' Request for the query by idLlibre. It has the same shape as the pending-only request and is
    ''' distinct only by its element name and Action.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DonaPrestecsPerIdLlibreRequest
        
        ''' <summary>
        ''' Keep this name distinct from the pending-only one, or the two requests become identical
        ''' on the wire apart from their Action.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerIdLlibre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody)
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
        ''' Same field name as in the pending-only body, but in a separate class, so the two
        ''' requests cannot be passed for each other.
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
        ''' The reply element DonaPrestecsPerIdLlibreResponse must match the service's reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaPrestecsPerIdLlibreResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for the query by idLlibre, with one string member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class DonaPrestecsPerIdLlibreResponseBody
        
        ''' <summary>
        ''' Answer string for the query by idLlibre, returned unchanged, or Nothing if absent.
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
    ''' Request for ActualitzaPrestec, carrying strPrestecs as its only payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaPrestecRequest
        
        ''' <summary>
        ''' The element name ActualitzaPrestec must match the service's operation element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaPrestec", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Payload of ActualitzaPrestec: a single string whose format is left to the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaPrestecRequestBody
        
        ''' <summary>
        ''' strPrestecs goes out as given. A Nothing value is omitted, leaving an ActualitzaPrestec
        ''' element with no child.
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
    ''' Reply wrapper whose body has no members; ActualitzaPrestec only waits for it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaPrestecResponse
        
        ''' <summary>
        ''' The reply's body element. With no members inside, only its arrival matters to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaPrestecResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' No members and no Namespace, so the contract takes the default namespace derived from the
    ''' CLR namespace, while the other bodies here use the tempuri namespace.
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
    ''' Request for Actualitza, a separate operation from ActualitzaPrestec with its own body
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaRequest
        
        ''' <summary>
        ''' The element name Actualitza is distinct from ActualitzaPrestec, so the two updates
        ''' differ on the wire by element as well as by Action.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Actualitza", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Payload of Actualitza: a single string in the tempuri namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActualitzaRequestBody
        
        ''' <summary>
        ''' strPrestecsComplert is the only payload; if it is Nothing, it is omitted and the service
        ''' gets an empty Actualitza element.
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
    ''' Reply wrapper for Actualitza; like ActualitzaPrestec's, it carries an empty body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ActualitzaResponse
        
        ''' <summary>
        ''' Reply body element ActualitzaResponse, which ActualitzaResponseBody gives no children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActualitzaResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty body in the default namespace, as with ActualitzaPrestecResponseBody.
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
    
    ''' <summary>
    ''' Proxy for the loans service. Each operation has a hidden explicit interface implementation
    ''' forwarding a request object to the channel, plus, for synchronous calls, a public method
    ''' that builds that object from plain arguments and unpacks the result. The client keeps no
    ''' state of its own beyond what ClientBase holds, so each call builds its message from scratch.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class srvPrestecsSoapClient
        Inherits System.ServiceModel.ClientBase(Of SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap)
        Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap
        
        ''' <summary>
        ''' Uses the single endpoint configured for the contract name
        ''' serveiPrestecs.srvPrestecsSoap; the base class throws if there is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint by its name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous overload but takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration: binding and address are supplied entirely in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Marked Advanced for editors and reached through the interface. It forwards the request
        ''' unchanged, so Body must be set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestec(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestec
            Return MyBase.Channel.DonaPrestec(request)
        End Function
        
        ''' <summary>
        ''' Creates a new request and body on each call, sets ID_PRESTEC, blocks until the reply and
        ''' returns the result string. Channel faults propagate to the caller, since nothing here
        ''' catches them.
        ''' </summary>
        Public Function DonaPrestec(ByVal ID_PRESTEC As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequestBody()
            inValue.Body.ID_PRESTEC = ID_PRESTEC
            ' The cast routes the call through the interface to the explicit implementation,
            ' because the class's public DonaPrestec takes a string.
            Dim retVal As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap).DonaPrestec(inValue)
            ' Throws NullReferenceException if the reply's Body is Nothing; an omitted result
            ' returns Nothing.
            Return retVal.Body.DonaPrestecResult
        End Function
        
        ''' <summary>
        ''' The Task form works on wrappers only. No string overload exists, so callers build the
        ''' request and Body themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecResponse) Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecAsync
            Return MyBase.Channel.DonaPrestecAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the filter request as built; an unset estatPrestec still goes out as Tots.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerFiltres(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerFiltres
            Return MyBase.Channel.DonaPrestecsPerFiltres(request)
        End Function
        
        ''' <summary>
        ''' Copies all seven arguments into a new body field by field under the same names, so the
        ''' parameter order here need not match the Order values, though it does. For example,
        ''' DonaPrestecsPerFiltres(Nothing, Nothing, eEstatPrestec.Tots, Nothing, Nothing, Nothing,
        ''' Nothing) sends a body containing only estatPrestec "Tots".
        ''' </summary>
        Public Function DonaPrestecsPerFiltres(ByVal P_DATA_PRESTEC_INI As String, ByVal P_DATA_PRESTEC_FI As String, ByVal estatPrestec As SYSADEX.TestServeisWeb.serveiPrestecs.eEstatPrestec, ByVal P_NIF_PASS As String, ByVal P_NOM As String, ByVal P_COGNOM As String, ByVal sfiltreLlibres As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequestBody()
            inValue.Body.P_DATA_PRESTEC_INI = P_DATA_PRESTEC_INI
            inValue.Body.P_DATA_PRESTEC_FI = P_DATA_PRESTEC_FI
            ' estatPrestec has no Nothing case, so whatever the caller passes, including the zero
            ' value Tots, is sent.
            inValue.Body.estatPrestec = estatPrestec
            inValue.Body.P_NIF_PASS = P_NIF_PASS
            inValue.Body.P_NOM = P_NOM
            inValue.Body.P_COGNOM = P_COGNOM
            inValue.Body.sfiltreLlibres = sfiltreLlibres
            ' Blocks until the reply; faults and communication errors reach the caller.
            Dim retVal As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerFiltres(inValue)
            Return retVal.Body.DonaPrestecsPerFiltresResult
        End Function
        
        ''' <summary>
        ''' Task form of the filter query; the result string is in Body.DonaPrestecsPerFiltresResult
        ''' of the awaited wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerFiltresAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerFiltresResponse) Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerFiltresAsync
            Return MyBase.Channel.DonaPrestecsPerFiltresAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the pending-only request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPendentsPerIdLlibre(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPendentsPerIdLlibre
            Return MyBase.Channel.DonaPrestecsPendentsPerIdLlibre(request)
        End Function
        
        ''' <summary>
        ''' Same flow as DonaPrestec for the pending-only query: new request and body, idLlibre
        ''' copied in, a synchronous call through the interface, and the result string returned.
        ''' </summary>
        Public Function DonaPrestecsPendentsPerIdLlibre(ByVal idLlibre As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequestBody()
            inValue.Body.idLlibre = idLlibre
            Dim retVal As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPendentsPerIdLlibre(inValue)
            ' Reads Body unchecked; raises NullReferenceException if the reply has none.
            Return retVal.Body.DonaPrestecsPendentsPerIdLlibreResult
        End Function
        
        ''' <summary>
        ''' Task form. There is no string overload, so callers fill the request's Body themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPendentsPerIdLlibreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPendentsPerIdLlibreResponse) Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPendentsPerIdLlibreAsync
            Return MyBase.Channel.DonaPrestecsPendentsPerIdLlibreAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the request unchanged; a Nothing idLlibre on its Body is omitted from the
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdLlibre(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdLlibre
            Return MyBase.Channel.DonaPrestecsPerIdLlibre(request)
        End Function
        
        ''' <summary>
        ''' Same flow as DonaPrestecsPendentsPerIdLlibre with the same argument; only the request
        ''' type, and with it the Action and element names, differ.
        ''' </summary>
        Public Function DonaPrestecsPerIdLlibre(ByVal idLlibre As String) As String
            Dim inValue As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequestBody()
            inValue.Body.idLlibre = idLlibre
            Dim retVal As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap).DonaPrestecsPerIdLlibre(inValue)
            ' Returns the answer string, or Nothing if the reply omits it.
            Return retVal.Body.DonaPrestecsPerIdLlibreResult
        End Function
        
        ''' <summary>
        ''' Task form of the query by idLlibre; build the request and Body before calling.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_DonaPrestecsPerIdLlibreAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.DonaPrestecsPerIdLlibreResponse) Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.DonaPrestecsPerIdLlibreAsync
            Return MyBase.Channel.DonaPrestecsPerIdLlibreAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards ActualitzaPrestec's request; the reply it returns holds no data.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_ActualitzaPrestec(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.ActualitzaPrestec
            Return MyBase.Channel.ActualitzaPrestec(request)
        End Function
        
        ''' <summary>
        ''' A Sub because the reply body is empty. It still blocks until the reply or a fault
        ''' arrives, so a normal return means the service answered without a fault.
        ''' </summary>
        Public Sub ActualitzaPrestec(ByVal strPrestecs As String)
            Dim inValue As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest = New SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequestBody()
            inValue.Body.strPrestecs = strPrestecs
            ' The reply is waited for here; its empty body gives nothing to return.
            Dim retVal As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap).ActualitzaPrestec(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of ActualitzaPrestec. The awaited wrapper has an empty body, so completing
        ''' without a fault is the whole result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_ActualitzaPrestecAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaPrestecResponse) Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.ActualitzaPrestecAsync
            Return MyBase.Channel.ActualitzaPrestecAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards Actualitza's request under the Actualitza Action, which is distinct from
        ''' ActualitzaPrestec's.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_Actualitza(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest) As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.Actualitza
            Return MyBase.Channel.Actualitza(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as ActualitzaPrestec, but it fills strPrestecsComplert and sends the
        ''' separate Actualitza operation; calling the wrong one sends the string to the other
        ''' operation.
        ''' </summary>
        Public Sub Actualitza(ByVal strPrestecsComplert As String)
            Dim inValue As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest = New SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest()
            inValue.Body = New SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequestBody()
            inValue.Body.strPrestecsComplert = strPrestecsComplert
            ' Blocks until the reply; faults, timeouts and communication errors propagate from
            ' here.
            Dim retVal As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse = CType(Me,SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap).Actualitza(inValue)
        End Sub
        
        ''' <summary>
        ''' Task form of Actualitza; awaiting it yields an ActualitzaResponse with an empty body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function serveiPrestecs_srvPrestecsSoap_ActualitzaAsync(ByVal request As SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaRequest) As System.Threading.Tasks.Task(Of SYSADEX.TestServeisWeb.serveiPrestecs.ActualitzaResponse) Implements SYSADEX.TestServeisWeb.serveiPrestecs.srvPrestecsSoap.ActualitzaAsync
            Return MyBase.Channel.ActualitzaAsync(request)
        End Function
        
    End Class
End Namespace
