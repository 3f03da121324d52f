' Main library window that switches between three panels (people, books, loans), each pairing a
' search control with a list control. A search control raises an event carrying its result list,
' and the handler here passes that list to the matching list control's CarregaDades. When a list
' control asks for a refresh, the handler here re-runs the matching search, which feeds the list
' back through the same path. On load the window sets its captions and a versioned title, then
' shows only the buttons the user's role allows and opens a first panel. Closing asks for
' confirmation and raises Tancar only when the user agrees.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup
Imports System.Resources


Public Class MainWindow
    Private bPersonesCarregadesPrimeraVegada As Boolean = False
    Private bLlibresCarregatsPrimeraVegada As Boolean = False
    Private bPrestecsCarregatsPrimeraVegada As Boolean = False
    ''' <summary>
    ''' Filled in MainWindow_Loaded and read by MainWindow_Closing for the confirmation text and
    ''' caption.
    ''' </summary>
    Private sTitol, sTitolVersio, sVersio As String
    ' Event declaration
    Public Event Tancar()

    ''' <summary>
    ''' Re-runs the people search so its result event reloads usrPersones with current data.
    ''' </summary>
    Private Sub RefrescaPersona() Handles usrPersones.RefrescaPersona
        usrBuscadorPersones.BuscarPersonesPerIdNom()
    End Sub

    Private Sub refrescaLlibre() Handles usrLlibres.RefrescaLlibres
        usrBuscadorLlibres.BuscarLlibresPerFiltre()
    End Sub

    ''' <summary>
    ''' The loans list control's refresh event is named RefrescaLlibres, and it re-runs the loans
    ''' search.
    ''' </summary>
    Private Sub refrescaPrestec() Handles usrPrestecs.RefrescaLlibres
        usrBuscadorPrestecs.BuscarPrestecsPerFiltres()
    End Sub

    ''' <summary>
    ''' All four buttons share this handler, and the clicked button arrives as sender, which
    ''' InicialitzaBotons compares by reference.
    ''' </summary>
    Private Sub BotoneraClick(sender As Object, e As System.Windows.RoutedEventArgs) Handles btnAjuda.Click, btnLlibres.Click, btnPersones.Click, btnPrestecs.Click
        InicialitzaBotons(sender)
    End Sub

    ''' <summary>
    ''' Completes the search path: the list found by the search control becomes the grid's contents.
    ''' </summary>
    Private Sub usrBuscadorPersones_BusquedaPersonesPerIdNom(ByVal sender As Object, ByVal e As usrBuscadorPersones.ListaEvent) Handles usrBuscadorPersones.BusquedaPersonesPerIdNom
        usrPersones.CarregaDades(e.LST)
    End Sub

    Private Sub usrBuscadorLlibres_BusquedaLlibresPerFiltre(ByVal sender As Object, ByVal e As usrBuscadorLlibres.ListaEvent) Handles usrBuscadorLlibres.BusquedaLlibresPerFiltre
        usrLlibres.CarregaDades(e.LST)
    End Sub

    Private Sub usrBuscadorPrestecs_BusquedaPrestecsPerFiltre(ByVal sender As Object, ByVal e As usrBuscadorPrestecs.ListaEvent) Handles usrBuscadorPrestecs.BusquedaPrestecsPerFiltre
        usrPrestecs.CarregaDades(e.LST)
    End Sub

    Protected Overrides Sub OnClosed(e As EventArgs)
        MyBase.OnClosed(e)
    End Sub

    Private Sub MainWindow_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'Confirmar amb alert
        If MessageBox.Show(My.Resources.erLanguage.MainSortir & sTitol & "?", sTitolVersio, System.Windows.MessageBoxButton.YesNo, MessageBoxImage.Question) = Windows.MessageBoxResult.Yes Then
            ' Answering Yes lets the close go ahead and raises Tancar while the window is still
            ' closing.
            e.Cancel = False
            RaiseEvent Tancar()
        Else
            ' Any other answer cancels the close, so the window stays open with its state intact.
            e.Cancel = True
        End If
    End Sub

    Private Sub MainWindow_Loaded(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        'Obtenir versió de l'aplicació
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            sVersio = Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString
        Else
            sVersio = My.Application.Info.Version.ToString
        End If

        lblllibre.Content = My.Resources.erLanguage.MainLlibre
        lblPersona.Content = My.Resources.erLanguage.MainPersones
        lblPrestamo.Content = My.Resources.erLanguage.MainPrestecs
        lblAjuda.Content = My.Resources.erLanguage.mainHelp
        sTitol = My.Resources.erLanguage.TitolApp
        sTitolVersio = My.Resources.erLanguage.TitolApp & "   v." & sVersio

        Me.Title = sTitolVersio

        'OcultarConsultarControls
        OcultarConsultarControls()
    End Sub

    ''' <summary>
    ''' Anonim sees only books, Registrat sees books and loans, and Documentalista sees all three
    ''' and starts on loans. A role outside these three changes no visibility and opens no panel,
    ''' and the help button is never touched here.
    ''' </summary>
    Private Sub OcultarConsultarControls()
        'Amaguem persones o prestecs o tots si és assitent
        If My.Settings.Rol = Datasets.eTipusUsuari.Anonim Then
            btnLlibres.Visibility = Windows.Visibility.Visible
            btnPersones.Visibility = Windows.Visibility.Collapsed
            btnPrestecs.Visibility = Windows.Visibility.Collapsed
            InicialitzaBotons(btnLlibres)
        ElseIf My.Settings.Rol = Datasets.eTipusUsuari.Registrat Then
            btnLlibres.Visibility = Windows.Visibility.Visible
            btnPersones.Visibility = Windows.Visibility.Collapsed
            btnPrestecs.Visibility = Windows.Visibility.Visible
            InicialitzaBotons(btnLlibres)
        ElseIf My.Settings.Rol = Datasets.eTipusUsuari.Documentalista Then
            btnLlibres.Visibility = Windows.Visibility.Visible
            btnPersones.Visibility = Windows.Visibility.Visible
            btnPrestecs.Visibility = Windows.Visibility.Visible
            InicialitzaBotons(btnPrestecs)
        End If
    End Sub

    ''' <summary>
    ''' Each panel branch sets the heading, empties that panel's list with a new empty list, and
    ''' shows only that panel's pair of controls. Switching panels therefore drops earlier results
    ''' until a new search is run.
    ''' </summary>
    Private Sub InicialitzaBotons(ByVal sender As Object)
        Dim btnBoto As Button = sender
        If btnBoto Is btnPersones Then
            TituloIzquierdoText.Text = My.Resources.erLanguage.MainPersones
            usrPersones.CarregaDades(New List(Of SYSADEX.Model.PERSONA))
            bPersonesCarregadesPrimeraVegada = True
            usrPersones.Visibility = Windows.Visibility.Visible
            usrBuscadorPersones.Visibility = Windows.Visibility.Visible
            usrLlibres.Visibility = Windows.Visibility.Hidden
            usrBuscadorLlibres.Visibility = Windows.Visibility.Hidden
            usrPrestecs.Visibility = Windows.Visibility.Hidden
            usrBuscadorPrestecs.Visibility = Windows.Visibility.Hidden
        End If
        If btnBoto Is btnLlibres Then
            TituloIzquierdoText.Text = My.Resources.erLanguage.MainLlibre
            usrLlibres.CarregaDades(New List(Of SYSADEX.Model.LLIBRE))
            bLlibresCarregatsPrimeraVegada = True
            usrPersones.Visibility = Windows.Visibility.Hidden
            usrBuscadorPersones.Visibility = Windows.Visibility.Hidden
            usrLlibres.Visibility = Windows.Visibility.Visible
            usrBuscadorLlibres.Visibility = Windows.Visibility.Visible
            usrPrestecs.Visibility = Windows.Visibility.Hidden
            usrBuscadorPrestecs.Visibility = Windows.Visibility.Hidden
        End If
        If btnBoto Is btnPrestecs Then
            TituloIzquierdoText.Text = My.Resources.erLanguage.MainPrestecs
            usrPrestecs.CarregaDades(New List(Of SYSADEX.Model.PRESTEC))
            bPrestecsCarregatsPrimeraVegada = True
            usrPersones.Visibility = Windows.Visibility.Hidden
            usrBuscadorPersones.Visibility = Windows.Visibility.Hidden
            usrLlibres.Visibility = Windows.Visibility.Hidden
            usrBuscadorLlibres.Visibility = Windows.Visibility.Hidden
            usrPrestecs.Visibility = Windows.Visibility.Visible
            usrBuscadorPrestecs.Visibility = Windows.Visibility.Visible
        End If
        If btnBoto Is btnAjuda Then
            ' The help window is modal, and this branch leaves the current panel as it was.
            Dim wndAjuda As SYSADEX.Biblioteca.Ajuda = New SYSADEX.Biblioteca.Ajuda
            wndAjuda.ShowDialog()
        End If
    End Sub
End Class
