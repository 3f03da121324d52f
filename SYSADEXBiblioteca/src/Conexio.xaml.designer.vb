Imports System
Imports System.Diagnostics
Imports System.Windows
Imports System.Windows.Automation
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports System.Windows.Ink
Imports System.Windows.Markup
Imports System.Windows.Media.Animation
Imports System.Windows.Media.Effects
Imports System.Windows.Media.Media3D
Imports System.Windows.Media.TextFormatting
Imports System.Windows.Shell


'''<summary>
'''Conexio
'''</summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>  _
Partial Public Class Conexio
    Inherits System.Windows.Window
    Implements System.Windows.Markup.IComponentConnector
    
    Friend WithEvents txtNomPersonadd As System.Windows.Controls.TextBox
    
    Friend WithEvents lblUsuari As System.Windows.Controls.TextBlock
    
    Friend WithEvents txtNomPersona As System.Windows.Controls.TextBox
    
    Friend WithEvents txtNomPersonad As System.Windows.Controls.TextBox
    
    Friend WithEvents PWD As System.Windows.Controls.TextBlock
    
    Friend WithEvents txtpwd As System.Windows.Controls.PasswordBox
    
    Friend WithEvents pnlBotones As System.Windows.Controls.StackPanel
    
    Friend WithEvents btnAnonimo As System.Windows.Controls.Button
    
    Friend WithEvents Anonim As System.Windows.Controls.Image
    
    Friend WithEvents lblAnonim As System.Windows.Controls.Label
    
    Friend WithEvents btnAceptar As System.Windows.Controls.Button
    
    Friend WithEvents Acceptar As System.Windows.Controls.Image
    
    Friend WithEvents txtAcceptar As System.Windows.Controls.Label
    
    Friend WithEvents btnCancelar As System.Windows.Controls.Button
    
    Friend WithEvents Cancelar As System.Windows.Controls.Image
    
    Friend WithEvents txtCancelar As System.Windows.Controls.Label
    
    Private _contentLoaded As Boolean
    
    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        Dim resourceLocater As System.Uri = New System.Uri("/SYSADEX.Biblioteca;component/conexio.xaml", System.UriKind.Relative)
        
        System.Windows.Application.LoadComponent(Me, resourceLocater)
        
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Sub System_Windows_Markup_IComponentConnector_Connect(ByVal connectionId As Integer, ByVal target As Object) Implements System.Windows.Markup.IComponentConnector.Connect
        If (connectionId = 1) Then
            Me.txtNomPersonadd = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 2) Then
            Me.lblUsuari = CType(target,System.Windows.Controls.TextBlock)
            Return
        End If
        If (connectionId = 3) Then
            Me.txtNomPersona = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 4) Then
            Me.txtNomPersonad = CType(target,System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 5) Then
            Me.PWD = CType(target,System.Windows.Controls.TextBlock)
            Return
        End If
        If (connectionId = 6) Then
            Me.txtpwd = CType(target,System.Windows.Controls.PasswordBox)
            Return
        End If
        If (connectionId = 7) Then
            Me.pnlBotones = CType(target,System.Windows.Controls.StackPanel)
            Return
        End If
        If (connectionId = 8) Then
            Me.btnAnonimo = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 9) Then
            Me.Anonim = CType(target,System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 10) Then
            Me.lblAnonim = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 11) Then
            Me.btnAceptar = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 12) Then
            Me.Acceptar = CType(target,System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 13) Then
            Me.txtAcceptar = CType(target,System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 14) Then
            Me.btnCancelar = CType(target,System.Windows.Controls.Button)
            Return
        End If
        If (connectionId = 15) Then
            Me.Cancelar = CType(target,System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 16) Then
            Me.txtCancelar = CType(target,System.Windows.Controls.Label)
            Return
        End If
        Me._contentLoaded = true
    End Sub
End Class
