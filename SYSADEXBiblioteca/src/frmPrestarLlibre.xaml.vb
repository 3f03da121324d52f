''' <summary>
''' A WPF dialog that records the loan of one book to one borrower. The caller must call
''' EstablirPrestecLlibre before showing it: that sets the book, the loan date and the date pickers,
''' and clears any borrower. The user then picks a borrower through the search control, the results
''' list dialog or the person editor, all of which fill personaSeleccionada. Accept checks the data,
''' builds a PRESTEC and passes it to clsPrestecs.ActualitzaPrestec, then closes with DialogResult
''' True so the caller can read the loan from PrestecEditat. Cancel clears that property and closes
''' with False.
''' </summary>
Public Class frmPrestarLlibre

    ' persona a qui es presta el llibre
    Private personaSeleccionada As SYSADEX.Model.PERSONA
    ' llibre que es presta
    Private llibreSeleccionat As SYSADEX.Model.LLIBRE
    ' préstec creat pel formulari
    Private filaPrestecEditat As SYSADEX.Model.PRESTEC

    ''' <summary>
    ''' Retorna el préstec creat
    ''' </summary>
    Public ReadOnly Property PrestecEditat As SYSADEX.Model.PRESTEC
        Get
            ' Holds Nothing until Accept has saved a loan, and again after Cancel.
            Return filaPrestecEditat
        End Get
    End Property

    ''' <summary>
    ''' Estableix el llibre que es prestarà
    ''' </summary>
    ''' <param name="fila"></param>
    Public Sub EstablirPrestecLlibre(ByVal fila As SYSADEX.Model.LLIBRE)
        ' GuardarCanvisPrestec reads this book's DOMINI and ID_LLIBRE without checking for
        ' Nothing, so this must run before the user can accept.
        llibreSeleccionat = fila
        Me.usrDadesPrestarLlibre.EstablirDadesLlibre(llibreSeleccionat)
        dpDataPrestec.SelectedDate = DateTime.Now
        ' With the return picker disabled, DATA_TORNADA is only set if the picker already holds a
        ' date.
        dpDataRetorn.IsEnabled = False
        ' Clearing the borrower makes Accept fail with usrPrestarEr2 until a person is chosen, and
        ' the edit button is disabled to match.
        personaSeleccionada = Nothing
        btnEditarPersona.IsEnabled = False
    End Sub

    Public Sub btnBuscarPersona_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Results come back through the BusquedaPersonesPerIdNom event, handled below.
        usrBuscarPersones.BuscarPersonesPerIdNom()
    End Sub

    Public Sub btnNovaPersona_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As New frmEditPersona
        With frm
            ' A Nothing person with an empty list opens the editor for a new record.
            .EstablirPersona(Nothing, New List(Of SYSADEX.Model.PERSONA))
        End With
        frm.ShowDialog()
        ' The new person is shown, and becomes the borrower, only when the editor returns True.
        ' Cancelling keeps what was displayed.
        If frm.DialogResult = True Then
            personaSeleccionada = frm.PersonaEditada
            Me.usrDadesPersona.EstablirPersona(personaSeleccionada)
        End If
    End Sub

    Public Sub btnEditarPersona_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Editing needs a selected borrower; otherwise usrPrestarEr1 is shown instead.
        If Not personaSeleccionada Is Nothing Then
            Dim frm As New frmEditPersona
            frm.EstablirPersona(personaSeleccionada, New List(Of SYSADEX.Model.PERSONA))
            frm.ShowDialog()
            If frm.DialogResult = True Then Me.usrDadesPersona.EstablirPersona(frm.PersonaEditada)
        Else
            MessageBox.Show(My.Resources.erLanguage.usrPrestarEr1,
                            My.Resources.erLanguage.usrLlibresEditar,
                            MessageBoxButton.OK,
                            MessageBoxImage.Information)
        End If
    End Sub

    Private Sub usrBuscarPersones_BusquedaPersonesPerIdNom(ByVal sender As Object, ByVal e As usrBuscadorPersones.ListaEvent) Handles usrBuscarPersones.BusquedaPersonesPerIdNom
        ' The button is disabled first, so it stays off when nothing is found or the list dialog
        ' is cancelled; only the branches that select a person turn it back on.
        btnEditarPersona.IsEnabled = False

        If e.LST.Count = 0 Then
            ' no s'ha trobat cap persona
            Me.usrDadesPersona.NetejarCamps()
        ElseIf e.LST.Count = 1 Then
            ' només una persona, la seleccionem directament
            Dim personaTrobada As SYSADEX.Model.PERSONA = e.LST(0)
            Me.usrDadesPersona.EstablirPersona(personaTrobada)
            personaSeleccionada = personaTrobada
            btnEditarPersona.IsEnabled = True
        Else
            ' diverses persones, deixem triar a l'usuari
            Dim frmLlista As New frmLlistaPersones
            frmLlista.CarregaDades(e.LST)
            frmLlista.ShowDialog()
            ' The choice is taken only when the list dialog returns True.
            If frmLlista.DialogResult = True Then
                personaSeleccionada = frmLlista.PersonaSeleccionada
                Me.usrDadesPersona.EstablirPersona(personaSeleccionada)
                btnEditarPersona.IsEnabled = True
            End If
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles btnAceptar.Click
        ' When validation fails the dialog stays open so the user can correct the data.
        If GuardarCanvisPrestec() Then
            DialogResult = True
            Close()
        End If
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles btnCancelar.Click
        CancelarCanvisPrestec()
        DialogResult = False
        Close()
    End Sub

    ''' <summary>
    ''' Valida les dades del formulari i desa el préstec a la capa de negoci
    ''' </summary>
    ''' <returns>True si el préstec s'ha desat</returns>
    Private Function GuardarCanvisPrestec() As Boolean
        ' The checks run in order and the first failure shows its message and returns False. For
        ' example, a book with DOMINI Privat lent to a person whose ROL is not Documentalista is
        ' rejected by the third check.
        If personaSeleccionada Is Nothing Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarEr2,
                            My.Resources.erLanguage.frmFinPrestec,
                            MessageBoxButton.OK,
                            MessageBoxImage.Information)
            Return False
        ElseIf Not dpDataPrestec.SelectedDate.HasValue Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarEr3,
                            My.Resources.erLanguage.frmFinPrestec,
                            MessageBoxButton.OK,
                            MessageBoxImage.Information)
            Return False
        ElseIf llibreSeleccionat.DOMINI = Datasets.eTipusDomini.Privat AndAlso personaSeleccionada.ROL <> Datasets.eTipusUsuari.Documentalista Then
            MessageBox.Show(My.Resources.erLanguage.usrPrestarEr4,
                            My.Resources.erLanguage.frmFinPrestec,
                            MessageBoxButton.OK,
                            MessageBoxImage.Information)
            Return False
        Else
            Dim prestec As New SYSADEX.Model.PRESTEC
            Dim llista As New List(Of SYSADEX.Model.PRESTEC)
            Dim prestecsInt As New SYSADEX.InterficieNegoci.clsPrestecs

            ' The new record gets -1 as its ID; this form assigns no real ID.
            prestec.ID_PRESTEC = -1
            prestec.ID_LLIBRE = llibreSeleccionat.ID_LLIBRE
            prestec.NIF_PASS = personaSeleccionada.NIF_PASS
            prestec.DATA_PRESTEC = dpDataPrestec.SelectedDate.Value
            ' An empty return date or comment leaves that field at its default.
            If dpDataRetorn.SelectedDate.HasValue Then
                prestec.DATA_TORNADA = dpDataRetorn.SelectedDate.Value
            End If
            If Not String.IsNullOrEmpty(txtComentaris.Text) Then
                prestec.COMENTARIS = txtComentaris.Text
            End If

            ' ActualitzaPrestec takes a list, so the single loan is wrapped in one, and it is kept
            ' for PrestecEditat before saving.
            llista.Add(prestec)
            filaPrestecEditat = prestec

            If prestecsInt Is Nothing Then
                prestecsInt = New SYSADEX.InterficieNegoci.clsPrestecs
            End If

            Try
                ' The wait cursor shows during the save, and Finally restores the arrow even when
                ' an exception reaches the caller.
                Me.Cursor = System.Windows.Input.Cursors.Wait
                prestecsInt.ActualitzaPrestec(llista)
            Catch ex As Exception
                Throw
            Finally
                Me.Cursor = System.Windows.Input.Cursors.Arrow
            End Try

            Return True
        End If
    End Function

    Private Sub CancelarCanvisPrestec()
        ' A caller reading PrestecEditat after Cancel gets Nothing.
        filaPrestecEditat = Nothing
    End Sub

    Private Sub frmPrestarLlibre_Loaded(ByVal sender As Object, ByVal e As RoutedEventArgs) Handles Me.Loaded
        ' Texts multiidioma
        Persona.Text = My.Resources.erLanguage.usrPrestar
        ' The labels are filled from the language resources when the window loads.
        DadesPr.Text = My.Resources.erLanguage.usrPrestarDades
        Dataini.Text = My.Resources.erLanguage.frmFinPrDataP
        DataR.Text = My.Resources.erLanguage.frmFinPrDataFi
        Comentaris.Text = My.Resources.erLanguage.frmFinPComentaris
        lblAcceptar.Content = My.Resources.erLanguage.lblAceptar
        lblCAncelar.Content = My.Resources.erLanguage.lblCancelar
    End Sub

End Class
