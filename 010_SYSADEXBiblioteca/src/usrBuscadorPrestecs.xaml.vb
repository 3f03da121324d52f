Imports SYSADEX.Model
Imports System.Windows
Imports System.Windows.Controls

''' <summary>
''' Lógica de interacción para usrBuscadorPrestecs.xaml
''' </summary>
Partial Public Class usrBuscadorPrestecs

    ''' <summary>
    ''' Carries the found loans in ListaEvent.LST.
    ''' </summary>
    Public Event BusquedaPrestecsPerFiltre As EventHandler(Of ListaEvent)

    ''' <summary>
    ''' True only when Visible, so a Hidden button reads False. Setting False collapses the button,
    ''' freeing its layout space.
    ''' </summary>
    Public Property MostrarBotoBuscar As Boolean
        Get
            Return btnBuscar.Visibility = Visibility.Visible
        End Get
        Set(value As Boolean)
            If value Then
                btnBuscar.Visibility = Visibility.Visible
            Else
                btnBuscar.Visibility = Visibility.Collapsed
            End If
        End Set
    End Property

    ''' <summary>
    ''' EventArgs de la meva classe.
    ''' </summary>
    Public Class ListaEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Keeps the passed list itself, not a copy.
        ''' </summary>
        Public LST As List(Of PRESTEC)
        Public Sub New(ByVal ls As List(Of PRESTEC))
            LST = ls
        End Sub
    End Class

    Private Sub btnBuscar_Click(sender As Object, e As RoutedEventArgs) Handles btnBuscar.Click
        BuscarPrestecsPerFiltres()
    End Sub

    ''' <summary>
    ''' Captions are read from resources on each Loaded, which can fire again if the control
    ''' re-enters the visual tree.
    ''' </summary>
    Private Sub usrBuscadorPrestecs_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        lblBuscar.Content = My.Resources.erLanguage.usrBuscadorPr
        Dades.Text = My.Resources.erLanguage.usrBuscadorDades
        Estat.Text = My.Resources.erLanguage.usrBuscadorEstat
        chkEstatPendents15dies.Content = My.Resources.erLanguage.usrBuscadorP15
        chkEstatPendents.Content = My.Resources.erLanguage.usrBuscadorP
        chkEstatFinalitzats.Content = My.Resources.erLanguage.usrBuscadorFin
        chkEstatTots.Content = My.Resources.erLanguage.usrBuscadorT
        DataA.Text = My.Resources.erLanguage.usrBuscadorDA
        DataP.Text = My.Resources.erLanguage.usrBuscadorDP
        dadesLlibre.Text = My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreDades
        dadesPersona.Text = My.Resources.erLanguage.UsrBuscarPersonadades
    End Sub
End Class
