' A user control that searches books with a filter filled in by the nested data control and hands
' the result list to its host through the BusquedaLlibresPerFiltre event. The button click and
' outside callers both go through the public BuscarLlibresPerFiltre. A host can hide the button
' with MostrarBotoBuscar and start the search itself. On load, the labels take their text from the
' language resources.
Imports System.Windows
Imports System.Windows.Controls
Imports SYSADEX.Model
Imports SYSADEX.InterficieNegoci
Imports SYSADEX.Datasets

Partial Public Class usrBuscadorLlibres
  Inherits UserControl

  ''' <summary>
  ''' Handlers get the found list in ListaEvent.LST, and it may be Nothing or empty.
  ''' </summary>
  Public Event BusquedaLlibresPerFiltre As EventHandler(Of ListaEvent)

  Public Class ListaEvent
    Inherits System.EventArgs
    Public LST As List(Of LLIBRE)
    Public Sub New(ls As List(Of LLIBRE))
      Me.LST = ls
    End Sub
  End Class

  Public Property MostrarBotoBuscar As Boolean
    Get
      ' Reads true only when Visible, so a Hidden button also reads false.
      Return btnBuscar.Visibility = Windows.Visibility.Visible
    End Get
    Set(value As Boolean)
      If value Then
        btnBuscar.Visibility = Windows.Visibility.Visible
      Else
        ' Collapsed rather than Hidden, so the hidden button takes no layout space.
        btnBuscar.Visibility = Windows.Visibility.Collapsed
      End If
    End Set
  End Property

  Private Sub btnBuscar_Click(sender As Object, e As RoutedEventArgs) Handles btnBuscar.Click
    BuscarLlibresPerFiltre()
  End Sub

  Public Sub BuscarLlibresPerFiltre()
    Try
      Cursor = System.Windows.Input.Cursors.Wait
      Dim Llibres As New List(Of LLIBRE)
      Dim negociLlibres As New clsLlibres
      Dim filtre As New FiltreDadesLlibres
      usrDadesBuscarLlibres.OmplirFiltreBuscarLlibres(filtre)
      Llibres = negociLlibres.DonaLlibresPerFiltre(filtre)
      ' The event below is raised even in this case, so subscribers must check the list for
      ' Nothing or zero items.
      If Llibres Is Nothing OrElse Llibres.Count = 0 Then
        MessageBox.Show(My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreNoTrobat, My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreBusca, MessageBoxButton.OK, MessageBoxImage.Information)
      ElseIf Llibres.Count >= 2000 Then
        MessageBox.Show(My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreAvis, My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreBusca, MessageBoxButton.OK, MessageBoxImage.Information)
      End If
      RaiseEvent BusquedaLlibresPerFiltre(Me, New ListaEvent(Llibres))
    Catch ex As Exception
      Throw
    Finally
      ' Runs whether the search succeeds or the rethrown exception leaves, so the wait cursor
      ' never stays on.
      Cursor = System.Windows.Input.Cursors.Arrow
    End Try
  End Sub

  Private Sub usrBuscadorLlibres_Loaded(sender As Object, e As RoutedEventArgs) Handles MyBase.Loaded
    lblBuscarLlibre.Content = My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibre
    lblDades.Text = My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreDades
  End Sub
End Class
