' Edits a single person row inside a DSTPersones, either an existing row or a new one.
' EstablirPersona must be called first: it stores the dataset and row that GuardarCanvisPersona
' later writes to, and a Nothing row switches every later step into creation mode.
' GuardarCanvisPersona validates the boxes, builds or reuses the row, and sends the whole dataset
' through the shared clsPersones instance. CancelarCanvisPersona undoes in-memory edits to an
' existing row.
Imports System.Windows
Imports Gartetra.Datos.Datasets
Imports Gartetra.InterfazNegocio


Public Class usrEditPersona

    Private dsPersones As DSTPersones
    Private filaAEditar As DSTPersones.PERSONESRow
    ''' <summary>
    ''' One business object is reused for both the duplicate check and the save.
    ''' </summary>
    Private persones As New clsPersones

    Public Sub EstablirPersona(ByVal ds As DSTPersones, ByVal fila As DSTPersones.PERSONESRow)

        dsPersones = ds
        filaAEditar = fila

        'S1.- comprobar si es un alta o una modificación
        If Not filaAEditar Is Nothing Then
            ' The identifier is locked when editing because saving writes NIF_PASS only to new
            ' rows, so a changed value here would be ignored.
            txtIdPersona.IsEnabled = False
            txtNomPersona.Focus()
        Else
            txtIdPersona.Focus()
        End If

        'S2.- establecer els controls
        If Not filaAEditar Is Nothing Then
            txtIdPersona.Text = filaAEditar.NIF_PASS
            txtNomPersona.Text = filaAEditar.NOM
            txtCognomsPersona.Text = filaAEditar.COGNOMS
            ' Optional columns are read only when not null, since reading a null typed column
            ' throws; otherwise the matching boxes keep their current text.
            If Not filaAEditar.IsTELEFONNull Then
                txtTelefon.Text = filaAEditar.TELEFON.ToString
            End If
            If Not filaAEditar.IsEMAILNull Then
                txtEMailPersona.Text = filaAEditar.EMAIL
            End If
            If Not filaAEditar.IsADRECANull Then
                txtAdrecaPersona.Text = filaAEditar.ADRECA
            End If
            If Not filaAEditar.IsCPNull Then
                txtCodiPostal.Text = filaAEditar.CP.ToString
            End If
        End If

    End Sub

    Public Function GuardarCanvisPersona() As Boolean

        'Comprovar que tots els camps obligatoris estiguin emplenats
        If Me.txtIdPersona.Text.Trim = String.Empty Then
            MessageBox.Show("S'ha d'omplir el NIF, passaport o núm. Seguretat social que identifiqui a la persona", "Edició de persona", MessageBoxButton.OK, MessageBoxImage.Asterisk)
            Return False
        End If
        If Me.txtNomPersona.Text.Trim = String.Empty Then
            MessageBox.Show("S'ha d'omplir el nom de la persona", "Edició de persona", MessageBoxButton.OK, MessageBoxImage.Asterisk)
            Return False
        End If
        If Me.txtCognomsPersona.Text.Trim = String.Empty Then
            MessageBox.Show("S'ha d'omplir els cognoms de la persona", "Edició de persona", MessageBoxButton.OK, MessageBoxImage.Asterisk)
            Return False
        End If
        ' El telèfon i el codi postal són opcionals, però si s'omplen han de ser números.
        Dim numero As Integer
        ' TryParse here guarantees the CInt calls below cannot fail. Values outside the Integer
        ' range, such as 3000000000, are rejected, and a postal code like 08001 is accepted but
        ' stored as 8001.
        If Me.txtTelefon.Text.Trim <> String.Empty AndAlso Not Integer.TryParse(Me.txtTelefon.Text.Trim, numero) Then
            MessageBox.Show("El telèfon ha de ser un número", "Edició de persona", MessageBoxButton.OK, MessageBoxImage.Asterisk)
            Return False
        End If
        If Me.txtCodiPostal.Text.Trim <> String.Empty AndAlso Not Integer.TryParse(Me.txtCodiPostal.Text.Trim, numero) Then
            MessageBox.Show("El codi postal ha de ser un número", "Edició de persona", MessageBoxButton.OK, MessageBoxImage.Asterisk)
            Return False
        End If

        'Crear la nova fila si cal
        Dim filaPersona As DSTPersones.PERSONESRow
        If filaAEditar Is Nothing Then
            'Comproba que la persona que es vol crear no existeixi
            Dim dsPersonaExistent As DSTPersones
            ' The duplicate check queries by the trimmed identifier, the same value that is stored
            ' in NIF_PASS below.
            dsPersonaExistent = persones.LlenaPersonesPorId(Me.txtIdPersona.Text.Trim)
            If dsPersonaExistent.PERSONES.Count > 0 Then
                MessageBox.Show("La persona especificada ja existeix, si vol modificar les seves dades primer seleccioni-la a la llista de persones", "Edició de persona", MessageBoxButton.OK, MessageBoxImage.Asterisk)
                Return False
            Else
                filaPersona = dsPersones.PERSONES.NewPERSONESRow
                filaPersona.NIF_PASS = Me.txtIdPersona.Text.Trim
            End If
        Else
            filaPersona = filaAEditar
        End If

        'Omplir les dades a la fila
        filaPersona.NOM = Me.txtNomPersona.Text.Trim
        filaPersona.COGNOMS = Me.txtCognomsPersona.Text.Trim
        ' An empty optional box sets its column to null, clearing any value an edited row had.
        If Me.txtTelefon.Text.Trim = String.Empty Then
            filaPersona.SetTELEFONNull()
        Else
            filaPersona.TELEFON = CInt(Me.txtTelefon.Text.Trim)
        End If
        If Me.txtEMailPersona.Text.Trim = String.Empty Then
            filaPersona.SetEMAILNull()
        Else
            filaPersona.EMAIL = Me.txtEMailPersona.Text.Trim
        End If
        If Me.txtAdrecaPersona.Text.Trim = String.Empty Then
            filaPersona.SetADRECANull()
        Else
            filaPersona.ADRECA = Me.txtAdrecaPersona.Text.Trim
        End If
        If Me.txtCodiPostal.Text.Trim = String.Empty Then
            filaPersona.SetCPNull()
        Else
            filaPersona.CP = CInt(Me.txtCodiPostal.Text.Trim)
        End If

        ' An edited row already belongs to the table; only a new row must be added before saving.
        If filaAEditar Is Nothing Then
            'Afegir la nova fila
            dsPersones.PERSONES.AddPERSONESRow(filaPersona)
        End If
        'Commit de la fila
        persones.ActualizaPersones(dsPersones)

        'Retornar l'èxit de l'operació
        Return True

    End Function

    Public Sub CancelarCanvisPersona()

        'Deshacer la sessió d'edició
        If Not filaAEditar Is Nothing Then
            ' RejectChanges restores the row's last accepted values. A new row needs nothing here
            ' because it is added to the table only after validation passes.
            filaAEditar.RejectChanges()
        End If

    End Sub

End Class
