Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Rol de l'usuari connectat: 0 bibliotecari, 1 lector registrat, 2 anònim.
        ''' </summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property Rol() As Integer
            Get
                Return CType(Me("Rol"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Rol") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property NIF_PASS() As String
            Get
                Return CType(Me("NIF_PASS"), String)
            End Get
            Set(ByVal value As String)
                Me("NIF_PASS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property NOM() As String
            Get
                Return CType(Me("NOM"), String)
            End Get
            Set(ByVal value As String)
                Me("NOM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property COGNOMS() As String
            Get
                Return CType(Me("COGNOMS"), String)
            End Get
            Set(ByVal value As String)
                Me("COGNOMS") = value
            End Set
        End Property

        ''' <summary>
        ''' Mot de pas amb què l'inici crea l'administrador quan no existeix; el valor és a la configuració.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MOT_PASS_ADMIN() As String
            Get
                Return CType(Me("MOT_PASS_ADMIN"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.SYSADEX.Biblioteca.My.MySettings
            Get
                Return Global.SYSADEX.Biblioteca.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
