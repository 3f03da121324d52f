Imports SYSADEX.Model
Imports System.Windows.Markup
Imports SYSADEX.Datasets
Imports SYSADEX.InterficieNegoci

''' <summary>
''' Interaction logic for usrPrestecs.xaml
''' </summary>
Partial Public Class usrPrestecs
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' This is kept so the finalization form gets the same list that filled the grid.
    ''' </summary>
    Dim lsPrestecs As List(Of SYSADEX.Model.PRESTEC)

    ' declarem el event que demanarà a la finestra la recàrrega de llibres
    Public Event RefrescaLlibres()
    ''' <summary>
    ''' This is Nothing until CarregaDades runs. The handlers only reach it after the row-count
    ''' check, which fails on an empty grid.
    ''' </summary>
    Private dsPrestecs As DSTPrestecsRejilla

#Region "Constructor"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Role 0 shows the action buttons, and roles 1 and 2 hide them. Any other value leaves
    ''' their visibility as it was, which starts as Visible in the XAML.
    ''' </summary>
    Private Sub OcultarConsultarControls()
        ' si no és bibliotecari, ocultem els controls
        If My.Settings.Rol = eTipusUsuari.Anonim Then
            btnFinalitzar.Visibility = Windows.Visibility.Collapsed
            btnDesfinalitzar.Visibility = Windows.Visibility.Collapsed
            btnEliminar.Visibility = Windows.Visibility.Collapsed
        ElseIf My.Settings.Rol = eTipusUsuari.Registrat Then
            btnFinalitzar.Visibility = Windows.Visibility.Collapsed
            btnDesfinalitzar.Visibility = Windows.Visibility.Collapsed
            btnEliminar.Visibility = Windows.Visibility.Collapsed
        ElseIf My.Settings.Rol = eTipusUsuari.Documentalista Then
            btnFinalitzar.Visibility = Windows.Visibility.Visible
            btnDesfinalitzar.Visibility = Windows.Visibility.Visible
            btnEliminar.Visibility = Windows.Visibility.Visible
        End If
    End Sub

#End Region

