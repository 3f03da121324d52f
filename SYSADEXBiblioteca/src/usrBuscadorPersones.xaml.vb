' Provides a search for people by NIF, name and surnames: it queries the business layer and hands
' the result to the host through the BusquedaPersonesPerIdNom event. The search button and the
' public BuscarPersonesPerIdNom method run the same path, so the host can also start a search
' itself, and MostrarBotoBuscar can hide the button. Empty and very large results show an
' information message, but the event is still raised whenever the query does not throw.
Imports System.Windows.Controls.Primitives
Imports SYSADEX.InterficieNegoci
Imports SYSADEX.Model
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input


Public Class usrBuscadorPersones


#Region "Events"

    Public Event BusquedaPersonesPerIdNom As EventHandler(Of ListaEvent)
#End Region
#Region "Propietats"

    ''' <summary>
    ''' False collapses the button so it takes no layout space; the getter reports True only while
    ''' it is Visible, so Hidden reads as False.
    ''' </summary>
    Public Property MostrarBotoBuscar As Boolean
        Get
            Return Me.btnBuscar.Visibility = Windows.Visibility.Visible
        End Get
        Set(ByVal value As Boolean)
            If value Then
                Me.btnBuscar.Visibility = Windows.Visibility.Visible
            Else
                Me.btnBuscar.Visibility = Windows.Visibility.Collapsed
            End If

        End Set
    End Property

#End Region
#Region "Metodes Publics"

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As RoutedEventArgs) Handles btnBuscar.Click
        BuscarPersonesPerIdNom()

    End Sub

    Public Sub BuscarPersonesPerIdNom()
        Try

            Me.Cursor = Cursors.Wait

            Dim nif As String = String.Empty
            Dim nom As String = String.Empty
            Dim cognoms As String = String.Empty
            Dim Lst As New List(Of PERSONA)

            Dim negociPersones As New SYSADEX.InterficieNegoci.clsPersones

            ' The criteria start empty and are handed to the search data control before the query
            ' runs.
            Me.usrDadesBuscarPersones.OmplirDadesBuscarPersones(nif, nom, cognoms)
            Lst = negociPersones.DonaPersonesPerIdNomCognom(nif, nom, cognoms)

            ' A Nothing or empty result shows the not-found message; 2000 or more people shows a
            ' warning, yet the whole list is still passed on.
            If Lst Is Nothing OrElse Lst.Count = 0 Then
                MessageBox.Show(My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreNoTrobat, My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreBusca, MessageBoxButton.OK, MessageBoxImage.Information)
            ElseIf Lst.Count >= 2000 Then
                MessageBox.Show(My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreAvis, My.Resources.erLanguage.UsrBuscarLlibrelblBuscarLlibreBusca, MessageBoxButton.OK, MessageBoxImage.Information)
            End If

            ' The cursor is restored before raising the event so host handlers run with the normal
            ' cursor; Finally also covers the exception path.
            Me.Cursor = Cursors.Arrow
            ' Handlers may receive a Nothing or empty list and must check it.
            RaiseEvent BusquedaPersonesPerIdNom(Me, New ListaEvent(Lst))

        Catch ex As Exception
            Throw
        Finally

            Me.Cursor = Cursors.Arrow

        End Try


    End Sub
#End Region
#Region "Handles"



    Private Sub usrBuscadorPersones_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded


        Me.lblBuscar.Content = My.Resources.erLanguage.UsrBuscarPersonaBusca
        Me.lbldades.Text = My.Resources.erLanguage.UsrBuscarPersonadades


    End Sub


#End Region
#Region "Class"

    Public Class ListaEvent
        Inherits EventArgs

        ''' <summary>
        ''' Search result as returned by the business layer; may be Nothing.
        ''' </summary>
        Public LST As List(Of PERSONA)

        Public Sub New(ls As List(Of PERSONA))
            LST = ls
        End Sub

    End Class
#End Region

End Class
