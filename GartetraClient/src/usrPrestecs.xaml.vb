''' <summary>
''' Lógica de interacción para usrPrestecs.xaml
''' </summary>
Partial Public Class usrPrestecs

    ''' <summary>
    ''' A double-clicked grid row reuses the edit handler, passing this control rather than the grid
    ''' as sender.
    ''' </summary>
    Private Sub rjPrestecs_DoubleClickEvent(sender As Object, e As Adhoc.EDN.NET4.Controles.Rejilla.RejillaFilaArgs)
        btnEditar_Click(Me, e)
    End Sub

    Public Sub btnNou_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub btnEditar_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub btnEliminar_Click(sender As Object, e As EventArgs)

    End Sub
End Class
