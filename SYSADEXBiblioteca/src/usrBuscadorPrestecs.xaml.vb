' Lets the user filter loans by date range, loan state, book data and person data, and passes the
' matching loans to whoever listens. BuscarPrestecsPerFiltres reads the dates and the state from
' this control and asks the embedded book and person search controls for their criteria. It then
' queries the business layer and raises BusquedaPrestecsPerFiltre with the result. The search can
' start from the control's own button or from outside code, which is the only way in when
' MostrarBotoBuscar hides the button. Labels get their localized texts when the control loads.
Imports SYSADEX.Model
Imports System.Windows
Imports System.Windows.Controls

''' <summary>
''' Lógica de interacción para usrBuscadorPrestecs.xaml
''' </summary>
Partial Public Class usrBuscadorPrestecs

    ''' <summary>
    ''' Raised at the end of every search that does not throw, also when nothing was found, so the
    ''' LST it carries can be empty or Nothing.
    ''' </summary>
    Public Event BusquedaPrestecsPerFiltre As EventHandler(Of ListaEvent)

    ''' <summary>
    ''' Reading returns True only for Visible. Hiding uses Collapsed, so the button also gives up
    ''' its layout space.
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

        Public LST As List(Of PRESTEC)
        Public Sub New(ByVal ls As List(Of PRESTEC))
            LST = ls
        End Sub
    End Class

    Private Sub btnBuscar_Click(sender As Object, e As RoutedEventArgs) Handles btnBuscar.Click
        BuscarPrestecsPerFiltres()
    End Sub

    ''' <summary>
    ''' Cerca els préstecs amb les dates, l'estat i les dades del llibre i de la persona de la
    ''' pantalla. Les dates van com a text 'yyyy-MM-dd HH:mm:ss', la forma amb què es comparen les
    ''' dates desades; la data final inclou tot el dia. Sense cap estat marcat es cerquen tots.
    ''' </summary>
    Public Sub BuscarPrestecsPerFiltres()
        Try
            Cursor = System.Windows.Input.Cursors.Wait
            Dim Prestecs As New List(Of PRESTEC)
            Dim negociPrestecs As New SYSADEX.InterficieNegoci.clsPrestecs
            Dim filtre As New SYSADEX.Datasets.FiltreDadesLlibres
            Dim sDataIni As String = String.Empty
            Dim sDataFi As String = String.Empty
            Dim estat As SYSADEX.Datasets.eEstatPrestec = SYSADEX.Datasets.eEstatPrestec.Tots
            Dim nif As String = String.Empty
            Dim nom As String = String.Empty
            Dim cognoms As String = String.Empty

            If dpDataInici.SelectedDate.HasValue Then sDataIni = dpDataInici.SelectedDate.Value.ToString("yyyy-MM-dd' 00:00:00'", Globalization.CultureInfo.InvariantCulture)
            If dpDataFi.SelectedDate.HasValue Then sDataFi = dpDataFi.SelectedDate.Value.ToString("yyyy-MM-dd' 23:59:59'", Globalization.CultureInfo.InvariantCulture)
            ' IsChecked is a nullable Boolean, and an unset value counts as unchecked here. The
            ' first checked box in this order wins: with both the 15-day and the finished boxes
            ' checked, the state is Pendents15dies. With none of the three checked, it stays Tots.
            If chkEstatPendents15dies.IsChecked Then
                estat = SYSADEX.Datasets.eEstatPrestec.Pendents15dies
            ElseIf chkEstatPendents.IsChecked Then
                estat = SYSADEX.Datasets.eEstatPrestec.Pendents
            ElseIf chkEstatFinalitzats.IsChecked Then
                estat = SYSADEX.Datasets.eEstatPrestec.Finalitzats
            End If
            ' The child controls fill the book filter and are handed the person fields. Whatever
            ' nif, nom and cognoms hold afterwards goes into the query.
            usrDadesBuscarLlibres.OmplirFiltreBuscarLlibres(filtre)
            usrDadesBuscarPersones.OmplirDadesBuscarPersones(nif, nom, cognoms)

            Prestecs = negociPrestecs.DonaPrestecsPerFiltres(sDataIni, sDataFi, estat, nif, nom, cognoms, filtre)
            ' Nothing and an empty list both show the not-found message. A count of 2000 or more
            ' shows a warning instead. In every case the event below still fires with the list as
            ' returned.
            If Prestecs Is Nothing OrElse Prestecs.Count = 0 Then
                MessageBox.Show(My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreNoTrobat, My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreBusca, MessageBoxButton.OK, MessageBoxImage.Information)
            ElseIf Prestecs.Count >= 2000 Then
                MessageBox.Show(My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreAvis, My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreBusca, MessageBoxButton.OK, MessageBoxImage.Information)
            End If
            RaiseEvent BusquedaPrestecsPerFiltre(Me, New ListaEvent(Prestecs))
        Catch ex As Exception
            ' Rethrown unchanged so callers see the original exception, and the Finally block
            ' still restores the arrow cursor.
            Throw
        Finally
            Cursor = System.Windows.Input.Cursors.Arrow
        End Try
    End Sub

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