#Region "Carregar Dades"
    ' sub que estableix a la rejilla el llistat de préstecs que se li passen
    Public Sub CarregaDades(ByVal ls As List(Of SYSADEX.Model.PRESTEC))

        ' This runs on every load, before the Try, because the click handlers use button
        ' visibility as their permission check.
        OcultarConsultarControls()

        Try
            lsPrestecs = ls

            dsPrestecs = New Datasets.DSTPrestecsRejilla

            dsPrestecs = Datasets.TransformadorDadesPrestecs.ObtenirDadesPrestecsRejilla(ls)

            rjPrestecs.ItemsSource = dsPrestecs.PRESTECS_REJILLA

            ' Every generated column starts hidden and read-only. Only the columns set below
            ' are shown again, so a column added to the table stays hidden.
            For icols As Integer = 0 To rjPrestecs.Columns.Count - 1
                rjPrestecs.Columns(icols).Visibility = Windows.Visibility.Hidden
                rjPrestecs.Columns(icols).IsReadOnly = True
            Next

            ' On an empty list this selects the add-row placeholder, which the handlers
            ' reject.
            rjPrestecs.SelectedIndex = 0

            ' Headers are set by position, so they depend on the column order of
            ' PRESTECS_REJILLA. A table with fewer than 16 columns makes these lines throw.
            rjPrestecs.Columns(0).Visibility = Windows.Visibility.Hidden
            rjPrestecs.Columns(0).Header = "ID_Prestec   "
            rjPrestecs.Columns(0).Width = 0

            rjPrestecs.Columns(1).Visibility = Windows.Visibility.Hidden
            rjPrestecs.Columns(1).Header = "ID_Llibre   "
            rjPrestecs.Columns(1).Width = 0

            rjPrestecs.Columns(2).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(2).Header = My.Resources.erLanguage.usrPrestecEstat
            rjPrestecs.Columns(2).Width = 80

            rjPrestecs.Columns(3).Visibility = Windows.Visibility.Visible
            ' Any colon in the shared label text is removed so the text reads as a column
            ' header.
            rjPrestecs.Columns(3).Header = My.Resources.erLanguage.frmFinPrDataP.Replace(":", "")
            rjPrestecs.Columns(3).Width = 120

            rjPrestecs.Columns(4).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(4).Header = My.Resources.erLanguage.frmFinPrDataFi.Replace(":", "")
            rjPrestecs.Columns(4).Width = 120

            rjPrestecs.Columns(5).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(5).Header = My.Resources.erLanguage.frmFinPComentaris.Replace(":", "")
            rjPrestecs.Columns(5).Width = 100

            rjPrestecs.Columns(6).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(6).Header = My.Resources.erLanguage.frmLlistaPersonesNif
            rjPrestecs.Columns(6).Width = 75

            rjPrestecs.Columns(7).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(7).Header = My.Resources.erLanguage.frmLlistaPersonesNom
            rjPrestecs.Columns(7).Width = 80

            rjPrestecs.Columns(8).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(8).Header = My.Resources.erLanguage.frmLlistaPersonesCognom
            rjPrestecs.Columns(8).Width = 80

            rjPrestecs.Columns(9).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(9).Header = My.Resources.erLanguage.frmLlistaPersonesTelf
            rjPrestecs.Columns(9).Width = 70

            rjPrestecs.Columns(10).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(10).Header = My.Resources.erLanguage.frmLlistaPersonesEmail
            rjPrestecs.Columns(10).Width = 70

            ' The signature column gets a header but stays hidden.
            rjPrestecs.Columns(11).Visibility = Windows.Visibility.Hidden
            rjPrestecs.Columns(11).Header = My.Resources.erLanguage.usrDadesBuscarLlibreSignatura
            rjPrestecs.Columns(11).Width = 50

            rjPrestecs.Columns(12).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(12).Header = My.Resources.erLanguage.usrDadesBuscarLlibreTipus
            rjPrestecs.Columns(12).Width = 80

            rjPrestecs.Columns(13).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(13).Header = My.Resources.erLanguage.usrDadesBuscarLlibreTitol
            rjPrestecs.Columns(13).Width = 150

            rjPrestecs.Columns(14).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(14).Header = My.Resources.erLanguage.usrDadesBuscarLlibreNom
            rjPrestecs.Columns(14).Width = 150

            rjPrestecs.Columns(15).Visibility = Windows.Visibility.Visible
            rjPrestecs.Columns(15).Header = My.Resources.erLanguage.usrDadesBuscarLlibreISBN
            rjPrestecs.Columns(15).Width = 50

        Catch ex As Exception
            ' A bare Throw keeps the original stack trace.
            Throw
        End Try

    End Sub

#End Region

