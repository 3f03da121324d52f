' Shows a grid of books and lets the user lend, view, edit, create or delete the selected one,
' with the buttons offered depending on the active role. CarregaDades is the entry point: it sets
' button visibility for the role, turns the received list into a grid table and lays out the
' columns. Each action handler first checks that a real row is selected and reads the book ID from
' hidden column 0. Lending, editing and deleting also ask clsPrestecs for pending loans and stop
' if one exists. After a modal form returns True, or after a delete, RecarregarRejilla empties the
' grid and raises RefrescaLlibres, and the grid only gets rows again through another call to
' CarregaDades.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports SYSADEX.Datasets
Imports SYSADEX.Model
Imports SYSADEX.InterficieNegoci

Partial Public Class usrLlibres
    Inherits UserControl

    ''' <summary>
    ''' Raised by RecarregarRejilla once the grid table has been emptied after a loan, save or
    ''' delete, so that whoever handles it can supply fresh rows.
    ''' </summary>
    Public Event RefrescaLlibres()

    ''' <summary>
    ''' Handed by reference to the new-record form and scanned by ObtenirDadesRejillaLlibre.
    ''' </summary>
    Private lsLlibres As List(Of LLIBRE)
    ''' <summary>
    ''' Backs the grid through its LLIBRES_REJILLA table, which RecarregarRejilla clears in place.
    ''' </summary>
    Private dsLlibres As DSTLlibresRejilla
    Dim frmRegistreBiblioteca As frmRegistreBiblioteca
    ''' <summary>
    ''' Created on first use by whichever handler needs pending loans, then reused for later clicks.
    ''' </summary>
    Private prestecs As clsPrestecs
    ''' <summary>
    ''' Created lazily like prestecs and shared by the lend, edit, view and delete handlers.
    ''' </summary>
    Private llibres As clsLlibres

    ''' <summary>
    ''' Ocultem els controls que no hem de mostrar en el rol actiu així no podem accedir a determinades funcionalitats
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OcultarConsultarControls()

        ' Anonim and Registrat get the same layout, with only Consultar visible, while
        ' Documentalista gets every button; for any other role the buttons keep whatever
        ' visibility they already had.
        If My.Settings.Rol = eTipusUsuari.Anonim Then
            btnPrestar.Visibility = Visibility.Collapsed
            btnConsultar.Visibility = Visibility.Visible
            btnNou.Visibility = Visibility.Collapsed
            btnEditar.Visibility = Visibility.Collapsed
            btnEliminar.Visibility = Visibility.Collapsed
        ElseIf My.Settings.Rol = eTipusUsuari.Registrat Then
            btnPrestar.Visibility = Visibility.Collapsed
            btnConsultar.Visibility = Visibility.Visible
            btnNou.Visibility = Visibility.Collapsed
            btnEditar.Visibility = Visibility.Collapsed
            btnEliminar.Visibility = Visibility.Collapsed
        ElseIf My.Settings.Rol = eTipusUsuari.Documentalista Then
            btnPrestar.Visibility = Visibility.Visible
            btnConsultar.Visibility = Visibility.Visible
            btnNou.Visibility = Visibility.Visible
            btnEditar.Visibility = Visibility.Visible
            btnEliminar.Visibility = Visibility.Visible
        End If

    End Sub


    ''' <summary>
    ''' Cargamos en la rejilla los ejemplares recibidos
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CarregaDades(ByVal ls As List(Of LLIBRE))

        ' Runs on every load, so a role change takes effect the next time data is loaded.
        OcultarConsultarControls()

        Try
            dsLlibres = New DSTLlibresRejilla

            ' The table built here replaces the one created on the line above, so dsLlibres always
            ' ends up holding the transformer's result.
            dsLlibres = TransformadorDadesLlibres.ObtenirDadesLlibresRejilla(ls)

            rjLlibres.ItemsSource = dsLlibres.LLIBRES_REJILLA

            ' Every generated column is hidden and made read-only first, so only the columns
            ' turned visible below are shown and any column past index 10 stays hidden.
            For i As Integer = 0 To rjLlibres.Columns.Count - 1

                rjLlibres.Columns(i).Visibility = Visibility.Hidden
                rjLlibres.Columns(i).IsReadOnly = True

            Next

            ' Preselects the first row so the action buttons have a target without a click; with
            ' an empty table, index 0 is the placeholder row, which the selection checks in the
            ' handlers reject.
            rjLlibres.SelectedIndex = 0

            ' Column 0 carries the book ID that every handler reads through the selected row's
            ' index 0, so it must stay first even though it is hidden with width 0.
            rjLlibres.Columns(0).Visibility = Visibility.Hidden
            rjLlibres.Columns(0).Header = "ID   "
            rjLlibres.Columns(0).Width = 0

            ' The visible widths add up to 100+150+75+270+250+50+50+110+110 = 1165 units; columns
            ' 0 and 9 take none.
            rjLlibres.Columns(1).Visibility = Visibility.Visible
            rjLlibres.Columns(1).Header = My.Resources.erLanguage.usrDadesBuscarLlibreSignatura
            rjLlibres.Columns(1).Width = 100

            rjLlibres.Columns(2).Visibility = Visibility.Visible
            rjLlibres.Columns(2).Header = My.Resources.erLanguage.usrDadesBuscarLlibreTipus
            rjLlibres.Columns(2).Width = 150

            rjLlibres.Columns(3).Visibility = Visibility.Visible
            rjLlibres.Columns(3).Header = My.Resources.erLanguage.usrDadesBuscarLlibreDomini
            rjLlibres.Columns(3).Width = 75

            rjLlibres.Columns(4).Visibility = Visibility.Visible
            rjLlibres.Columns(4).Header = My.Resources.erLanguage.usrDadesBuscarLlibreTitol
            rjLlibres.Columns(4).Width = 270

            rjLlibres.Columns(5).Visibility = Visibility.Visible
            rjLlibres.Columns(5).Header = My.Resources.erLanguage.usrDadesBuscarLlibreNom
            rjLlibres.Columns(5).Width = 250

            rjLlibres.Columns(6).Visibility = Visibility.Visible
            rjLlibres.Columns(6).Header = My.Resources.erLanguage.usrDadesBuscarLlibreISBN
            rjLlibres.Columns(6).Width = 50

            rjLlibres.Columns(7).Visibility = Visibility.Visible
            rjLlibres.Columns(7).Header = My.Resources.erLanguage.usrDadesBuscarLlibreISSN
            rjLlibres.Columns(7).Width = 50

            rjLlibres.Columns(8).Visibility = Visibility.Visible
            rjLlibres.Columns(8).Header = My.Resources.erLanguage.usrDadesBuscarLlibreLLoc
            rjLlibres.Columns(8).Width = 110

            rjLlibres.Columns(9).Visibility = Visibility.Hidden
            rjLlibres.Columns(9).Header = My.Resources.erLanguage.usrDadesBuscarLlibreTema
            rjLlibres.Columns(9).Width = 0

            rjLlibres.Columns(10).Visibility = Visibility.Visible
            rjLlibres.Columns(10).Header = My.Resources.erLanguage.usrDadesBuscarLlibreDataEntrada
            rjLlibres.Columns(10).Width = 110


        Catch ex As Exception
            Throw
        End Try
    End Sub

