''' <summary>
''' Clears the three search boxes that the person search control reads its criteria from.
''' </summary>
Public Class usrDadesBuscarPersones

    Private Sub btnNetejar_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnNetejar.Click
        txtIdPersona.Text = String.Empty
        txtNomPersona.Text = String.Empty
        txtCognomsPersona.Text = String.Empty
    End Sub

End Class
