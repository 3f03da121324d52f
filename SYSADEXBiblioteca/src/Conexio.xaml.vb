' Login window that checks a name and password, looks up the matching persons through clsPersones,
' and records the user's role in My.Settings before opening MainWindow. For a Registrat user it
' also saves the NIF_PASS, name and surname. The anonymous button skips the lookup and enters with
' the Anonim role. On entry this window hides rather than closes, and it closes only when
' MainWindow raises Tancar.
Imports System.Windows
Imports SYSADEX.Model
Imports SYSADEX.InterficieNegoci
Imports System.Deployment.Application

''' <summary>
''' Lògica d'interacció per a Conexio.xaml
''' </summary>
Partial Public Class Conexio
    Inherits System.Windows.Window

    ''' <summary>
    ''' Set on each entry; only its Tancar event closes this hidden window.
    ''' </summary>
    Private frmMain As MainWindow


    Private Sub entrarBiblioteca()
        frmMain = New MainWindow()
        ' The handler is attached before Show so that closing the main window also ends this
        ' hidden window.
        AddHandler frmMain.Tancar, AddressOf tancar
        frmMain.Show()
        Me.Hide()
    End Sub


    Private Sub tancar()
        Me.Close()
    End Sub
    Private Sub Conexio_Loaded(sender As Object, e As RoutedEventArgs) Handles MyBase.Loaded
        Me.Title = My.Resources.erLanguage.TitolApp
        lblUsuari.Text = My.Resources.erLanguage.LoginNom
        PWD.Text = My.Resources.erLanguage.LoginPWD
        lblAnonim.Content = My.Resources.erLanguage.LoginAnonim
        txtAcceptar.Content = My.Resources.erLanguage.lblAceptar
        txtCancelar.Content = My.Resources.erLanguage.lblCancelar
        txtNomPersona.Focus()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As RoutedEventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As RoutedEventArgs) Handles btnAceptar.Click
        ' Blank input, after trimming, is checked name first, then password; each failure shows
        ' its message and refocuses that box.
        If txtNomPersona.Text.Trim() = String.Empty Then
            MessageBox.Show(My.Resources.erLanguage.LoginErr1, My.Resources.erLanguage.LoginSYSADEX, MessageBoxButton.OK, MessageBoxImage.Asterisk)
            txtNomPersona.Focus()
        ElseIf txtpwd.Password.Trim() = String.Empty Then
            MessageBox.Show(My.Resources.erLanguage.LoginErr2, My.Resources.erLanguage.LoginSYSADEX, MessageBoxButton.OK, MessageBoxImage.Asterisk)
            txtpwd.Focus()
        Else
            Dim Versio As String
            ' A network-deployed install reports its deployment version; otherwise the assembly
            ' version is used.
            If ApplicationDeployment.IsNetworkDeployed Then
                Versio = ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString
            Else
                Versio = My.Application.Info.Version.ToString
            End If

            Dim NomAplicacio As String = My.Resources.erLanguage.TitolApp & "   v." & Versio
            Dim clsPer As New clsPersones
            Dim ltPers As List(Of PERSONA)
            Try

                ' The password is passed first and the name second.
                ltPers = clsPer.DonaPersonesPerLogin(txtpwd.Password.Trim(), txtNomPersona.Text.Trim())

                ' Nothing means no match, so the user stays on the login window.
                If Not ltPers Is Nothing Then
                    My.Settings.Rol = ltPers(0).ROL
                    ' Only Registrat users get their details saved; other roles change Rol in
                    ' memory without calling Save.
                    If ltPers(0).ROL = Datasets.eTipusUsuari.Registrat Then

                        My.Settings.NIF_PASS = Trim(txtNomPersona.Text)
                        My.Settings.NOM = ltPers(0).NOM
                        My.Settings.COGNOMS = ltPers(0).COGNOMS
                        My.Settings.Save()
                    End If
                Else
                    MessageBox.Show(My.Resources.erLanguage.LoginErr3, NomAplicacio, MessageBoxButton.OK, MessageBoxImage.Asterisk)
                    Exit Sub
                End If


                Me.entrarBiblioteca()
            Catch ex As Exception
                ' Any exception in the lookup or while opening the main window lands here.
                MessageBox.Show(My.Resources.erLanguage.LoginErr4, NomAplicacio, MessageBoxButton.OK, MessageBoxImage.Exclamation)
            End Try

        End If

    End Sub

    Private Sub btnAnonimo_Click(sender As Object, e As RoutedEventArgs) Handles btnAnonimo.Click


        My.Settings.NIF_PASS = ""
        My.Settings.Rol = Datasets.eTipusUsuari.Anonim
        My.Settings.Save()
        Me.entrarBiblioteca()

    End Sub


End Class