#Region "Botons"

    ' funcions per als botons dels prestecs ------------------------------------------------------------------------------------------------
    Public Sub btnFinalitzar_Click(sender As Object, e As EventArgs)

        ' comprovem que el botó pertany
        If Not (btnFinalitzar.Visibility = Windows.Visibility.Visible) Then Return

        ' si no hi ha files, avisem i sortim
        If Not (rjPrestecs.Items.Count > 0 AndAlso rjPrestecs.SelectedIndex >= 0 AndAlso rjPrestecs.SelectedIndex < rjPrestecs.Items.Count - 1) Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarErr2, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
            Return
        End If

        ' instanciem el form modal que ens servirà per indicar el venciment de data
        Dim frmFinPres As New frmFinalitzacioPrestec

        ' baixem el registre que ens toca
        Dim drv As System.Data.DataRowView = rjPrestecs.SelectedItem

        ' pel caché del DataGrid
        Dim drw As DSTPrestecsRejilla.PRESTECS_REJILLARow = drv.Row

        ' si ja està finalitzat, sortim
        If Not drw.IsDATA_TORNADANull() Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarErr1, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
            Exit Sub
        End If

        ' definim les dades del form
        frmFinPres.EstablirFinalitzacioPrestec(lsPrestecs, drw)

        ' el mostrem
        frmFinPres.ShowDialog()

        ' obtenim la resposta
        If frmFinPres.DialogResult = True Then
            ' The grid is reloaded only when the dialog confirms. Cancelling leaves the grid
            ' as it was.
            RecarregarRejilla()
        End If
    End Sub

    Public Sub btnDesfinalitzar_Click(sender As Object, e As EventArgs)

        ' This stays Nothing. Assigning it to DATA_TORNADA below clears the return date, which
        ' reopens the loan.
        Dim dataTornada As DateTime? = Nothing

        ' All three buttons always get the same visibility in OcultarConsultarControls, so
        ' checking the finalize button is enough here.
        If Not (btnFinalitzar.Visibility = Windows.Visibility.Visible) Then Return

        ' The last item is excluded because the grid keeps an add-row placeholder at the end,
        ' and that placeholder has no data row behind it.
        If Not (rjPrestecs.Items.Count > 0 AndAlso rjPrestecs.SelectedIndex >= 0 AndAlso rjPrestecs.SelectedIndex < rjPrestecs.Items.Count - 1) Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarErr6, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
            Return
        End If

        ' instanciem el form modal que ens servirà per indicar el venciment de data
        Dim frmFinPres As New frmFinalitzacioPrestec

        ' baixem el registre que ens toca
        Dim drv As System.Data.DataRowView = rjPrestecs.SelectedItem

        ' pel caché del DataGrid
        Dim drw As DSTPrestecsRejilla.PRESTECS_REJILLARow = drv.Row

        ' Only a returned loan, one with DATA_TORNADA set, can be reopened.
        If drw.IsDATA_TORNADANull Then

            MessageBox.Show(My.Resources.erLanguage.usrPrestarErr3, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
            Exit Sub

        End If

        ' preguntem si volem seguir amb l'operació
        Dim resp As MessageBoxResult = MessageBox.Show(My.Resources.erLanguage.usrPrestarErr4, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.YesNo, MessageBoxImage.Question)

        ' The grid row is changed before the update is persisted. The grid is cleared
        ' afterwards in any case.
        If resp = Windows.MessageBoxResult.Yes Then

            ' posem a NULL el valor de DATA_Tornada
            drw.SetDATA_TORNADANull()

            ' per actualitzar el prestec, hem de passar el total d'objectes a actualitzar. Només passarem 1
            Dim negociPrestecs As New clsPrestecs

            Dim prestec As New List(Of SYSADEX.Model.PRESTEC)

            Try

                Me.Cursor = Cursors.Wait

                ' The loan is fetched again by ID, and the update is applied to that model
                ' object, not to the grid row.
                prestec = negociPrestecs.DonaPrestecsPerIdPrestec(drw.ID_PRESTEC)

            Catch ex As Exception
                Throw

            Finally

                Me.Cursor = Cursors.Arrow

            End Try

            ' si no hem trobat cap prèstec amb aquest id..
            If prestec Is Nothing OrElse prestec.Count = 0 Then

                MessageBox.Show(My.Resources.erLanguage.usrPrestarErr5, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)

                ' Nothing was saved: the reload drops the reopened look of the row.
                RecarregarRejilla()
                Exit Sub

            End If

            ' establim el nou estat:
            prestec(0).DATA_TORNADA = dataTornada

            Try

                Me.Cursor = Cursors.Wait

                ' actualitzem
                negociPrestecs.ActualitzaPrestec(prestec)

            Catch ex As Exception
                Throw

            Finally

                Me.Cursor = Cursors.Arrow

            End Try

            ' recarreguem la rejilla
            RecarregarRejilla()
        End If
    End Sub

    ''' <summary>
    ''' The delete is logical: the loan is saved with its state set to Esborrat, not removed
    ''' from the store.
    ''' </summary>
    Public Sub btnEliminar_Click(sender As Object, e As EventArgs)

        If Not (btnEliminar.Visibility = Windows.Visibility.Visible) Then Return

        ' The add-row placeholder is excluded here, the same way as in the other handlers.
        If Not (rjPrestecs.Items.Count > 0 AndAlso rjPrestecs.SelectedIndex >= 0 AndAlso rjPrestecs.SelectedIndex < rjPrestecs.Items.Count - 1) Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarErr9, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.OK, MessageBoxImage.Information)
            Return
        End If

        Dim resp As MessageBoxResult = MessageBox.Show(My.Resources.erLanguage.usrPrestarErr7, My.Resources.erLanguage.usrLlibresEliminar, MessageBoxButton.YesNo, MessageBoxImage.Question)

        If resp = Windows.MessageBoxResult.Yes Then

            ' instanciem el form modal que ens servirà per indicar el venciment de data
            Dim frmFinPres As New frmFinalitzacioPrestec

            ' baixem el registre que ens toca
            Dim drv As System.Data.DataRowView = rjPrestecs.SelectedItem

            ' pel caché del DataGrid
            Dim drw As DSTPrestecsRejilla.PRESTECS_REJILLARow = drv.Row

            Try

                ' l'eliminació serà lògica, cal posar l'estat = Esborrat
                Dim negociPrestecs As New clsPrestecs

                Me.Cursor = Cursors.Wait

                Dim prestecsEliminar As New List(Of SYSADEX.Model.PRESTEC)

                prestecsEliminar = negociPrestecs.DonaPrestecsPerIdPrestec(drw.ID_PRESTEC)

                ' si no hem trobat cap prèstec amb aquest id..
                If prestecsEliminar Is Nothing OrElse prestecsEliminar.Count = 0 Then

                    MessageBox.Show(My.Resources.erLanguage.usrPrestarErr8, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)

                    Exit Sub

                End If

                ' ActualitzaPrestec receives a one-item list, and the state on that item
                ' decides what gets persisted.
                prestecsEliminar(0).Estat = Model.ObjecteAmbEstat.EnumEstat.Esborrat

                Try

                    Me.Cursor = Cursors.Wait

                    ' finalment, esborrem
                    negociPrestecs.ActualitzaPrestec(prestecsEliminar)

                Catch ex As Exception
                    Throw

                Finally

                    Me.Cursor = Cursors.Arrow

                End Try

            Catch ex As Exception
                Throw

            Finally
                ' Also when no loan is found or the lookup fails.
                Me.Cursor = Cursors.Arrow

            End Try

            ' esborrem la fila del dataset (per a que es reflecteixi la rejilla)
            drw.Delete()
            ' AcceptChanges turns the row marked as Deleted into an actual removal, so the
            ' grid stops showing it.
            dsPrestecs.AcceptChanges()

            ' recarreguem la rejilla
            RecarregarRejilla()

        End If

    End Sub

#End Region

#Region "Accions després de fer alguna cosa"

    ' sub que permet refrescar les dades amb els nous canvis 
    Private Sub RecarregarRejilla()

        ' buidem la taula de la rejilla i la tornem a assignar; la finestra recarregarà les dades
        dsPrestecs.PRESTECS_REJILLA.Clear()

        ' The table is empty at this point. Nothing here refills it; that depends on a handler
        ' of RefrescaLlibres calling CarregaDades again.
        rjPrestecs.ItemsSource = dsPrestecs.PRESTECS_REJILLA

        RaiseEvent RefrescaLlibres()

    End Sub

#End Region

    ''' <summary>
    ''' The button labels come from the resources when the control loads, so they follow the
    ''' culture in effect at that moment.
    ''' </summary>
    Private Sub usrPrestecs_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded

        ' mostrem l'etiqueta de pendent
        lblPendent.Content = My.Resources.erLanguage.usrPrestecP

        ' mostrem l'etiqueta de finalitzat
        lblFin.Content = My.Resources.erLanguage.usrPrestecF

        ' mostrem l'etiqueta d'eliminar
        lblEliminar.Content = My.Resources.erLanguage.usrLlibresEliminar

    End Sub

End Class
