' Builds, and later reads back, a WPF panel (wpItem) of editing controls for one field of a LLIBRE
' record, guided by the field and subfield rows of a DSTCampsSysadexLlibre dataset. CrearItem,
' CrearItemTipus or CrearItemTipusDomini fill the panel first and store the field code and
' metadata in fields that Replicar reuses later to append a new empty group for the same field.
' CrearCampValor creates every control: it picks a label, date picker, level combo or text control
' by code, and the Obtenir helpers call it once per subfield row. ObtenirFilaLlibre walks the
' panel's children in three passes (combos, date pickers, then text controls) and turns them into
' LLIBRE_CLAU_VALOR rows. AfegirFilaLlibre and CrearXmlCampoValor wrap subfield text as XML for
' those rows. ObtenerTipusSuport and ObtenerTipusDomini read back the two combos marked with codes
' 9999 and 9998.
Imports System.Windows
Imports System.Xml
Imports SYSADEX.Datasets
Imports SYSADEX.Model

''' <summary>
''' Controls are appended to wpItem in creation order, and ObtenirFilaLlibre depends on that order
''' when it groups text controls into rows.
''' </summary>
Public Class usrItemBiblioteca
    Dim _id_Llibre As Long
    Dim _campo As String
    ''' <summary>
    ''' Field code kept for Replicar; stored as Double and compared against the integer codes in the
    ''' metadata rows.
    ''' </summary>
    Dim _codigo As Double
    ''' <summary>
    ''' Passed by ObtenirReplicable to the heading control that Replicar adds.
    ''' </summary>
    Dim _esReplicable As Boolean
    Dim _esSubItem As Boolean
    ''' <summary>
    ''' When False, ObtenirReplicable adds only a label for the heading.
    ''' </summary>
    Dim _mostrarValor As Boolean

    ''' <summary>
    ''' Row list given to CrearItem, which Replicar hands on.
    ''' </summary>
    Dim _LlibresClauValor As List(Of LLIBRE_CLAU_VALOR)
    Dim _dsMetadadesCampsMarc As DSTCampsSysadexLlibre
    ''' <summary>
    ''' Both this stream and the writer below are replaced by fresh instances on every CrearXML
    ''' call.
    ''' </summary>
    Private memory_stream As New IO.MemoryStream
    Private xml_text_writer As XmlTextWriter = New XmlTextWriter(
                                       memory_stream, System.Text.Encoding.UTF8)

    Private Sub btnReplicar_Click(sender As Object, e As RoutedEventArgs) Handles btnReplicar.Click
        Replicar()
    End Sub

    Private Sub Replicar()
        ' Appends after everything already in wpItem: the field heading first, then one empty
        ' control per subfield row, each with idClauValor 0.
        ObtenirReplicable(_dsMetadadesCampsMarc, _LlibresClauValor, _codigo)
        ObtenirSubItemsBuits(_dsMetadadesCampsMarc, _LlibresClauValor, _id_Llibre, _codigo)
    End Sub

    ''' <summary>
    ''' Fills the panel with one combo whose list comes from Utils.obtenelistaTipusPublicacio and
    ''' marks it with code 9999; _codigo becomes 1 and the replicate button is hidden.
    ''' </summary>
    Public Sub CrearItemTipus(ByVal dsMetadadesCampsMarc As DSTCampsSysadexLlibre, ByVal idLlibre As Long, ByVal indexSeleccionado As Long, ByVal editable As Boolean)
        _id_Llibre = idLlibre
        _esReplicable = False 'False per poder treure den las 3x4 la possibilitat de replicar.
        _esSubItem = False
        _mostrarValor = True
        _codigo = 1
        btnReplicar.Visibility = Visibility.Hidden
        _dsMetadadesCampsMarc = dsMetadadesCampsMarc
        Dim Ccontrol_CBOX_TIPUS As New usrCbox
        'Obtimenir els dictionary amb cada uns dels valors dels combos.
        Ccontrol_CBOX_TIPUS.IsEnabled = editable
        Ccontrol_CBOX_TIPUS.DataSource = Utils.obtenelistaTipusPublicacio()
        Ccontrol_CBOX_TIPUS.NombreCampo = My.Resources.erLanguage.usrDadesBuscarLlibreTipus
        Ccontrol_CBOX_TIPUS.ValorCodigo = 9999
        ' The combo gets one less than indexSeleccionado, and ObtenerTipusSuport adds the 1 back,
        ' so 3 passed in becomes combo index 2 and reads back as 3.
        Ccontrol_CBOX_TIPUS.IndexCampo = indexSeleccionado - 1
        Me.wpItem.Children.Add(Ccontrol_CBOX_TIPUS)
    End Sub

    ''' <summary>
    ''' Same setup as CrearItemTipus but for the domain list, marked 9998; the index is used as
    ''' given, and ObtenerTipusDomini returns it unchanged.
    ''' </summary>
    Public Sub CrearItemTipusDomini(ByVal dsMetadadesCampsMarc As DSTCampsSysadexLlibre, ByVal idLlibre As Long, ByVal indexSeleccionado As Long, ByVal editable As Boolean)
        _id_Llibre = idLlibre
        _esReplicable = False 'False per poder treure den las 3x4 la possibilitat de replicar.
        _esSubItem = False
        _mostrarValor = True
        _codigo = 1
        btnReplicar.Visibility = Visibility.Hidden
        _dsMetadadesCampsMarc = dsMetadadesCampsMarc
        Dim Ccontrol_CBOX_DOMINI As New usrCbox
        'Obtenimenir els dictionary amb cada uns dels valors dels combos.
        Ccontrol_CBOX_DOMINI.IsEnabled = editable
        Ccontrol_CBOX_DOMINI.DataSource = Utils.obtenelistaTipusDomini()
        Ccontrol_CBOX_DOMINI.NombreCampo = My.Resources.erLanguage.usrDadesBuscarLlibreDomini
        ' 9998 is the code ObtenerTipusDomini looks for.
        Ccontrol_CBOX_DOMINI.ValorCodigo = 9998
        Ccontrol_CBOX_DOMINI.IndexCampo = indexSeleccionado
        Me.wpItem.Children.Add(Ccontrol_CBOX_DOMINI)
    End Sub

    ''' <summary>
    ''' Stores its arguments for Replicar and adds the field's own control. It then adds subfield
    ''' controls: filled from the matching rows when lFilasCampo has any, otherwise one empty
    ''' control per subfield row of codigo.
    ''' </summary>
    Public Sub CrearItem(ByVal lFilasCampo As List(Of LLIBRE_CLAU_VALOR), ByVal dsMetadadesCampsMarc As DSTCampsSysadexLlibre, ByVal idLlibre As Long, ByVal idClauValor As Long,
                         ByVal campo As String, ByVal valor As String, ByVal codigo As Double, ByVal subitem As String, ByVal esReplicable As Boolean, ByVal esSubItem As Boolean, MostrarValor As Boolean)
        'Cargasmos o cambiamos el estado de los elementos del formulario. 
        _campo = campo
        _codigo = codigo
        _esReplicable = esReplicable
        _esSubItem = esSubItem
        _LlibresClauValor = lFilasCampo
        _dsMetadadesCampsMarc = dsMetadadesCampsMarc
        _mostrarValor = MostrarValor
        _id_Llibre = idLlibre

        ' A non-replicable field gets no replicate button, so Replicar can only run for fields set
        ' up as replicable.
        If esReplicable = False Then
            btnReplicar.Visibility = Visibility.Hidden
        End If
        'Crear primers campos.
        'suportar trimestracions i subitems al cdigo
        'per cada clauValor afegir ues filasCampos al usrCampoValor.
        CrearCampValor(idLlibre, idClauValor, campo, valor, codigo, subitem, False, True, MostrarValor) 'False perq no volen mostrar el boton per poder replicar
        'Carregar subitems.
        If lFilasCampo.Count > 0 Then
            ObtenirSubItems(dsMetadadesCampsMarc, lFilasCampo, codigo, False)
        Else
            'Si no hi algun item amb el codi buscat, cal mostrar el subitemsbuits.
            ObtenirSubItemsBuits(dsMetadadesCampsMarc, lFilasCampo, idLlibre, codigo)
        End If
    End Sub

    ''' <summary>
    ''' Chooses the control by a fixed order of checks. MostrarValor False gives only a label; a
    ''' codigo equal to CAMP_DATA_ENTRADA gives a label plus a date picker; codigo 1 gives the level
    ''' combo; any other code gives a text control that carries the subfield letter.
    ''' </summary>
    Private Sub CrearCampValor(ByVal idLlibre As Long, ByVal idClauValor As Long, ByVal campo As String, ByVal valor As String, ByVal codigo As Double, ByVal subItem As String, ByVal esReplicable As Boolean, ByVal esSubItem As Boolean, MostrarValor As Boolean)
        ' Overwritten on every call, so after CrearItem this holds the description of the last
        ' control created, not the field's own name.
        _campo = campo

        If MostrarValor = False Then
            Dim etiqueta As New usrEtiqueta
            etiqueta.txtCampo.Text = campo
            Me.wpItem.Children.Add(etiqueta)
            ' Returning here keeps the label-only case from also getting a value control.
            Return
        End If

        If codigo = TransformadorDadesLlibres.CAMP_DATA_ENTRADA Then
            Dim data As New usrDatePicker
            If String.IsNullOrEmpty(valor) = False Then
                Dim dia As Integer
                Dim mes As Integer
                Dim any As Integer
                ' valor must have at least eight characters: four year digits, two month digits,
                ' two day digits, the layout ObtenirFilaLlibre writes. Each Substring is converted
                ' to Integer implicitly, so a shorter or non-numeric string throws here.
                any = valor.Substring(0, 4)
                mes = valor.Substring(4, 2)
                dia = valor.Substring(6, 2)
                Dim dataValor As New Date(any, mes, dia)
                data.Data = dataValor
            Else
                ' With no stored date, the picker starts at today with the time part dropped.
                Dim dataActual As New Date(Now.Year, Now.Month, Now.Day)
                data.Data = dataActual
            End If
            Dim etiqueta As New usrEtiqueta
            etiqueta.txtCampo.Text = campo
            data.idllibre = idLlibre 'Direm en l´usr de que Llibre cal
            data.idClauvalor = idClauValor
            Me.wpItem.Children.Add(etiqueta)
            Me.wpItem.Children.Add(data)
        ElseIf codigo = 1 Then
            Dim Ccontrol_NIVELLANALISI As New usrCbox
            'Obtimenir els dictionary amb cada uns dels valors dels combos.
            Ccontrol_NIVELLANALISI.txtCampo.Text = codigo.ToString
            Ccontrol_NIVELLANALISI.idllibre = idLlibre 'Dona el idllibre aqui para poder obtener los datos despues.
            Ccontrol_NIVELLANALISI.DataSource = Utils.obtenelistaNivellAnalisi()
            Ccontrol_NIVELLANALISI.NombreCampo = campo
            Ccontrol_NIVELLANALISI.ValorCampo = valor
            ' An empty value selects index 0 and, just below, stores M, the same letter
            ' ObtenirFilaLlibre writes for index 0.
            If String.IsNullOrEmpty(valor) Then
                Ccontrol_NIVELLANALISI.IndexCampo = 0
            Else
                ' Enum.Parse turns the stored letter into its eNivellAnalisi member, and that
                ' member's numeric value becomes the combo index. Reading back maps indexes 0 to 3
                ' to M, N, Z and PS, so those members' values must follow that order. A letter
                ' that is not a member name throws.
                Ccontrol_NIVELLANALISI.IndexCampo = (System.Enum.Parse(GetType(SYSADEX.Datasets.eNivellAnalisi), valor))
            End If
            If String.IsNullOrEmpty(valor) Then
                Ccontrol_NIVELLANALISI.ValorCampo = SYSADEX.Datasets.eNivellAnalisi.M.ToString

            End If
            ' ObtenirFilaLlibre checks for code 1 to turn this combo's index back into a level
            ' letter.
            Ccontrol_NIVELLANALISI.ValorCodigo = 1
            Me.wpItem.Children.Add(Ccontrol_NIVELLANALISI)
        Else
            ' Text control holding the value, the code as text and the subfield letter, which
            ' ObtenirFilaLlibre uses to build the $-prefixed value string.
            Dim cValor As New usrCampoValor
            cValor.idClauvalor = idClauValor
            cValor.idllibre = idLlibre
            cValor.txtCampo.Text = campo
            cValor.txtValor.Text = valor
            cValor.txtCodigo.Text = codigo.ToString()
            cValor.subItem = subItem
            Me.wpItem.Children.Add(cValor)
        End If
    End Sub

    ''' <summary>
    ''' For each stored row whose CLAU equals codigo, this looks up subfields A to F of that code in
    ''' the metadata. For each letter that has a row, it adds a control whose value is read from the
    ''' stored row's XML by LlegirValorTagXML. Several matching rows produce several groups, in list
    ''' order.
    ''' </summary>
    Private Sub ObtenirSubItems(ByVal dsMetadadesCampsMarc As DSTCampsSysadexLlibre, ByVal lLlibresClauValor As List(Of LLIBRE_CLAU_VALOR), ByVal codigo As Double, ByVal valorVacio As Boolean)
        Dim iCodigo As Integer
        ' The conversion from Double to Integer rounds; the subfield lookup key takes an integer
        ' code.
        iCodigo = codigo
        For Each ClauValor As LLIBRE_CLAU_VALOR In lLlibresClauValor
            Dim valor As String = String.Empty

            If ClauValor.CLAU = codigo Then 'Modificamos el registro que encontramos.
                valor = ClauValor.VALOR
                Dim dFilaSCamp As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow
                Dim dFilaSCampB As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow
                Dim dFilaSCampC As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow
                Dim dFilaSCampD As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow
                Dim dFilaSCampE As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow
                Dim dFilaSCampF As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow

                'Obtener nombre del campo para el texto raónico.
                dFilaSCamp = dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(iCodigo, "A")
                If (dFilaSCamp IsNot Nothing) Then 'Mientras haya algo
                    Dim valorA As String = String.Empty
                    ' valorVacio True leaves valorA empty instead of reading it from the row's
                    ' XML.
                    If valorVacio = False Then
                        valorA = TransformadorDadesLlibres.LlegirValorTagXML(valor, dFilaSCamp.NUM_CAMP, dFilaSCamp.SUBCAMP.ToString())
                    End If
                    ' For code 654 an empty A subfield gets no control at all, while the other
                    ' letters still get theirs.
                    If codigo = 654 AndAlso String.IsNullOrEmpty(valorA) Then
                        'nop no hacemos nada
                    Else
                        ' The subfield's own NUM_CAMP is passed as codigo, so CrearCampValor picks
                        ' the control type from the subfield row's code.
                        CrearCampValor(ClauValor.ID_LLIBRE, ClauValor.ID_CLAU_VALOR, dFilaSCamp.DESCRIPCIO, valorA, dFilaSCamp.NUM_CAMP, dFilaSCamp.SUBCAMP, False, True, True)
                    End If
                End If

                dFilaSCampB = dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(iCodigo, "B")
                If (dFilaSCampB IsNot Nothing) Then 'Mientras haya algo
                    Dim valorB As String = String.Empty
                    If valorVacio = False Then
                        valorB = TransformadorDadesLlibres.LlegirValorTagXML(valor, dFilaSCampB.NUM_CAMP, dFilaSCampB.SUBCAMP.ToString())
                    End If
                    CrearCampValor(ClauValor.ID_LLIBRE, ClauValor.ID_CLAU_VALOR, dFilaSCampB.DESCRIPCIO, valorB, dFilaSCampB.NUM_CAMP, dFilaSCampB.SUBCAMP, False, True, True)
                End If

                dFilaSCampC = dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(iCodigo, "C")
                If (dFilaSCampC IsNot Nothing) Then 'Mientras haya algo
                    Dim valorC As String = String.Empty
                    valorC = TransformadorDadesLlibres.LlegirValorTagXML(valor, dFilaSCampC.NUM_CAMP, dFilaSCampC.SUBCAMP.ToString())
                    CrearCampValor(ClauValor.ID_LLIBRE, ClauValor.ID_CLAU_VALOR, dFilaSCampC.DESCRIPCIO, valorC, dFilaSCampC.NUM_CAMP, dFilaSCampC.SUBCAMP, False, True, True)
                End If

                dFilaSCampD = dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(iCodigo, "D")
                If (dFilaSCampD IsNot Nothing) Then 'Mientras haya algo
                    Dim valorD As String = String.Empty
                    If valorVacio = False Then
                        valorD = TransformadorDadesLlibres.LlegirValorTagXML(valor, dFilaSCampD.NUM_CAMP, dFilaSCampD.SUBCAMP.ToString())
                    End If
                    CrearCampValor(ClauValor.ID_LLIBRE, ClauValor.ID_CLAU_VALOR, dFilaSCampD.DESCRIPCIO, valorD, dFilaSCampD.NUM_CAMP, dFilaSCampD.SUBCAMP, False, True, True)
                End If

                dFilaSCampE = dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(iCodigo, "E")
                If (dFilaSCampE IsNot Nothing) Then 'Mientras haya algo
                    Dim valorE As String = String.Empty
                    If valorVacio = False Then
                        valorE = TransformadorDadesLlibres.LlegirValorTagXML(valor, dFilaSCampE.NUM_CAMP, dFilaSCampE.SUBCAMP.ToString())
                    End If
                    CrearCampValor(ClauValor.ID_LLIBRE, ClauValor.ID_CLAU_VALOR, dFilaSCampE.DESCRIPCIO, valorE, dFilaSCampE.NUM_CAMP, dFilaSCampE.SUBCAMP, False, True, True)
                End If

                dFilaSCampF = dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(iCodigo, "F")
                If (dFilaSCampF IsNot Nothing) Then 'Mientras haya algo
                    Dim valorF As String = String.Empty
                    If valorVacio = False Then
                        valorF = TransformadorDadesLlibres.LlegirValorTagXML(valor, dFilaSCampF.NUM_CAMP, dFilaSCampF.SUBCAMP.ToString())
                    End If
                    CrearCampValor(ClauValor.ID_LLIBRE, ClauValor.ID_CLAU_VALOR, dFilaSCampF.DESCRIPCIO, valorF, dFilaSCampF.NUM_CAMP, dFilaSCampF.SUBCAMP, False, True, True)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds one empty control per subfield row whose NUM_CAMP equals codigo, in the table's row
    ''' order, with idClauValor 0 so none of them is tied to a stored row.
    ''' </summary>
    Private Sub ObtenirSubItemsBuits(ByVal dsMetadadesCampsMarc As DSTCampsSysadexLlibre, ByVal lLlibresClauValor As List(Of LLIBRE_CLAU_VALOR), ByVal idLlibre As Long, ByVal codigo As Double)
        For Each itemsSubCamps As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow In dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre
            If codigo = itemsSubCamps.NUM_CAMP Then 'Modificamos el registro que encontramos.
                Dim valor As String = String.Empty
                CrearCampValor(idLlibre, 0, itemsSubCamps.DESCRIPCIO, valor, itemsSubCamps.NUM_CAMP, itemsSubCamps.SUBCAMP, False, True, True)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds the field's heading from CAMPS_SYSADEXLlibre with the flags stored by CrearItem. With
    ''' _mostrarValor False it becomes only a label.
    ''' </summary>
    Private Sub ObtenirReplicable(ByVal dsMetadadesCampsMarc As DSTCampsSysadexLlibre, ByVal lLlibresClauValor As List(Of LLIBRE_CLAU_VALOR), ByVal codigo As Double)
        For Each itemSubCamps As DSTCampsSysadexLlibre.CAMPS_SYSADEXLlibreRow In dsMetadadesCampsMarc.CAMPS_SYSADEXLlibre
            If codigo = itemSubCamps.NUM_CAMP Then 'Modificamos el registro que encontramos.
                Dim valor As String = String.Empty
                ' Uses the flags stored by CrearItem, not arguments, so the heading follows
                ' whatever state the last CrearItem call left; ids are 0 and the subfield letter
                ' is empty.
                CrearCampValor(0, 0, itemSubCamps.DESCRIPCIO, valor, itemSubCamps.NUM_CAMP, "", _esReplicable, _esSubItem, _mostrarValor)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the record's key-value rows from the panel in three passes over wpItem: combos,
    ''' then date pickers, then text controls. Each pass adds rows to lsLlibres.LLIBRE_CLAU_VALOR
    ''' through AfegirFilaLlibre. The variable valor is shared by all three passes and is not
    ''' cleared between them.
    ''' </summary>
    Public Sub ObtenirFilaLlibre(ByRef lsLlibres As Model.LLIBRE, ByVal IdLLibre As Long)
        Dim lLlibresClauValor As New List(Of LLIBRE_CLAU_VALOR)
        Dim hlpClauValor As New LLIBRE_CLAU_VALOR
        Dim esNivellAnalisi As Boolean = True
        Dim ctCampValor As New usrCampoValor
        Dim ctCampData As New usrDatePicker
        Dim ctCampCBox As New usrCbox
        Dim valor As String = String.Empty
        Dim filaSubCampsMarc As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow = Nothing
        Dim filaCampsMarc As DSTCampsSysadexLlibre.CAMPS_SYSADEXLlibreRow = Nothing

        For Each control As Controls.Control In wpItem.Children
            Dim ctCBoxCamp As usrCbox
            ctCBoxCamp = TryCast(control, usrCbox)
            If Not ctCBoxCamp Is Nothing Then
                filaCampsMarc = _dsMetadadesCampsMarc.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(1)
                hlpClauValor.ID_LLIBRE = IdLLibre
                If Not String.IsNullOrEmpty(ctCBoxCamp.ValorCodigo) Then
                    hlpClauValor.CLAU = CType(ctCBoxCamp.ValorCodigo, Integer)
                End If
                ' Code 9999 marks the type combo; finding it sets esNivellAnalisi False for this
                ' row and every later one.
                If CType(ctCBoxCamp.ValorCodigo, Integer) = 9999 Then
                    esNivellAnalisi = False
                End If
                ' For code 1 the index becomes the level letter: 0 M, 1 N, 2 Z, 3 PS, and any
                ' other index stays as its number in text. All other combos store ValorCampo.
                If Not String.IsNullOrEmpty(ctCBoxCamp.ValorCodigo) AndAlso hlpClauValor.CLAU = 1 Then
                    If Not String.IsNullOrEmpty(ctCBoxCamp.ValorCodigo) Then
                        valor = ctCBoxCamp.IndexCampo
                        If ctCBoxCamp.IndexCampo = 0 Then
                            valor = SYSADEX.Datasets.eNivellAnalisi.M.ToString
                        End If
                        If ctCBoxCamp.IndexCampo = 1 Then
                            valor = SYSADEX.Datasets.eNivellAnalisi.N.ToString
                        End If
                        If ctCBoxCamp.IndexCampo = 2 Then
                            valor = SYSADEX.Datasets.eNivellAnalisi.Z.ToString
                        End If
                        If ctCBoxCamp.IndexCampo = 3 Then
                            valor = SYSADEX.Datasets.eNivellAnalisi.PS.ToString
                        End If
                    End If
                Else
                    valor = ctCBoxCamp.ValorCampo
                End If
                ' filaSubCampsMarc is still Nothing during this pass, so combo values are stored
                ' as plain text, not XML.
                AfegirFilaLlibre(lsLlibres, filaSubCampsMarc, hlpClauValor, esNivellAnalisi, valor, "1")
                ' The row just added is in the list; the next one needs its own object.
                hlpClauValor = New LLIBRE_CLAU_VALOR

            End If
        Next

        For Each control As Controls.Control In wpItem.Children
            ctCampData = TryCast(control, usrDatePicker)
            If Not ctCampData Is Nothing Then
                Try
                    ' A picker with no selected date makes this conversion throw, and the empty
                    ' Catch then skips that picker without writing a row for it.
                    Dim dataSeleccionada As Date = CType(ctCampData.dtData.SelectedDate, Date)
                    filaCampsMarc = _dsMetadadesCampsMarc.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(TransformadorDadesLlibres.CAMP_DATA_ENTRADA)
                    hlpClauValor.ID_LLIBRE = IdLLibre
                    hlpClauValor.CLAU = TransformadorDadesLlibres.CAMP_DATA_ENTRADA
                    ' Month 3 and day 7 become 03 and 07 after the year padded to four digits,
                    ' giving the eight-character layout that CrearCampValor slices apart again.
                    valor = dataSeleccionada.Year.ToString.PadLeft(4, "0") & dataSeleccionada.Month.ToString().PadLeft(2, "0") & dataSeleccionada.Day.ToString().PadLeft(2, "0")
                    ' filaSubCampsMarc is still Nothing here too, so the date string is stored as
                    ' it is.
                    AfegirFilaLlibre(lsLlibres, filaSubCampsMarc, hlpClauValor, esNivellAnalisi, valor, "2")
                    hlpClauValor = New LLIBRE_CLAU_VALOR
                Catch ex As Exception

                End Try
            End If
        Next

        Dim enviarTotHuit As Boolean = False
        For Each control As Controls.Control In wpItem.Children
            ctCampValor = TryCast(control, usrCampoValor)
            If Not ctCampValor Is Nothing Then
                ' Every text control's code must have a CAMPS_SYSADEXLlibre row. Without one,
                ' filaCampsMarc is Nothing and the ES_REPLICABLE check throws.
                filaCampsMarc = _dsMetadadesCampsMarc.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(ctCampValor.ValorCodigo)
                'Tenim un problema aquí. Donat que el UI, me crea una fila repetida, ja que si té que representar una etiqueta i un subcamp, hi haurà n files representatives.
                'La primera vegada hem d'obtenir el {$|A} Els següents hem d'afegir unes noves files.
                If filaCampsMarc.ES_REPLICABLE AndAlso ctCampValor.subItem = "A" AndAlso Not String.IsNullOrEmpty(valor) Then
                    ' A replicable field's next group begins at its A subfield: the text gathered
                    ' so far is written as one row, and a fresh row for the same code starts
                    ' collecting.
                    AfegirFilaLlibre(lsLlibres, filaSubCampsMarc, hlpClauValor, esNivellAnalisi, valor, ctCampValor.ValorCodigo)
                    hlpClauValor = New LLIBRE_CLAU_VALOR
                    hlpClauValor.ID_LLIBRE = IdLLibre
                    hlpClauValor.CLAU = ctCampValor.ValorCodigo
                    valor = String.Empty 'Com que cambiem de etiqueta, hem de permetre que es torni a buidar.
                End If
                hlpClauValor.ID_LLIBRE = IdLLibre
                hlpClauValor.CLAU = ctCampValor.ValorCodigo
                ' The subfield row found here stays set after the loop and decides, in
                ' AfegirFilaLlibre, whether the last gathered value is wrapped as XML.
                filaSubCampsMarc = _dsMetadadesCampsMarc.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(ctCampValor.ValorCodigo, ctCampValor.subItem)
                'Fac la comprobacio de si filaSubCampsMarc=Nothing que abans es feia sota reemplçam $a per Intrans i s'esperava a que fóra Nothing per obtenir els registres
                If filaSubCampsMarc IsNot Nothing AndAlso Not String.IsNullOrEmpty(ctCampValor.ValorCampo) Then
                    ' Subfields A then B with values X and Y build $AX$BY, which
                    ' CrearXmlCampoValor later splits back into an A node and a B node.
                    valor = valor + "$" & ctCampValor.subItem & ctCampValor.ValorCampo
                Else
                    ' With no matching subfield row, or with an empty value, the text is appended
                    ' without a prefix; an empty ValorCampo adds nothing.
                    valor = valor + ctCampValor.ValorCampo
                End If
            End If
        Next

        ' ctCampValor holds the cast of the panel's last child, so the gathered text is written
        ' only when that last child is a text control.
        If Not ctCampValor Is Nothing Then
            AfegirFilaLlibre(lsLlibres, filaSubCampsMarc, hlpClauValor, esNivellAnalisi, valor, ctCampValor.ValorCodigo)
        End If

    End Sub
    ''' <summary>
    ''' Returns the index of the first combo marked 9999 plus 1, undoing the minus 1 in
    ''' CrearItemTipus; when no such combo exists it returns False and 0.
    ''' </summary>
    Public Function ObtenerTipusSuport(ByVal IdLLibre As Long, ByRef tipusSuport As Integer) As Boolean
        Dim ctCampCBox As New usrCbox
        tipusSuport = 0
        For Each control As Controls.Control In wpItem.Children
            ctCampCBox = TryCast(control, usrCbox)
            If Not ctCampCBox Is Nothing AndAlso Not String.IsNullOrEmpty(ctCampCBox.ValorCodigo) AndAlso ctCampCBox.ValorCodigo = 9999 Then
                tipusSuport = ctCampCBox.IndexCampo + 1
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same lookup as ObtenerTipusSuport for the combo marked 9998, with its index returned
    ''' unchanged.
    ''' </summary>
    Public Function ObtenerTipusDomini(ByVal IdLLibre As Long, ByRef tipusDomini As Integer) As Boolean
        Dim ctCampCBox As New usrCbox
        tipusDomini = 0
        For Each control As Controls.Control In wpItem.Children
            ctCampCBox = TryCast(control, usrCbox)
            If Not ctCampCBox Is Nothing AndAlso Not String.IsNullOrEmpty(ctCampCBox.ValorCodigo) AndAlso ctCampCBox.ValorCodigo = 9998 Then
                tipusDomini = ctCampCBox.IndexCampo
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' An empty value still produces a row. The value goes through CrearXmlCampoValor, keyed by
    ''' ValorCodigo, only when filaSubCampsMarc is set. Otherwise it is stored as plain text.
    ''' </summary>
    Private Sub AfegirFilaLlibre(ByRef lsLlibres As Model.LLIBRE, ByRef filaSubCampsMarc As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow, ByVal nouCamp As LLIBRE_CLAU_VALOR, ByVal afegirControl As Boolean, ByVal valorClauValor As String, ByVal ValorCodigo As String)
        If String.IsNullOrEmpty(valorClauValor) Then
            afegirControl = False
        End If
        If Not filaSubCampsMarc Is Nothing Then
            valorClauValor = CrearXmlCampoValor(ValorCodigo, valorClauValor) 'Ara ja no cal transformar-ho a XML aquí, fem un mètode per contruirlo segons el valor de les Subcampos.
        End If
        nouCamp.VALOR = valorClauValor 'Creamos el XML
        lsLlibres.LLIBRE_CLAU_VALOR.Add(nouCamp)
    End Sub

    ''' <summary>
    ''' Builds XML through GestorXML, rooted at clau. Text containing $ is split on it, and the
    ''' first letter of each piece, A to F, names the node that holds the rest of the piece. A piece
    ''' starting with Z goes to a node named Mine. Pieces starting with any other letter are
    ''' dropped, as is the empty piece before the first $. Text without $ becomes a single A node.
    ''' Letters match in either case, so $ax$Bz gives A holding x and B holding z.
    ''' </summary>
    Private Function CrearXmlCampoValor(ByVal clau As String, ByVal subitems As String) As String
        Dim gXml As New GestorXML()
        gXml.CrearXML(clau)
        If subitems.ToUpper().Contains("$") Then
            'per defecte tenim un vector de 2 camps.
            Dim cadena As String() = subitems.Split("$"c)
            For Each itemCadena As String In cadena
                If itemCadena.ToUpper().StartsWith("A") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("A", itemCadena)
                ElseIf itemCadena.ToUpper().StartsWith("B") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("B", itemCadena)
                ElseIf itemCadena.ToUpper().StartsWith("C") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("C", itemCadena)
                ElseIf itemCadena.ToUpper().StartsWith("D") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("D", itemCadena)
                ElseIf itemCadena.ToUpper().StartsWith("E") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("E", itemCadena)
                ElseIf itemCadena.ToUpper().StartsWith("F") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("F", itemCadena)
                ElseIf itemCadena.ToUpper().StartsWith("Z") Then
                    itemCadena = itemCadena.Remove(0, 1)
                    gXml.CrearNodo("Mine", itemCadena)
                End If
            Next
        Else
            gXml.CrearNodo("A", subitems)
        End If

        Return gXml.ObtenerXML()
    End Function


    ''' <summary>
    ''' Produces one small XML string per text control, in panel order, with both the root and the
    ''' child named by that control's NombreCampo.
    ''' </summary>
    Public Function ObtenerCampoValor() As List(Of String)
        Dim lstXmlCampoValor As New List(Of String)
        Dim xml As String
        For Each control As Controls.Control In wpItem.Children
            Dim campoValor As usrCampoValor = TryCast(control, usrCampoValor)
            If Not campoValor Is Nothing Then
                xml = CrearXML(campoValor.NombreCampo, campoValor.NombreCampo, campoValor.ValorCampo)
                lstXmlCampoValor.Add(xml)
                Debug.WriteLine(xml)
            End If
        Next
        Return lstXmlCampoValor
    End Function
    ''' <summary>
    ''' Writes Campo as the root, Nodo inside it holding valor, indented by four spaces, and returns
    ''' the result as text; WriteString escapes characters such as &lt; and &amp;. With all three
    ''' set to T and x, the result is &lt;T&gt;, then a line break, then four spaces and
    ''' &lt;T&gt;x&lt;/T&gt;, then a line break and &lt;/T&gt;. A fresh stream and writer on each
    ''' call keep earlier output out of the result.
    ''' </summary>
    Public Function CrearXML(ByVal Campo As String, ByVal Nodo As String, ByVal valor As String) As String

        memory_stream = New IO.MemoryStream()
        xml_text_writer = New XmlTextWriter(memory_stream, System.Text.Encoding.UTF8)

        ' Make XML easier to read.
        xml_text_writer.Formatting = Formatting.Indented
        xml_text_writer.Indentation = 4

        ' Start the document.
        xml_text_writer.WriteStartDocument(True)

        ' Write the root element.
        xml_text_writer.WriteStartElement(Campo)

        ' Write the items.
        xml_text_writer.WriteStartElement(Nodo)
        xml_text_writer.WriteString(valor)
        xml_text_writer.WriteEndElement()
        xml_text_writer.WriteEndElement()

        ' Finish the document.
        xml_text_writer.WriteEndDocument()
        ' Flush pushes the writer's buffered output into the stream before it is read.
        xml_text_writer.Flush()

        Dim xmlString As String

        ' Read the result.
        Dim stream_reader As New IO.StreamReader(memory_stream)
        ' Rewinding is needed after writing; without it ReadToEnd would start at the end and
        ' return nothing.
        memory_stream.Seek(0, IO.SeekOrigin.Begin)
        ' Because the writer uses UTF8, a byte-order mark comes first; StreamReader detects and
        ' skips it, so the text starts at the declaration.
        xmlString = stream_reader.ReadToEnd()

        ' Close.
        xml_text_writer.Close()

        ' The 57 characters are the declaration line written by WriteStartDocument(True), with its
        ' encoding and standalone attributes, plus the line break that Indented formatting puts
        ' after it, so the returned text starts at the root element.
        xmlString = xmlString.Remove(0, 57)

        Return xmlString
    End Function

End Class
