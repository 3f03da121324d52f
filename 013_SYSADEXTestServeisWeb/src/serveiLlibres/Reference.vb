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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DonaLlibresPerFiltre", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.TestServeisWeb.serveiLlibres.DonaLlibresPerFiltreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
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
End Namespace
