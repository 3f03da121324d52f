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
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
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
        
        Public Sub New(ByVal Body As SYSADEX.InterficieNegoci.serveiLlibres.DonaLlibresPerFiltreResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
End Namespace
