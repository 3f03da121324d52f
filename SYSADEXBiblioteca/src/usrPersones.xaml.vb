' A WPF user control that lists people in the rjPersones grid and lets the user create, edit or
' delete them. CarregaDades binds a list and sets up the visible columns. Creating and editing
' open frmEditPersona as a modal dialog. Deleting marks the selected person with the Eliminat
' state and sends it through clsPersones.ActualitzaPersones. After each successful change,
' RecarregarRejilla empties the grid and raises RefrescaPersona, so the host can fetch fresh data
' and call CarregaDades again.
Imports System.Windows
Imports System.Windows.Input

Partial Public Class usrPersones
    ''' <summary>
    ''' Raised only by RecarregarRejilla, after the grid has been emptied, so the grid stays empty
    ''' until a listener reloads it.
    ''' </summary>
    Public Event RefrescaPersona()
    Public Sub CarregaDades(ls As List(Of SYSADEX.Model.PERSONA))
        Try
            ' ToList binds a copy, so later changes to the caller's list do not show in the grid.
            Me.rjPersones.ItemsSource = ls.ToList
            Me.rjPersones.SelectedIndex = 0

            ' Every column is first hidden and made read-only. Five columns are then shown by
            ' position, so the code assumes at least seven columns in a fixed order.
            For i = 0 To Me.rjPersones.Columns.Count - 1
                Me.rjPersones.Columns(i).Visibility = Visibility.Hidden
                Me.rjPersones.Columns(i).IsReadOnly = True
            Next

            Me.rjPersones.Columns(0).Visibility = Visibility.Visible
            Me.rjPersones.Columns(0).Header = My.Resources.erLanguage.frmLlistaPersonesNif
            Me.rjPersones.Columns(0).Width = 150
            Me.rjPersones.Columns(3).Visibility = Visibility.Visible
            Me.rjPersones.Columns(3).Header = My.Resources.erLanguage.frmLlistaPersonesNom
            Me.rjPersones.Columns(3).Width = 200

            Me.rjPersones.Columns(4).Visibility = Visibility.Visible
            Me.rjPersones.Columns(4).Header = My.Resources.erLanguage.frmLlistaPersonesCognom
            Me.rjPersones.Columns(4).Width = 250
            Me.rjPersones.Columns(5).Visibility = Visibility.Visible
            Me.rjPersones.Columns(5).Header = My.Resources.erLanguage.frmLlistaPersonesTelf
            Me.rjPersones.Columns(5).Width = 150
            Me.rjPersones.Columns(6).Visibility = Visibility.Visible
            Me.rjPersones.Columns(6).Header = My.Resources.erLanguage.usrEditPersonaEMail
            Me.rjPersones.Columns(6).Width = 250

        Catch ex As Exception
            Throw
        End Try
    End Sub
    Public Sub btnEditar_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Edit acts only when a row is selected. Otherwise it does nothing silently, unlike
        ' delete, which shows a message.
        If Me.rjPersones.Items.Count > 0 AndAlso Me.rjPersones.SelectedIndex >= 0 AndAlso Me.rjPersones.SelectedIndex < Me.rjPersones.Items.Count - 1 Then
            Dim vista As frmEditPersona = New frmEditPersona
            Dim mPersona As Model.PERSONA = CType(Me.rjPersones.SelectedItem, Model.PERSONA)
            ' The selected grid object itself is passed to the dialog.
            vista.EstablirPersona(mPersona, Nothing)
            vista.ShowDialog()

            ' DialogResult is a nullable Boolean, so closing or cancelling leaves it Nothing or
            ' False and skips the reload.
            If vista.DialogResult = True Then
                RecarregarRejilla()
            End If
        End If

    End Sub

    Public Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.rjPersones.Items.Count > 0 AndAlso Me.rjPersones.SelectedIndex >= 0 AndAlso Me.rjPersones.SelectedIndex < Me.rjPersones.Items.Count - 1 Then
            If MessageBox.Show(My.Resources.erLanguage.usrPersonesSegur, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.YesNo, MessageBoxImage.Question) = MessageBoxResult.Yes Then
                Dim mPersona As Model.PERSONA = CType(Me.rjPersones.SelectedItem, Model.PERSONA)
                ' A person whose NIF_PASS is A00000000 is refused deletion.
                If mPersona.NIF_PASS = "A00000000" Then
                    MessageBox.Show(My.Resources.erLanguage.usrLlibresNoEliminar, My.Resources.erLanguage.usrLlibresNoEliminar, MessageBoxButton.OK, MessageBoxImage.Exclamation)
                    Me.Cursor = Cursors.Arrow
                    Exit Sub
                End If
                ' The state is set on the grid's own object before the update call, so if the
                ' update fails, that object stays marked Eliminat in memory.
                mPersona.Estat = Model.ObjecteAmbEstat.EnumEstat.Eliminat

                Try
                    Me.Cursor = Cursors.Wait
                    Dim personesEliminar As New List(Of Model.PERSONA)
                    ' ActualitzaPersones takes a list, so the single person is wrapped in a
                    ' one-item list.
                    personesEliminar.Add(mPersona)
                    Dim negociPersones As New InterficieNegoci.clsPersones
                    negociPersones.ActualitzaPersones(personesEliminar)
                    RecarregarRejilla()
                    Me.Cursor = Cursors.Arrow
                Catch ex As Exception
                    MessageBox.Show(My.Resources.erLanguage.usrPersonesNoespot, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.OK, MessageBoxImage.Error)
                Finally
                    ' Restores the normal cursor whether the update succeeds or throws.
                    Me.Cursor = Cursors.Arrow
                End Try
            End If
        Else
            MessageBox.Show(My.Resources.erLanguage.usrPersonesSeleccio, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.OK, MessageBoxImage.Information)
        End If
    End Sub

    Private Sub btnNou_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim vista As New frmEditPersona

        ' Passing Nothing as the person puts the dialog in create mode rather than edit mode.
        vista.EstablirPersona(Nothing, Nothing)
        vista.ShowDialog()

        If vista.DialogResult = True Then
            RecarregarRejilla()
        End If
    End Sub

    Private Sub RecarregarRejilla()
        Dim ls As New List(Of SYSADEX.Model.PERSONA)
        Me.rjPersones.ItemsSource = ls
        ' The grid is bound to an empty list first, so it shows no stale rows while the listener
        ' reloads.
        RaiseEvent RefrescaPersona()
    End Sub

    Private Sub usrPersones_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        Me.lblNou.Content = My.Resources.erLanguage.usrLlibresNou
        Me.lblEditar.Content = My.Resources.erLanguage.usrLlibresEditar
        Me.lblEliminar.Content = My.Resources.erLanguage.usrLlibresEliminar
    End Sub
End Class
