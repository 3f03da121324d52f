' Shows persons in a grid, opens frmEditPersona dialogs to create or edit them, and deletes the
' selected one. CarregaDades must run before the buttons, since each action finds its dataset
' through the grid's collection view. That view's source is expected to be a DataView over the
' PERSONES table.
Imports System.Windows
Imports Gartetra.Datos.Datasets
Imports Gartetra.InterfazNegocio

Public Class usrPersones

    'Carreguem les dades a la rejilla
    Public Sub CarregaDades(ByVal ds As DSTPersones)
        Me.rjPersones.CargarDatos(ds, "PERSONES", My.Settings.RejillasAplicacion)
    End Sub

    'reimplementar el doble click a la fila per a editar
    Private Sub rjPersones_DoubleClickEvent( _
    ByVal sender As System.Object, _
    ByVal e As Adhoc.EDN.NET4.Controles.Rejilla.RejillaFilaArgs)
        ' Routing through btnEditar_Click means double-click editing follows the Edit button's
        ' visibility and needs a current row.
        Call btnEditar_Click(Me, e)
    End Sub

    'Nova persona
    Public Sub btnNou_Click( _
    ByVal sender As Object, ByVal e As EventArgs)

        Dim vista As New frmEditPersona
        Dim vistaDades As DataView = CType(Me.rjPersones.DameCollectionView.SourceCollection, DataView)
        ' Passes no row, so the dialog receives only the dataset behind the grid.
        vista.EstablirItem(Nothing, vistaDades.Table.DataSet)
        vista.ShowDialog()

    End Sub

    'Editar persona existent
    Public Sub btnEditar_Click( _
    ByVal sender As Object, ByVal e As EventArgs)

        If btnEditar.Visibility = Windows.Visibility.Visible Then
            If Not Me.rjPersones.DameCollectionView.CurrentItem Is Nothing Then
                Dim vista As New frmEditPersona
                Dim fila As DataRow = CType(Me.rjPersones.DameCollectionView.CurrentItem, DataRowView).Row
                vista.EstablirItem(fila, fila.Table.DataSet)
                vista.ShowDialog()
            End If
        End If

    End Sub

    'Eliminar persona existent
    Public Sub btnEliminar_Click( _
    ByVal sender As Object, ByVal e As EventArgs)

        If btnEliminar.Visibility = Windows.Visibility.Visible Then
            If Me.rjPersones.DameCollectionView.CurrentItem Is Nothing Then
                MessageBox.Show("Ha de seleccionar una persona a eliminar", "Eliminar", MessageBoxButton.OK, MessageBoxImage.Information)
            Else
                Dim resposta As MessageBoxResult
                resposta = MessageBox.Show("Està segur de voler eliminar la persona seleccionada?", "Eliminar", MessageBoxButton.YesNo, MessageBoxImage.Question)
                If resposta = MessageBoxResult.Yes Then
                    Dim fila As DataRow = CType(Me.rjPersones.DameCollectionView.CurrentItem, DataRowView).Row
                    ' Delete only marks the row, or drops it if it was never saved.
                    ' ActualizaPersones then sends the whole dataset so the deletion reaches
                    ' storage.
                    fila.Delete()
                    Try
                        Dim persones As New clsPersones
                        persones.ActualizaPersones(CType(fila.Table.DataSet, DSTPersones))
                    Catch ex As Exception
                        Throw
                    End Try
                End If
            End If
        End If

    End Sub

End Class
