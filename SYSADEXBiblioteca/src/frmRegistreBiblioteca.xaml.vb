' Shows a library record in one window for creating, editing or viewing it, based on EstatEdicio.
' One of the two Mostrar methods must run before the window is shown: MostrarRegistroRejilla for
' an existing LLIBRE, MostrarRegistroVacio for a blank one. Both read the field metadata into a
' DSTCampsSysadexLlibre and add usrItemBiblioteca controls to pnlItems. When the user accepts, the
' save methods go back through those controls to rebuild the book and its key-value rows, then
' pass them to clsLlibres.ActualitzaLlibres.
Imports System.Windows
Imports System.Windows.Input
Imports SYSADEX.Datasets

''' <summary>
''' Lógica de interacción para frmRegistreBiblioteca.xaml
''' </summary>
Partial Public Class frmRegistreBiblioteca
    Inherits Window

    ''' <summary>
    ''' The window's mode, which sets the title, whether pnlItems is enabled and which save path
    ''' btnAceptar_Click takes.
    ''' </summary>
    Enum eEstatEdicio
        Nou = 0
        Edicio = 1
        Consulta = 2
    End Enum

    Private _estatEdicio As eEstatEdicio

    ''' <summary>
    ''' Books sent together by the edit save; the edited book is appended to whatever list the
    ''' caller supplied.
    ''' </summary>
    Private _lsLlibres As New List(Of Model.LLIBRE)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property lsLlibres() As List(Of Model.LLIBRE)
        Get
            Return _lsLlibres
        End Get
        Set(value As List(Of Model.LLIBRE))
            _lsLlibres = value
        End Set
    End Property

    Public Property EstatEdicio() As eEstatEdicio
        Get
            Return _estatEdicio
        End Get
        Set(value As eEstatEdicio)
            _estatEdicio = value
        End Set
    End Property

    ''' <summary>
    ''' The book passed to MostrarRegistroRejilla; the edit save changes it in place.
    ''' </summary>
    Private llibreSeleccionat As Model.LLIBRE

    ''' <summary>
    ''' Created on first use by whichever save path runs first.
    ''' </summary>
    Private llibres As InterficieNegoci.clsLlibres

    ''' <summary>
    ''' Builds one control for type and domain, then one control per metadata field, filled from the
    ''' book's stored key-value rows.
    ''' </summary>
    Public Sub MostrarRegistroRejilla(fila As Model.LLIBRE)

        If EstatEdicio = eEstatEdicio.Consulta Then
            Title = My.Resources.erLanguage.frmRegBibConsulta
        Else
            Title = My.Resources.erLanguage.frmRegBibEdi
        End If

        llibreSeleccionat = fila
        Dim lsClauValor As New List(Of Model.LLIBRE_CLAU_VALOR)

        Dim dsCampsLlibre As New DSTCampsSysadexLlibre
        dsCampsLlibre.ReadXml(GetMetadadesCampsSYSADEXLlibre)

        ' A working copy of the book's rows, searched once for each metadata field.
        For Each cv As Model.LLIBRE_CLAU_VALOR In fila.LLIBRE_CLAU_VALOR
            lsClauValor.Add(cv)
        Next

        Dim usrTipus As New usrItemBiblioteca
        ' A single control carries both type and domain here; the blank form uses two.
        usrTipus.CrearItemTipus(dsCampsLlibre, fila.ID_LLIBRE, fila.TIPUS, False)
        usrTipus.CrearItemTipusDomini(dsCampsLlibre, fila.ID_LLIBRE, fila.DOMINI, True)
        pnlItems.Children.Add(usrTipus)

        For Each filaCamp As DSTCampsSysadexLlibre.CAMPS_SYSADEXLlibreRow In dsCampsLlibre.CAMPS_SYSADEXLlibre

            Dim contingut As String = String.Empty
            ' A field with no stored row gets id 0, not the previous field's.
            Dim idClauValor As Long = 0
            Dim idLlibre As Long

            Dim lsValors As New List(Of Model.LLIBRE_CLAU_VALOR)

            Dim bContingutEsXml As Boolean
            ' Gathers every stored row whose key equals this field number, so a replicable field
            ' can have several values.
            For Each cv As Model.LLIBRE_CLAU_VALOR In lsClauValor
                If filaCamp.NUM_CAMP = cv.CLAU Then
                    idLlibre = cv.ID_LLIBRE
                    ' The id of the first matching row is kept, while contingut ends up holding
                    ' the last matching value.
                    If lsValors.Count = 0 Then
                        idClauValor = cv.ID_CLAU_VALOR
                    End If

                    contingut = cv.VALOR
                    lsValors.Add(cv)
                End If

            Next

            ' A value that starts with its own field tag, e.g. "<C245>" for field 245, is
            ' structured content; the plain text box is left empty and the value reaches the
            ' control only through lsValors.
            If Not String.IsNullOrEmpty(contingut) AndAlso _
            contingut.StartsWith("<C" & CType(filaCamp.NUM_CAMP, String) & ">") Then
                bContingutEsXml = True
            Else
                bContingutEsXml = False
            End If

            If bContingutEsXml = True Then
                contingut = String.Empty
            End If

            Dim usrItem As New usrItemBiblioteca
            Dim permetreNull As Boolean = True
            ' A field with an "A" subfield cannot be left empty, except field 654.
            If Not IsNothing(dsCampsLlibre.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(filaCamp.NUM_CAMP, "A")) AndAlso filaCamp.NUM_CAMP <> 654 Then
                permetreNull = False
            End If


            usrItem.CrearItem(lsValors, dsCampsLlibre, idLlibre, idClauValor, filaCamp.DESCRIPCIO, contingut, filaCamp.NUM_CAMP, "", filaCamp.ES_REPLICABLE, False, permetreNull)
            pnlItems.Children.Add(usrItem)

        Next

        ' S'ha de deshabilitar el panell si es consulta
        If EstatEdicio = eEstatEdicio.Consulta Then
            ' View mode locks every field and hides Cancel, leaving only Accept to close the
            ' window.
            pnlItems.IsEnabled = False
            btnCancelar.Visibility = Windows.Visibility.Hidden
            btnCancelar.Width = 0
        End If

    End Sub

    ''' <summary>
    ''' Same layout as MostrarRegistroRejilla, but every control gets id 0 and no stored rows, and
    ''' the type and domain default to Llibre and Universal.
    ''' </summary>
    Public Sub MostrarRegistroVacio()

        Title = My.Resources.erLanguage.frmRegBibAlta

        Dim docCamps As New System.Xml.XmlDocument
        docCamps.Load(GetMetadadesCampsSYSADEXLlibre)

        Dim dsCampsLlibre As New DSTCampsSysadexLlibre
        dsCampsLlibre.ReadXml(GetMetadadesCampsSYSADEXLlibre)

        Dim usrTipus As New usrItemBiblioteca
        usrTipus.CrearItemTipus(dsCampsLlibre, 0, eTipusPublicacio.Llibre, True)
        pnlItems.Children.Add(usrTipus)

        Dim usrDomini As New usrItemBiblioteca
        usrDomini.CrearItemTipusDomini(dsCampsLlibre, 0, eTipusDomini.Universal, True)
        pnlItems.Children.Add(usrDomini)

        For Each filaCamp As DSTCampsSysadexLlibre.CAMPS_SYSADEXLlibreRow In dsCampsLlibre.CAMPS_SYSADEXLlibre

            Dim permetreNull As Boolean = True

            If Not IsNothing(dsCampsLlibre.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(filaCamp.NUM_CAMP, "A")) AndAlso filaCamp.NUM_CAMP <> 654 Then
                permetreNull = False
            End If

            Dim lsClauValor As New List(Of Model.LLIBRE_CLAU_VALOR)

            Dim usrItem As New usrItemBiblioteca
            usrItem.CrearItem(lsClauValor, dsCampsLlibre, 0, 0, filaCamp.DESCRIPCIO, "", filaCamp.NUM_CAMP, "", filaCamp.ES_REPLICABLE, False, permetreNull)
            pnlItems.Children.Add(usrItem)

        Next

    End Sub

    Private Function GetMetadadesCampsSYSADEXLlibre() As IO.Stream
        Return TransformadorDadesLlibres.GetMetadadesCampsSYSADEXLlibre
    End Function

    Private Sub btnCancelar_Click(sender As Object, e As RoutedEventArgs) Handles btnCancelar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Both save methods return True or throw, so the dialog stays open when a save fails; view
    ''' mode closes without saving.
    ''' </summary>
    Private Sub btnAceptar_Click(sender As Object, e As RoutedEventArgs) Handles btnAceptar.Click
        If EstatEdicio = eEstatEdicio.Edicio Then
            If GuardarCanvisEdicio() Then
                DialogResult = True
                Close()
            End If
        ElseIf EstatEdicio = eEstatEdicio.Nou Then
            If GuardarCanvisNou() Then
                DialogResult = True
                Close()
            End If
        ElseIf EstatEdicio = eEstatEdicio.Consulta Then
            DialogResult = True
            Close()
        End If

    End Sub

    ''' <summary>
    ''' Saves in two passes. The first sends the book with all its current rows marked for deletion,
    ''' plus the new type and domain. The second rebuilds the rows from the controls and sends them
    ''' as modified.
    ''' </summary>
    Private Function GuardarCanvisEdicio() As Boolean

        ' Si es tipus 'modificació de llibre' s'ha d'esborrar la fila del llibre actual.
        For Each cv As Model.LLIBRE_CLAU_VALOR In llibreSeleccionat.LLIBRE_CLAU_VALOR
            ' Marks only rows that belong to this book for deletion before the first pass.
            If cv.ID_LLIBRE = llibreSeleccionat.ID_LLIBRE Then
                cv.Estat = Model.ObjecteAmbEstat.EnumEstat.Eliminada
            End If
        Next

        Dim tipus As Integer = 0
        For Each usr As usrItemBiblioteca In pnlItems.Children
            ' Reads the type from the first control that supplies one; if none answers, TIPUS
            ' keeps its old value.
            If usr.ObtenerTipusSuport(llibreSeleccionat.ID_LLIBRE, tipus) Then
                llibreSeleccionat.TIPUS = tipus
                Exit For
            End If
        Next

        Dim domini As Integer = 0
        For Each usr As usrItemBiblioteca In pnlItems.Children
            If usr.ObtenerTipusDomini(llibreSeleccionat.ID_LLIBRE, domini) Then
                ' A changed domain marks the book itself as modified, so the first pass stores it.
                If llibreSeleccionat.DOMINI <> domini Then
                    llibreSeleccionat.Estat = Model.ObjecteAmbEstat.EnumEstat.Modificada
                End If
                llibreSeleccionat.DOMINI = domini
                Exit For
            End If
        Next

        ' An error in this first pass is logged and rethrown, so the second pass does not run.
        Try
            Me.Cursor = Cursors.Wait
            If llibres Is Nothing Then
                llibres = New InterficieNegoci.clsLlibres
            End If
            Dim ll As New List(Of Model.LLIBRE)
            ll.Add(llibreSeleccionat)
            llibres.ActualitzaLlibres(ll)
            ll.Clear()
        Catch ex As Exception
            Utils.escriureLog(ex.ToString)
            Throw
        Finally
            Me.Cursor = Cursors.Arrow
        End Try

        ' Sets the book back to Original after the first pass, so the second pass sends only its
        ' rows and not the book again.
        For Each usr As usrItemBiblioteca In pnlItems.Children
            If usr.ObtenerTipusDomini(llibreSeleccionat.ID_LLIBRE, domini) Then
                llibreSeleccionat.Estat = Model.ObjecteAmbEstat.EnumEstat.Original
                Exit For
            End If
        Next

        ' Clears the rows that were marked for deletion; each control then adds its current values
        ' back through ObtenirFilaLlibre.
        llibreSeleccionat.LLIBRE_CLAU_VALOR.Clear()

        For Each usr As usrItemBiblioteca In pnlItems.Children
            usr.ObtenirFilaLlibre(llibreSeleccionat, llibreSeleccionat.ID_LLIBRE)
        Next

        For Each cv As Model.LLIBRE_CLAU_VALOR In llibreSeleccionat.LLIBRE_CLAU_VALOR
            If cv.ID_LLIBRE = llibreSeleccionat.ID_LLIBRE Then
                cv.Estat = Model.ObjecteAmbEstat.EnumEstat.Modificada
            End If
        Next

        ' The book is added to the caller's list, and the whole list goes out in this single call.
        _lsLlibres.Add(llibreSeleccionat)

        Try
            Me.Cursor = Cursors.Wait
            If llibres Is Nothing Then
                llibres = New InterficieNegoci.clsLlibres
            End If

            llibres.ActualitzaLlibres(_lsLlibres)

            Return True
        Catch ex As Exception
            Utils.escriureLog(ex.ToString)
            Throw
        Finally
            Me.Cursor = Cursors.Arrow
        End Try

    End Function

    ''' <summary>
    ''' Builds a new book with id -1 from the controls and sends it in one call.
    ''' </summary>
    Private Function GuardarCanvisNou() As Boolean

        Dim lsNouLlibre As List(Of Model.LLIBRE)

        Dim mLlibre As New Model.LLIBRE
        ' A new book has no database id yet; -1 marks it and its rows, which is why the controls
        ' are asked with this id and rows are matched against it.
        mLlibre.ID_LLIBRE = -1
        mLlibre.Estat = Model.ObjecteAmbEstat.EnumEstat.Nou

        ' Stays 0 if no control supplies a type; the domain below works the same way.
        Dim tipus As Integer = 0
        For Each usr As usrItemBiblioteca In pnlItems.Children
            If usr.ObtenerTipusSuport(mLlibre.ID_LLIBRE, tipus) Then
                Exit For
            End If
        Next
        mLlibre.TIPUS = tipus

        Dim domini As Integer = 0
        For Each usr As usrItemBiblioteca In pnlItems.Children
            If usr.ObtenerTipusDomini(mLlibre.ID_LLIBRE, domini) Then
                Exit For
            End If
        Next
        mLlibre.DOMINI = domini

        For Each usr As usrItemBiblioteca In pnlItems.Children
            usr.ObtenirFilaLlibre(mLlibre, mLlibre.ID_LLIBRE)
        Next

        For Each cv As Model.LLIBRE_CLAU_VALOR In mLlibre.LLIBRE_CLAU_VALOR
            If cv.ID_LLIBRE = mLlibre.ID_LLIBRE Then
                cv.Estat = Model.ObjecteAmbEstat.EnumEstat.Nou
            End If
        Next

        lsNouLlibre = New List(Of Model.LLIBRE)
        lsNouLlibre.Add(mLlibre)

        If llibres Is Nothing Then
            llibres = New InterficieNegoci.clsLlibres
        End If

        ' Unlike the edit save, a failure here is rethrown without being logged.
        Try
            Me.Cursor = Cursors.Wait
            llibres.ActualitzaLlibres(lsNouLlibre)
        Catch ex As Exception
            Throw
        Finally
            Me.Cursor = Cursors.Arrow
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Labels take their text from the language resources once the window loads.
    ''' </summary>
    Private Sub frmRegistreBiblioteca_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        lblAcceptar.Content = My.Resources.erLanguage.lblAceptar
        lblCancelar.Content = My.Resources.erLanguage.lblCancelar
    End Sub
End Class
