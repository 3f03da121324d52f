Imports System.Windows
Imports System.Windows.Input
Imports SYSADEX.Datasets
Imports SYSADEX.Datasets.DSTPrestecsRejilla
Imports SYSADEX.InterficieNegoci
Imports SYSADEX.Model

Public Class frmFinalitzacioPrestec
    Dim lsPrestecs As New List(Of PRESTEC)
    Dim filaAEditar As PRESTECS_REJILLARow
    Dim prestecs As New clsPrestecs
    ''' <summary>
    ''' Establim les dades per a finalitzar una préstec. Requerim de la fila original del dataset
    ''' </summary>
    ''' <param name="ls">Llista de prestecs a finalitzar</param>
    ''' <param name="fila">Fila d'on treiem les dades del prestec a finalitzar</param>
    Public Sub EstablirFinalitzacioPrestec(ByVal ls As List(Of PRESTEC), ByVal fila As PRESTECS_REJILLARow)
        ' Must be called before the dialog is shown, because saving reads filaAEditar without a
        ' null check.
        lsPrestecs = ls
        filaAEditar = fila
        dpDataPrestec.SelectedDate = filaAEditar.DATA_PRESTEC
        dpDataRetorn.SelectedDate = Date.Now
        'Si el préstec tenia comentaris, els establim. 
        If Not filaAEditar.IsCOMENTARISNull Then txtComentaris.Text = filaAEditar.COMENTARIS Else txtComentaris.Text = String.Empty
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As RoutedEventArgs) Handles btnAceptar.Click
        'Guardem els canvis del prèstec
        Dim operacioOK As Boolean = GuardarCanvisPrestec()
        'Si la operació s'ha efectuat amb èxit, tornem a la pàgina anterior
        If operacioOK Then
            ' WPF only allows setting DialogResult when the window was opened with ShowDialog.
            Me.DialogResult = True
            Me.Close()
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As RoutedEventArgs) Handles btnCancelar.Click
        Me.DialogResult = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns False when validation fails or the loan is no longer found, which keeps the dialog
    ''' open. Errors from the business layer reach the caller after the cursor is reset.
    ''' </summary>
    Private Function GuardarCanvisPrestec() As Boolean
        'Validem si existeix data de tornada. Ans de continuar verifiquem que la data de tornada sigui major o igual que la de prestec
        If dpDataRetorn.SelectedDate Is Nothing Then
            MessageBox.Show(My.Resources.erLanguage.frmFinPData, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        ElseIf dpDataRetorn.SelectedDate < dpDataPrestec.SelectedDate Then
            MessageBox.Show(My.Resources.erLanguage.frmFinPDataEr, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        Else
            'Si tenim data de tornada, omplim la fila
            filaAEditar.DATA_TORNADA = dpDataRetorn.SelectedDate
            ' The text is trimmed only after the emptiness check, so input of just spaces stores
            ' an empty comment, while an empty box keeps the row's earlier comment.
            If Not String.IsNullOrEmpty(txtComentaris.Text) Then filaAEditar.COMENTARIS = txtComentaris.Text.Trim
            'Guardem els canvis a la base de dades
            Try
                Me.Cursor = Cursors.Wait
                Dim lsFiltrat As List(Of PRESTEC) = prestecs.DonaPrestecsPerIdPrestec(filaAEditar.ID_PRESTEC)
                ' When no loan matches the id, nothing is saved: the row gets no return date and
                ' the dialog is not accepted.
                If lsFiltrat Is Nothing OrElse lsFiltrat.Count = 0 Then
                    filaAEditar.SetDATA_TORNADANull()
                    MessageBox.Show(My.Resources.erLanguage.usrPrestarErr5, My.Resources.erLanguage.frmFinPrestec, MessageBoxButton.OK, MessageBoxImage.Information)
                    Return False
                End If
                lsFiltrat(0).DATA_TORNADA = dpDataRetorn.SelectedDate
                If Not (String.IsNullOrEmpty(txtComentaris.Text)) Then lsFiltrat(0).COMENTARIS = filaAEditar.COMENTARIS
                'Cridem a la capa del modificador de prestecss
                prestecs.ActualitzaPrestec(lsFiltrat)
            Catch ex As Exception
                Throw
            Finally
                ' Also runs on the early return and on a rethrown exception, so the wait cursor is
                ' always cleared.
                Me.Cursor = Cursors.Arrow
            End Try
        End If
        Return True
    End Function


    Private Sub frmFinalitzacioPrestec_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        DataPrestec.Text = My.Resources.erLanguage.frmFinPrDataP
        Datafi.Text = My.Resources.erLanguage.frmFinPrDataFi
        Comentaris.Text = My.Resources.erLanguage.frmFinPComentaris
        lblAcceptar.Content = My.Resources.erLanguage.lblAceptar
        lblCancelar.Content = My.Resources.erLanguage.lblCancelar
    End Sub
End Class
