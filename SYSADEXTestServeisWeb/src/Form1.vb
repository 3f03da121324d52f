''' <summary>
''' Runs one of three web-service test suites, chosen by radio button, and reports the outcome in
''' message boxes. Each test's executaTest either returns True or throws, so success shows a named
''' confirmation and any failure ends up in the single catch block.
''' </summary>
Public Class Form1

    Private Sub btSortir_Click(sender As Object, e As EventArgs) Handles btSortir.Click
        Me.Close()
    End Sub

    Private Sub btAcceptar_Click(sender As Object, e As EventArgs) Handles btAcceptar.Click
        Try
            ' The wait cursor is reset in Finally, so it comes back whether a test passes, returns
            ' False or throws.
            Me.Cursor = Cursors.WaitCursor
            If Me.rbPersona.Checked Then
                Dim retorn As Boolean = SYSADEX.TestServeisWeb.Persones.executaTest()
                If retorn Then
                    MessageBox.Show("Test PERSONES perfecte!", "SYSADEX-.net Biblioteca")
                End If

            ElseIf Me.rbLlibre.Checked Then
                Dim retorn As Boolean = SYSADEX.TestServeisWeb.Llibres.executaTest()
                If retorn Then
                    MessageBox.Show("Test LLIBRES perfecte!", "SYSADEX-.net Biblioteca")
                End If

            ElseIf Me.rbPrestec.Checked Then
                Dim retorn As Boolean = SYSADEX.TestServeisWeb.Prestecs.executaTest()
                If retorn Then
                    MessageBox.Show("Test PRESTECS perfecte!", "SYSADEX-.net Biblioteca")
                End If
            Else
                MessageBox.Show("S'ha de seleccionar un test")
            End If

        Catch ex As Exception
            ' Shows the full exception text, including its stack trace.
            MessageBox.Show(ex.ToString)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
