' Shows a list of people in a grid and lets the user pick one to return to the caller.
' CarregaDades copies the PERSONA objects into rows of a typed dataset table, keeps the original
' list, and binds the table to the grid with five read-only columns visible. Accept maps the
' selected grid row back to the PERSONA at the same position in the kept list and closes with
' DialogResult True, while Cancel clears the choice and closes with False. PersonaSeleccionada
' then returns the chosen person, or Nothing after Cancel.
Imports System.Windows
Imports SYSADEX.InterficieNegoci
Imports SYSADEX.Model
Imports SYSADEX.Datasets


Public Class frmLlistaPersones


#Region "Membres"

    ''' <summary>
    ''' Person picked on Accept; read through PersonaSeleccionada and reset to Nothing on Cancel.
    ''' </summary>
    Dim filaSeleccionada As PERSONA

    ''' <summary>
    ''' Table that backs the grid; its rows must stay in the same order as listaPersones so that row
    ''' positions match list indexes.
    ''' </summary>
    Dim ds As New DSTPersona
    ''' <summary>
    ''' Original objects handed to CarregaDades, used on Accept to return the PERSONA itself rather
    ''' than its row copy.
    ''' </summary>
    Dim listaPersones As List(Of PERSONA)

#End Region
#Region "Propietats"

    Public ReadOnly Property PersonaSeleccionada As PERSONA
        Get
            Return filaSeleccionada
        End Get
    End Property


#End Region
#Region "Metodes Publics"

    ''' <summary>
    ''' Fills the table from the given list and lays out the grid. Rows are only appended, so each
    ''' PERSONA's row index equals its list index as long as the table starts empty.
    ''' </summary>
    Public Sub CarregaDades(ls As List(Of PERSONA))

        Try
            Dim filaPersona As DSTPersona.PERSONARow
            listaPersones = ls
            For Each p As PERSONA In ls
                filaPersona = ds.PERSONA.NewPERSONARow
                ' Only non-empty strings and values that are present are copied; other columns
                ' keep the new row's default, so an empty NIF_PASS and a missing one end up the
                ' same in the grid.
                If Not String.IsNullOrEmpty(p.NIF_PASS) Then filaPersona.NIF_PASS = p.NIF_PASS
                If Not String.IsNullOrEmpty(p.MOT_PASS) Then filaPersona.MOT_PASS = p.MOT_PASS
                If Not String.IsNullOrEmpty(p.ROL) Then filaPersona.ROL = p.ROL
                If Not String.IsNullOrEmpty(p.NOM) Then filaPersona.NOM = p.NOM
                If Not String.IsNullOrEmpty(p.COGNOMS) Then filaPersona.COGNOMS = p.COGNOMS
                If p.TELEFON.HasValue Then filaPersona.TELEFON = p.TELEFON
                If Not String.IsNullOrEmpty(p.EMAIL) Then filaPersona.EMAIL = p.EMAIL
                If Not String.IsNullOrEmpty(p.ADRECA) Then filaPersona.ADRECA = p.ADRECA
                If p.CP.HasValue Then filaPersona.CP = p.CP
                ' ROWVERSION is copied unconditionally, unlike the other fields.
                filaPersona.ROWVERSION = p.RowVersion
                ds.PERSONA.AddPERSONARow(filaPersona)
            Next
            ' Marks the new rows as unchanged, so the table holds no pending inserts.
            ds.PERSONA.AcceptChanges()
            rjPersonesSel.ItemsSource = ds.PERSONA
            ' Every generated column is first hidden and made read-only, and the wanted ones are
            ' shown again below.
            For I = 0 To rjPersonesSel.Columns.Count - 1
                rjPersonesSel.Columns(I).Visibility = Windows.Visibility.Hidden
                rjPersonesSel.Columns(I).IsReadOnly = True
            Next
            rjPersonesSel.SelectedIndex = 0
            ' The shown columns get localized headers for NIF, name, surnames, phone and email,
            ' with fixed widths; columns 1 and 2 stay hidden.
            If rjPersonesSel.Columns.Count > 0 Then
                rjPersonesSel.Columns(0).Visibility = Windows.Visibility.Visible
                rjPersonesSel.Columns(0).Header = My.Resources.erLanguage.frmLlistaPersonesNif
                rjPersonesSel.Columns(0).Width = 150
                rjPersonesSel.Columns(3).Visibility = Windows.Visibility.Visible
                rjPersonesSel.Columns(3).Header = My.Resources.erLanguage.frmLlistaPersonesNom
                rjPersonesSel.Columns(3).Width = 200
                rjPersonesSel.Columns(4).Visibility = Windows.Visibility.Visible
                rjPersonesSel.Columns(4).Header = My.Resources.erLanguage.frmLlistaPersonesCognom
                rjPersonesSel.Columns(4).Width = 250
                rjPersonesSel.Columns(5).Visibility = Windows.Visibility.Visible
                rjPersonesSel.Columns(5).Header = My.Resources.erLanguage.frmLlistaPersonesTelf
                rjPersonesSel.Columns(5).Width = 150
                rjPersonesSel.Columns(6).Visibility = Windows.Visibility.Visible
                rjPersonesSel.Columns(6).Header = My.Resources.erLanguage.frmLlistaPersonesEmail
                rjPersonesSel.Columns(6).Width = 250
            End If

        Catch ex As Exception
            ' Errors reach the caller unchanged.
            Throw
        End Try
    End Sub

#End Region
#Region "Handles"

    ''' <summary>
    ''' Returns the selection to the caller; any failure, including having no selected row, is
    ''' logged and answered with the selection prompt instead of closing.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        Try
            ' Rows were added to the table in list order, so the selected row's place in the table
            ' picks the matching PERSONA, however the grid is sorted. With no selection the lookup
            ' throws, and the catch shows the selection prompt.
            Dim I As Integer = ds.PERSONA.Rows.IndexOf(CType(rjPersonesSel.SelectedItem, System.Data.DataRowView).Row)
            filaSeleccionada = listaPersones(I)

            ' Nothing here only when the list itself holds a Nothing entry at that position.
            If Not filaSeleccionada Is Nothing Then
                Me.DialogResult = True
                Me.Close()
            Else
                MessageBox.Show(My.Resources.erLanguage.frmLlistaPersonesSeleccio, My.Resources.erLanguage.frmLlistaPersones, MessageBoxButton.OK, MessageBoxImage.Information)
                Exit Sub
            End If

        Catch ex As Exception
            escriureLog(ex.ToString)
            MessageBox.Show(My.Resources.erLanguage.frmLlistaPersonesSeleccio, My.Resources.erLanguage.frmLlistaPersones, MessageBoxButton.OK, MessageBoxImage.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the selection so PersonaSeleccionada reads Nothing after a cancel.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        filaSeleccionada = Nothing
        Me.DialogResult = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the button labels and repeats the binding and column layout from CarregaDades; both
    ''' copies must be changed together to keep the grid consistent.
    ''' </summary>
    Private Sub frmLlistaPersones_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded

        Me.lblAcceptar.Content = My.Resources.erLanguage.lblAceptar
        Me.lblCancelar.Content = My.Resources.erLanguage.lblCancelar


        rjPersonesSel.ItemsSource = ds.PERSONA
        For I = 0 To rjPersonesSel.Columns.Count - 1
            rjPersonesSel.Columns(I).Visibility = Windows.Visibility.Hidden
            rjPersonesSel.Columns(I).IsReadOnly = True
        Next
        ' Selects the first row, so that when the table has rows, Accept works without a click.
        rjPersonesSel.SelectedIndex = 0
        If rjPersonesSel.Columns.Count > 0 Then
            rjPersonesSel.Columns(0).Visibility = Windows.Visibility.Visible
            rjPersonesSel.Columns(0).Header = My.Resources.erLanguage.frmLlistaPersonesNif
            rjPersonesSel.Columns(0).Width = 150
            rjPersonesSel.Columns(3).Visibility = Windows.Visibility.Visible
            rjPersonesSel.Columns(3).Header = My.Resources.erLanguage.frmLlistaPersonesNom
            rjPersonesSel.Columns(3).Width = 200
            rjPersonesSel.Columns(4).Visibility = Windows.Visibility.Visible
            rjPersonesSel.Columns(4).Header = My.Resources.erLanguage.frmLlistaPersonesCognom
            rjPersonesSel.Columns(4).Width = 250
            rjPersonesSel.Columns(5).Visibility = Windows.Visibility.Visible
            rjPersonesSel.Columns(5).Header = My.Resources.erLanguage.frmLlistaPersonesTelf
            rjPersonesSel.Columns(5).Width = 150
            rjPersonesSel.Columns(6).Visibility = Windows.Visibility.Visible
            rjPersonesSel.Columns(6).Header = My.Resources.erLanguage.frmLlistaPersonesEmail
            rjPersonesSel.Columns(6).Width = 250
        End If
    End Sub

#End Region
End Class