#Region "EventosClick"
    Private Sub btnPrestar_Click(sender As Object, e As Windows.RoutedEventArgs)

        'check que existeix algun registre en la rejilla
        Dim registrePrestar As Integer = 0

        If rjLlibres.Items.Count > 0 Then
            ' The last grid item is the new-row placeholder the DataGrid adds by default, so only
            ' rows above it count as a selected record, and -1 means none. The Integer flag is used
            ' as a Boolean: 1 is True, 0 is False.
            If rjLlibres.SelectedIndex >= 0 AndAlso rjLlibres.SelectedIndex < (rjLlibres.Items.Count - 1) Then
                registrePrestar = 1
            End If
        End If


        If registrePrestar Then

            ' Index 0 of the row view is the hidden ID column, which is used as the key for both
            ' the loan lookup and the book lookup.
            Dim dtvFilaSeleccionada As DataRowView = CType(rjLlibres.SelectedItem, DataRowView)
            Dim llibre As LLIBRE
            Dim frm As frmPrestarLlibre
            Dim lsPrestecs As New List(Of PRESTEC)

            If prestecs Is Nothing Then
                prestecs = New clsPrestecs
            End If

            Me.Cursor = Cursors.Wait
            ' A returned list whose first item is not Nothing means the book is already on loan.
            ' The message then shows that loan's date, borrower document and loan ID, and the
            ' dialog is never opened.
            lsPrestecs = prestecs.DonaPrestecsPendentsPerIdLlibre(dtvFilaSeleccionada(0))
            Me.Cursor = Cursors.Arrow

            If lsPrestecs IsNot Nothing Then
                If lsPrestecs(0) IsNot Nothing Then
                    Dim prestecActiu As PRESTEC
                    prestecActiu = lsPrestecs.Item(0)
                    MessageBox.Show(String.Format(My.Resources.erLanguage.usrLlibrePedent, prestecActiu.DATA_PRESTEC.ToShortDateString, prestecActiu.NIF_PASS, prestecActiu.ID_PRESTEC), My.Resources.erLanguage.usrLlibresPrestar, MessageBoxButton.OK, MessageBoxImage.Asterisk)
                    Exit Sub
                End If
            End If

            If llibres Is Nothing Then
                llibres = New clsLlibres
            End If

            ' The full record is fetched again by ID rather than built from the grid row, so the
            ' loan form receives a complete LLIBRE.
            llibre = llibres.DonaLlibresPerIdLlibre(dtvFilaSeleccionada(0))
            Me.Cursor = Cursors.Arrow

            frm = New frmPrestarLlibre
            frm.EstablirPrestecLlibre(llibre)
            frm.ShowDialog()

            ' DialogResult is a nullable Boolean, so closing the form without setting it, or
            ' setting it to False, leaves the grid as it is.
            If frm.DialogResult = True Then
                MessageBox.Show(My.Resources.erLanguage.usrLlibrePrestecOk, My.Resources.erLanguage.usrLlibresPrestar, MessageBoxButton.OK, MessageBoxImage.Asterisk)
                RecarregarRejilla()
            End If
        Else
            ' Reached when nothing, or only the placeholder row, is selected.
            MessageBox.Show(My.Resources.erLanguage.usrLlibrePrestecAvis, My.Resources.erLanguage.usrLlibresPrestar, MessageBoxButton.OK, MessageBoxImage.Asterisk)
        End If
    End Sub

    Public Sub btnNou_Click(sender As Object, e As EventArgs)
        ' A new record needs no selected row, so this handler skips the selection and loan checks
        ' the other handlers make.
        Dim frm As New frmRegistreBiblioteca
        frm.EstatEdicio = frmRegistreBiblioteca.eEstatEdicio.Nou
        ' The form receives this control's list by reference, not a copy.
        frm.lsLlibres = lsLlibres
        frm.MostrarRegistroVacio()
        frm.ShowDialog()
        If frm.DialogResult = True Then
            RecarregarRejilla()
        End If
    End Sub

    Public Sub btnEditar_Click(sender As Object, e As EventArgs)
        'check que existeixi algun registre en la rejilla
        Dim registreEdicio As Integer = 0

        If rjLlibres.Items.Count > 0 Then
            ' Same selection test as in btnPrestar_Click: with 5 data rows Items.Count is 6, so
            ' only indices 0 to 4 pass.
            If rjLlibres.SelectedIndex >= 0 AndAlso rjLlibres.SelectedIndex < (rjLlibres.Items.Count - 1) Then
                registreEdicio = 1
            End If
        End If

        If registreEdicio Then

            Dim frm As New frmRegistreBiblioteca
            Dim dtvFilaSeleccionada As DataRowView = CType(rjLlibres.SelectedItem, DataRowView)
            Dim llibre As LLIBRE = Nothing

            frm.EstatEdicio = frmRegistreBiblioteca.eEstatEdicio.Edicio

            Try
                'obtenir els prestecs d'un llibre
                Dim lsPrestecs As New List(Of PRESTEC)

                If prestecs Is Nothing Then
                    prestecs = New clsPrestecs
                End If

                ' A book with a pending loan cannot be edited; the check runs before the book
                ' record is fetched, so a blocked edit makes no second query.
                lsPrestecs = prestecs.DonaPrestecsPendentsPerIdLlibre(dtvFilaSeleccionada(0))

                If lsPrestecs IsNot Nothing Then
                    If lsPrestecs(0) IsNot Nothing Then
                        MessageBox.Show(My.Resources.erLanguage.usrLlibrePedentEditar, My.Resources.erLanguage.usrLlibresPrestar, MessageBoxButton.OK, MessageBoxImage.Asterisk)
                        Exit Sub
                    End If
                End If

                If llibres Is Nothing Then
                    llibres = New clsLlibres
                End If

                Me.Cursor = Cursors.Wait
                llibre = llibres.DonaLlibresPerIdLlibre(dtvFilaSeleccionada(0))
                Me.Cursor = Cursors.Arrow

                frm.MostrarRegistroRejilla(llibre)
                frm.ShowDialog()

                If frm.DialogResult = True Then
                    RecarregarRejilla()
                End If

                Me.Cursor = Cursors.Arrow
            Catch ex As Exception
                frm.Close()
                escriureLog(ex.ToString)
                MessageBox.Show(My.Resources.erLanguage.ErrorBBDD, My.Resources.erLanguage.usrLlibresConsulta, MessageBoxButton.OK, MessageBoxImage.Warning)
            Finally
                ' Restores the cursor on every path, including the early exit for a pending loan.
                Me.Cursor = Cursors.Arrow
            End Try
        End If
    End Sub

    Public Sub btnConsultar_Click(sender As Object, e As EventArgs)
        'check que existeixi algun registre en la rejilla
        Dim registreEdicio As Integer = 0

        If rjLlibres.Items.Count > 0 Then
            If rjLlibres.SelectedIndex >= 0 AndAlso rjLlibres.SelectedIndex < (rjLlibres.Items.Count - 1) Then
                registreEdicio = 1
            End If
        End If

        If registreEdicio Then

            Dim frm As New frmRegistreBiblioteca
            Dim dtvFilaSeleccionada As DataRowView = CType(rjLlibres.SelectedItem, DataRowView)
            Dim llibre As LLIBRE = Nothing

            ' Unlike editing, no pending-loan check is made before opening the form in Consulta
            ' state.
            frm.EstatEdicio = frmRegistreBiblioteca.eEstatEdicio.Consulta

            Try
                If llibres Is Nothing Then
                    llibres = New clsLlibres
                End If

                Me.Cursor = Cursors.Wait
                llibre = llibres.DonaLlibresPerIdLlibre(dtvFilaSeleccionada(0))
                Me.Cursor = Cursors.Arrow

            Catch ex As Exception
                ' As in editing, a failed lookup opens no form.
                frm.Close()
                escriureLog(ex.ToString)
                MessageBox.Show(My.Resources.erLanguage.ErrorBBDD, My.Resources.erLanguage.usrLlibresConsulta, MessageBoxButton.OK, MessageBoxImage.Warning)
                Exit Sub
            Finally
                Me.Cursor = Cursors.Arrow
            End Try

            frm.MostrarRegistroRejilla(llibre)
            frm.ShowDialog()
            ' Refreshes on True just as editing does, even though the form was opened for viewing.
            If frm.DialogResult = True Then
                RecarregarRejilla()
            End If

        End If
    End Sub

    Public Sub btnEliminar_Click(sender As Object, e As EventArgs)
        Dim registreEliminacio As Integer = 0

        If rjLlibres.Items.Count > 0 Then
            If rjLlibres.SelectedIndex >= 0 AndAlso rjLlibres.SelectedIndex < (rjLlibres.Items.Count - 1) Then
                registreEliminacio = 1
            End If
        End If
        If registreEliminacio Then

            Dim dtvFilaSeleccionada As DataRowView = CType(rjLlibres.SelectedItem, DataRowView)

            ' The loan check comes before the confirmation prompt, so the user is never asked to
            ' confirm deleting a book that is on loan.
            Me.Cursor = Cursors.Wait

            If prestecs Is Nothing Then
                prestecs = New clsPrestecs
            End If

            Dim lsPrestecs As New List(Of PRESTEC)

            Try
                Me.Cursor = Cursors.Wait
                lsPrestecs = prestecs.DonaPrestecsPendentsPerIdLlibre(dtvFilaSeleccionada(0))
            Catch ex As Exception
                ' A failed loan lookup is passed on to the caller without being logged here, and
                ' nothing is deleted.
                Throw
            Finally
                Me.Cursor = Cursors.Arrow
            End Try

            If lsPrestecs IsNot Nothing Then
                If lsPrestecs(0) IsNot Nothing Then
                    MessageBox.Show(My.Resources.erLanguage.usrLlibrePrestecAvisEliminar, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.OK, MessageBoxImage.Asterisk)
                    Exit Sub
                End If
            End If

            ' Deleting happens only on an explicit Yes; No leaves both the data and the grid
            ' untouched.
            Dim opcio As MessageBoxResult = MessageBox.Show(My.Resources.erLanguage.usrLlibrePrestecConfirma, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.YesNo, MessageBoxImage.Question)

            If opcio = MessageBoxResult.Yes Then

                Try
                    Me.Cursor = Cursors.Wait
                    If llibres Is Nothing Then
                        llibres = New clsLlibres
                    End If

                    llibres.EsborraPerIdLlibre(dtvFilaSeleccionada(0))
                    Me.Cursor = Cursors.Arrow
                Catch ex As Exception
                    ' A failed delete is logged and then rethrown, so RecarregarRejilla below is
                    ' skipped and the grid keeps its rows.
                    escriureLog(ex.ToString)
                    Throw
                Finally
                    Me.Cursor = Cursors.Arrow
                End Try
                RecarregarRejilla()
            End If
        Else
            ' Reached when nothing, or only the placeholder row, is selected.
            MessageBox.Show(My.Resources.erLanguage.usrLlibrePrestecErrorElimina, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.OK, MessageBoxImage.Asterisk)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' De la lista lsLlibres obtiene los pares clave-valor del registro indicado.
    ''' </summary>
    ''' <param name="ID_LLIBRE">El identificador del registro del que recuperamos datos.</param>
    ''' <remarks></remarks>
    Private Function ObtenirDadesRejillaLlibre(ByVal ID_LLIBRE As Long) As List(Of LLIBRE_CLAU_VALOR)

        Dim ls As New List(Of LLIBRE_CLAU_VALOR)

        ' Only the key-value list of the first element of lsLlibres is scanned, keeping the
        ' entries whose ID_LLIBRE matches; if none match, the list returned is empty.
        For Each llibre_clau_valor As LLIBRE_CLAU_VALOR In lsLlibres(0).LLIBRE_CLAU_VALOR

            If llibre_clau_valor.ID_LLIBRE = ID_LLIBRE Then
                ls.Add(llibre_clau_valor)
            End If

        Next

        Return ls

    End Function

    Private Sub RecarregarRejilla()
        Try
            Me.Cursor = Cursors.Wait
            ' The table is cleared in place and bound again, so the grid shows no rows until a
            ' RefrescaLlibres handler supplies new data; if CarregaDades never ran, only the event
            ' is raised.
            If dsLlibres IsNot Nothing Then
                dsLlibres.LLIBRES_REJILLA.Clear()
                rjLlibres.ItemsSource = dsLlibres.LLIBRES_REJILLA
            End If
            Me.Cursor = Cursors.Arrow

            RaiseEvent RefrescaLlibres()

        Catch ex As Exception
            Throw
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Captions are read from the language resources when the control loads, so a language chosen
    ''' later only shows after the control is loaded again.
    ''' </summary>
    Private Sub usrLlibres_Loaded(sender As Object, e As Windows.RoutedEventArgs) Handles Me.Loaded
        lblPrestar.Content = My.Resources.erLanguage.usrLlibresPrestar
        lblConsultar.Content = My.Resources.erLanguage.usrLlibresConsulta
        lblEditar.Content = My.Resources.erLanguage.usrLlibresEditar
        lblEliminar.Content = My.Resources.erLanguage.usrLlibresEliminar
        lblNou.Content = My.Resources.erLanguage.usrLlibresNou
    End Sub


End Class
