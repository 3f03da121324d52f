''' <summary>
''' Copies the book-search form into a FiltreDadesLlibres object, clears the form and sets its
''' captions. OmplirFiltreBuscarLlibres writes into the filter the caller passes in. It sets the
''' publication type from the checked option and copies each non-empty text box through
''' Utils.trataAsteriscTexteBusqueda. Boxes left empty don't touch their filter fields.
''' btnNetejar_Click restores the defaults, and the Loaded handler fills every caption from the
''' erLanguage resources.
''' </summary>
Public Class usrDadesBuscarLlibres
    Public Sub OmplirFiltreBuscarLlibres(filtre As Datasets.FiltreDadesLlibres)
        ' The order of these tests matters: if several boxes are checked, Tots wins over Llibre
        ' and Llibre wins over SuportDigital. With none checked, tipusPublicacio keeps whatever
        ' value the filter already had.
        If chkTipusPubTots.IsChecked Then
            filtre.tipusPublicacio = Datasets.eTipusPublicacio.Tots
        ElseIf chkTipusPubLlibres.IsChecked Then
            filtre.tipusPublicacio = Datasets.eTipusPublicacio.Llibre
        ElseIf chkTipusPubSuports.IsChecked Then
            filtre.tipusPublicacio = Datasets.eTipusPublicacio.SuportDigital
        End If

        ' Each field is written only when its box has text, so a filter object reused across calls
        ' keeps its earlier value for a box that is now empty.
        If Not String.IsNullOrEmpty(txtSignatura.Text) Then filtre.signatura = Utils.trataAsteriscTexteBusqueda(txtSignatura.Text, 0)
        If Not String.IsNullOrEmpty(txtTitol.Text) Then filtre.titol = Utils.trataAsteriscTexteBusqueda(txtTitol.Text, 0)
        If Not String.IsNullOrEmpty(txtNomAutor.Text) Then filtre.nomAutor = Utils.trataAsteriscTexteBusqueda(txtNomAutor.Text, 0)
        If Not String.IsNullOrEmpty(txtCognomsAutor.Text) Then filtre.cognomsAutor = Utils.trataAsteriscTexteBusqueda(txtCognomsAutor.Text, 0)
        If Not String.IsNullOrEmpty(txtTema.Text) Then filtre.tema = Utils.trataAsteriscTexteBusqueda(txtTema.Text, 0)
        If Not String.IsNullOrEmpty(txtISBN.Text) Then filtre.ISBN = Utils.trataAsteriscTexteBusqueda(txtISBN.Text, 0)
        If Not String.IsNullOrEmpty(txtISSN.Text) Then filtre.ISSN = Utils.trataAsteriscTexteBusqueda(txtISSN.Text, 0)
        If Not String.IsNullOrEmpty(txtLlocPublicacio.Text) Then filtre.llocPublicacio = Utils.trataAsteriscTexteBusqueda(txtLlocPublicacio.Text, 0)


    End Sub


    Private Sub btnNetejar_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles btnNetejar.Click
        ' Only Tots is set here, but OmplirFiltreBuscarLlibres tests Tots first, so the next
        ' filter gets tipusPublicacio Tots whatever the other two boxes hold.
        chkTipusPubTots.IsChecked = True
        txtSignatura.Text = String.Empty
        txtTitol.Text = String.Empty
        txtNomAutor.Text = String.Empty
        txtCognomsAutor.Text = String.Empty
        txtTema.Text = String.Empty
        txtISBN.Text = String.Empty
        txtISSN.Text = String.Empty
        txtLlocPublicacio.Text = String.Empty

    End Sub

    Private Sub usrDadesBuscarLlibres_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        ' Captions are read from the erLanguage resources each time Loaded fires, so they follow
        ' the resource culture in effect at that moment.
        lblNetejar.Content = My.Resources.erLanguage.lblNetejar

        Tipus.Text = My.Resources.erLanguage.usrDadesBuscarLlibreTipus
        chkTipusPubTots.Content = My.Resources.erLanguage.usrDadesBuscarLlibreTots
        chkTipusPubLlibres.Content = My.Resources.erLanguage.usrDadesBuscarLlibreLlibres
        chkTipusPubSuports.Content = My.Resources.erLanguage.usrDadesBuscarLlibreSD

        Nom.Text = My.Resources.erLanguage.usrDadesBuscarLlibreNom
        Cognom.Text = My.Resources.erLanguage.usrDadesBuscarLlibreCognoms
        Signatura.Text = My.Resources.erLanguage.usrDadesBuscarLlibreSignatura
        Titol.Text = My.Resources.erLanguage.usrDadesBuscarLlibreTitol
        Tema.Text = My.Resources.erLanguage.usrDadesBuscarLlibreTema

        ISBN.Text = My.Resources.erLanguage.usrDadesBuscarLlibreISBN
        ISSN.Text = My.Resources.erLanguage.usrDadesBuscarLlibreISSN
        Lloc.Text = My.Resources.erLanguage.usrDadesBuscarLlibreLLoc
        Asterisc.Text = My.Resources.erLanguage.usrDadesBuscarLlibreAsterisc
    End Sub
End Class
