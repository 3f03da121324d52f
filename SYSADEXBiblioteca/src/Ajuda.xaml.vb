Imports System.IO
Imports System.Reflection
Imports System.Deployment.Application
Imports System.Windows

''' <summary>
''' Finestra que mostra una pàgina amb el manual d'usuari de l'aplicació.
''' </summary>
Public Class Ajuda
    'Ruta del PDF amb el manual d'usuari a la carpeta local de l'aplicació
    Private pathManual As String = System.IO.Path.GetDirectoryName( _
        Assembly.GetExecutingAssembly().Location) & _
        "\ZalriTec.Manual_Usuari_Biblioteca.pdf"

    ''' <summary>
    ''' Carrega els textos i mostra la versió de l'aplicació.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Ajuda_Loaded(sender As Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        'Mostrar la versió de l'aplicació
        Dim v As String = ""
        ' ApplicationDeployment.CurrentDeployment throws when the application was not
        ' installed through ClickOnce, so it is read only after this check.
        If ApplicationDeployment.IsNetworkDeployed Then
            v = ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString()
        Else
            ' Outside ClickOnce the assembly version is shown instead of the published
            ' version.
            v = My.Application.Info.Version.ToString()
        End If
        ' The title reads as the application name, three spaces, "v." and then the version
        ' string.
        lblTitol.Content = My.Resources.erLanguage.TitolApp & "   v." & v
        'Titol de la finestra
        Title = My.Resources.erLanguage.mainHelp
        'Carregar labels i controls de la finestra
        lblSalir.Content = My.Resources.erLanguage.Sortir
    End Sub

    ''' <summary>
    ''' Mostra pàgina amb el manual d'usuari de l'aplicació.
    ''' El pdf amb el manual pren la ruta carpeta on s'executa l'aplicació
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnManual_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles btnManual.Click
        Try
            'Comprovar que existeix el fitxer
            If File.Exists(pathManual) Then
                ' Internet Explorer is asked to open the PDF path. Any failure to start it is
                ' caught below with the same message as a missing file.
                Process.Start("IEXPLORE.EXE", pathManual)
            Else
                ' A missing manual is raised as an exception so that it follows the same
                ' log-and-warn path as a failed launch.
                Throw New Exception(My.Resources.erLanguage.PdfError)
            End If
        Catch ex As Exception
            ' The full exception text goes to the log, while the user only sees the generic
            ' PDF message.
            Call escriureLog(ex.ToString)
            MessageBox.Show(My.Resources.erLanguage.PdfError, Title, _
                MessageBoxButton.OK, MessageBoxImage.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Tancar la finestra.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSalir_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
