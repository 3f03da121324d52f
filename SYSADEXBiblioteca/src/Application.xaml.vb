Imports System.Globalization
Imports System.Threading
Imports System.Windows.Threading

''' <summary>
''' Interaction logic for App.xaml
''' </summary>
Partial Public Class Application
    Dim cultura As String = "ca-ES"

    ''' <summary>
    ''' Inicialització de la càrrega a un thread diferent del principal
    ''' </summary>
    ''' <remarks></remarks>
    Public Delegate Sub _dLoadSplash(ByVal w As Splash)
    ''' <summary>
    ''' This public field holds LoadSplash, so the method can be invoked through it from outside
    ''' this class.
    ''' </summary>
    Public dLoadSplash As _dLoadSplash = AddressOf LoadSplash

    Private Sub Application_DispatcherUnhandledException(ByVal sender As Object, ByVal e As System.Windows.Threading.DispatcherUnhandledExceptionEventArgs) Handles Me.DispatcherUnhandledException
        ' e.Handled is left False, so after logging the exception still ends the application.
        Call escriureLog(e.Exception.ToString)
    End Sub

    Private Sub Application_Exit(ByVal sender As Object, ByVal e As System.Windows.ExitEventArgs) Handles Me.[Exit]
        My.Settings.Save()
    End Sub

    Private Sub Application_Startup(ByVal sender As System.Object, ByVal e As System.Windows.StartupEventArgs) Handles Me.Startup
        cultura = "ca-ES"
        ' The culture is set on the startup thread only. LoadSplash sets it again because other
        ' threads do not take it from here.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(cultura)
    End Sub
    ''' <summary>
    ''' Inicialtirzar components de l'aplicació
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSplash(ByVal w As Splash)
        'Objecte per comprovar o omplir la bbdd
        Dim gestorBD As New OmplirBD
        Try
            'Si s'ha de carregar en Català:
            System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(cultura)
            ' The pauses total 900 ms so that each progress step and its text stay visible.
            ' Progress runs as a fraction from 0 to 1.
            Thread.Sleep(100)
            w.SetProgress(0.2)
            ' This fixed ID is used both to look up the administrator and to create it.
            Dim idUsuari As String = "A00000000"
            w.LiteralBarraProgres(My.Resources.erLanguage.spComprova)
            'Aquí comprova si existeix l'usuari Admin i si no el crea
            Dim oPersona As SYSADEX.Model.PERSONA = gestorBD.DonaPersonaperID(idUsuari)
            Thread.Sleep(100)
            w.SetProgress(0.3)
            w.LiteralBarraProgres(My.Resources.erLanguage.spComprova1)
            ' The administrator is created only when the lookup finds nothing, so repeated
            ' startups do not add it twice.
            If oPersona Is Nothing Then
                gestorBD.AfegirAdmin(idUsuari)
            End If
            'En el cas que la BBDD estigui buida es carreguen uns valors per defecte
            gestorBD.InserirDadesMassives = False
            Thread.Sleep(200)
            w.SetProgress(0.5)
            w.LiteralBarraProgres(My.Resources.erLanguage.spOmplint)
            gestorBD.omplirBBDD()
            Thread.Sleep(200)
            w.SetProgress(0.7)
            w.LiteralBarraProgres(My.Resources.erLanguage.spComprovaFi)
            Thread.Sleep(200)
            w.SetProgress(0.9)
            Thread.Sleep(100)
            w.SetProgress(1)
            ' A single space clears the label text once progress reaches 1.
            w.LiteralBarraProgres(" ")
            'Crea la finestra de login des del Dispatcher de l'aplicació.
            Me.Dispatcher.BeginInvoke(New Action(AddressOf CrearFinestraLogin), DispatcherPriority.Normal, Nothing)
            ' BeginInvoke only queues CrearFinestraLogin on the UI thread, and it runs after this
            ' method returns.
            Return
        Catch ex As Exception
            Call escriureLog(ex.ToString)
            ' The exception is rethrown after logging, so on failure the login window is never
            ' queued.
            Throw
        Finally
            gestorBD = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Crear la finestra de LOGIN
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CrearFinestraLogin()
        Try
            Dim finestraLogin As New Conexio()
            finestraLogin.Show()
        Catch ex As Exception
            Call escriureLog(ex.ToString)
            MessageBox.Show(ex.Message.ToString)
        End Try

    End Sub

End Class
