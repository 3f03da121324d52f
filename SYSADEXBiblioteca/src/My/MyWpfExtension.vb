#If _MyType <> "Empty" Then

Namespace My
    ''' <summary>
    ''' Mòdul que dona a l'espai My les propietats de WPF: My.Application és l'objecte Application
    ''' de l'aplicació en marxa (Application.xaml).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Module MyWpfExtension
        ''' <summary>
        ''' Retorna l'objecte Application de l'aplicació en marxa.
        ''' </summary>
        Friend ReadOnly Property Application() As Application
            Get
                Return CType(Global.System.Windows.Application.Current, Application)
            End Get
        End Property
    End Module
End Namespace

Partial Class Application
    Inherits Global.System.Windows.Application

    ''' <summary>
    ''' Informació de l'assemblat (versió, títol...), com My.Application.Info a Windows Forms.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Friend ReadOnly Property Info() As Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        <Global.System.Diagnostics.DebuggerHidden()> _
        Get
            Return New Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(Global.System.Reflection.Assembly.GetExecutingAssembly())
        End Get
    End Property
End Class
#End If
