Imports System.Collections.Generic
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Documents
Imports System.Windows.Input
Imports SYSADEX.Model


Partial Public Class usrEditPersona
    Inherits UserControl

    ' Objectes propietaris
    Private lsPersones As List(Of PERSONA)
    ''' <summary>
    ''' Nothing means the control is adding a new person. After GuardarCanvisPersona reaches the
    ''' save step, this holds the object that was saved.
    ''' </summary>
    Private filaAEditar As PERSONA
    ''' <summary>
    ''' Created only when GuardarCanvisPersona first needs it, then reused for both the duplicate
    ''' lookup and the save.
    ''' </summary>
    Private persones As SYSADEX.InterficieNegoci.clsPersones

    ' Persona Editada
    Public ReadOnly Property PersonaEditada() As PERSONA
        Get
            ' Returns the object given to EstablirPersona for an edit, or the newly built PERSONA
            ' once a new person reaches the save step. Returns Nothing before that.
            Return filaAEditar
        End Get
    End Property

    ''' <summary>
    ''' Call this before GuardarCanvisPersona. A Nothing fila prepares an empty form for a new
    ''' person; otherwise the fields are filled from fila and the identity and role boxes are
    ''' locked.
    ''' </summary>
    Public Sub EstablirPersona(ByVal ls As List(Of PERSONA), ByRef fila As PERSONA)
        lsPersones = ls
        filaAEditar = fila

        If (filaAEditar IsNot Nothing) Then
            ' Disabling the ID box also turns off the NIF format check in GuardarCanvisPersona,
            ' which tests txtIdPersona.IsEnabled.
            txtIdPersona.IsEnabled = False
            ' The role boxes are locked, but saving still reads chkEsDocumentalista, so the role
            ' shown here is the role written back.
            chkEsUsuari.IsEnabled = False
            chkEsDocumentalista.IsEnabled = False
            chkEsNif.IsEnabled = False
            chkEsAltres.IsEnabled = False
            txtNomPersona.Focus()
        Else
            txtIdPersona.Focus()
        End If

        If (filaAEditar IsNot Nothing) Then
            ' Any ROL other than Documentalista checks the usuari box instead. Saving then writes
            ' Registrat for that role.
            If (filaAEditar.ROL = Datasets.eTipusUsuari.Documentalista) Then
                chkEsDocumentalista.IsChecked = True
            Else
                chkEsUsuari.IsChecked = True
            End If
            txtIdPersona.Text = filaAEditar.NIF_PASS
            txtNomPersona.Text = filaAEditar.NOM
            ' A Nothing MOT_PASS leaves the box empty, so the save refuses until a password is
            ' typed.
            If fila.MOT_PASS IsNot Nothing Then txtPwd.Text = fila.MOT_PASS Else txtPwd.Text = ""
            txtCognomsPersona.Text = filaAEditar.COGNOMS
            ' TELEFON and CP are shown only when they hold a value. An empty EMAIL or ADRECA
            ' leaves its box as it was.
            If filaAEditar.TELEFON.HasValue Then txtTelefon.Text = filaAEditar.TELEFON.ToString
            If Not String.IsNullOrEmpty(filaAEditar.EMAIL) Then txtEMailPersona.Text = filaAEditar.EMAIL
            If Not String.IsNullOrEmpty(filaAEditar.ADRECA) Then txtAdrecaPersona.Text = filaAEditar.ADRECA
            If filaAEditar.CP.HasValue Then txtCodiPostal.Text = filaAEditar.CP.ToString
        End If

    End Sub

    ' Recupera els valors dels controls i els grava
    Public Function GuardarCanvisPersona() As Boolean
        Dim pers As PERSONA
        Dim persList As List(Of PERSONA)
        Dim u As Utils
        Dim llistatPers As List(Of PERSONA)

        ' Checks run in order and stop at the first failure, showing its message and returning
        ' False with no object changed.
        If txtIdPersona.Text.Trim = String.Empty Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr1, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        End If
        ' Emptiness is judged on trimmed text, but the length limits count untrimmed text. The
        ' password allows 8 characters, the name 25 and the surnames 50. For example, " abcdefgh"
        ' has 9 characters and fails.
        If txtPwd.Text.Trim = String.Empty OrElse txtPwd.Text.Length > 8 Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr2, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        End If
        If txtNomPersona.Text.Trim = String.Empty OrElse txtNomPersona.Text.Length > 25 Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr3, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        End If
        If txtCognomsPersona.Text.Trim = String.Empty OrElse txtCognomsPersona.Text.Length > 50 Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr4, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        End If
        If txtEMailPersona.Text.Trim = String.Empty Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr5, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        Else
            If Not String.IsNullOrEmpty(txtEMailPersona.Text.Trim) Then
                u = New Utils
                ' IsValidEmail converts the domain through IdnMapping before matching it against
                ' its pattern.
                If Not u.IsValidEmail(txtEMailPersona.Text.Trim) Then
                    MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr6, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
                    Return False
                End If
            End If
        End If
        ' El telèfon i el codi postal són opcionals: només es comprova el valor que s'hi escrigui.
        If txtTelefon.Text.Trim <> String.Empty AndAlso (Not IsNumeric(txtTelefon.Text.Trim) OrElse txtTelefon.Text.Length > 9) Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr7, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        End If
        ' The postcode allows at most 5 characters and the phone at most 9, both counted on
        ' untrimmed text.
        If txtCodiPostal.Text.Trim <> String.Empty AndAlso (Not IsNumeric(txtCodiPostal.Text.Trim) OrElse txtCodiPostal.Text.Length > 5) Then
            MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr8, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
            Return False
        End If
        ' The IIf gives False for an edit (ID box disabled). Otherwise it gives chkEsNif's state,
        ' and a Nothing IsChecked converts to False. So only a new person marked as NIF gets the
        ' format check.
        If CBool(IIf(txtIdPersona.IsEnabled = False, False, chkEsNif.IsChecked)) Then
            u = New Utils
            If Not u.isValidNIF(txtIdPersona.Text.Trim) Then
                MessageBox.Show(My.Resources.erLanguage.usrEditPersonaErr9, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
                Return False
            End If
        End If

        ' Hem de comprovar que no existeix per no fer un duplicat
        If filaAEditar Is Nothing Then
            llistatPers = New List(Of PERSONA)

            If persones Is Nothing Then persones = New SYSADEX.InterficieNegoci.clsPersones
            Try
                Me.Cursor = Cursors.Wait
                ' The lookup result, which may be Nothing, becomes the list's only item.
                ' llistatPers(0) is therefore non-Nothing exactly when the ID is already taken.
                llistatPers.Add(persones.DonaPersonaPerId(txtIdPersona.Text.Trim))
            Catch ex As Exception
                Throw
            Finally
                ' The cursor is restored even when the lookup throws, and the exception still
                ' reaches the caller.
                Me.Cursor = Cursors.Arrow
            End Try
            If llistatPers(0) IsNot Nothing Then
                MessageBox.Show(My.Resources.erLanguage.ursEditPersonaErr10, My.Resources.erLanguage.usrEditPerona, MessageBoxButton.OK, MessageBoxImage.Information)
                Return False
            End If

            ' Generem un nou objecte
            pers = New PERSONA
            ' Estat Nou tells ActualitzaPersones to insert this person. An edited object keeps
            ' whatever Estat it already has.
            pers.Estat = SYSADEX.Model.ObjecteAmbEstat.EnumEstat.Nou
            pers.NIF_PASS = txtIdPersona.Text.Trim
            pers.MOT_PASS = txtPwd.Text.Trim
        Else
            ' Es tracta d'una modificació.
            pers = filaAEditar
        End If

        ' Continuem recuperant els camps que podem modificar.
        If chkEsDocumentalista.IsChecked Then
            ' IsChecked is nullable, and Nothing falls to the Else branch, giving Registrat.
            pers.ROL = Datasets.eTipusUsuari.Documentalista
        Else
            pers.ROL = Datasets.eTipusUsuari.Registrat
        End If
        pers.NOM = txtNomPersona.Text.Trim
        pers.MOT_PASS = txtPwd.Text.Trim
        pers.COGNOMS = txtCognomsPersona.Text.Trim
        ' Blank phone and postcode become Nothing. Blank email and address become empty strings,
        ' which EstablirPersona also treats as absent. The phone is parsed as Int32 and then
        ' widened to Long.
        If Not txtTelefon.Text.Trim = String.Empty Then pers.TELEFON = CLng(Convert.ToInt32(txtTelefon.Text.Trim())) Else pers.TELEFON = Nothing
        If txtEMailPersona.Text.Trim = String.Empty Then pers.EMAIL = "" Else pers.EMAIL = txtEMailPersona.Text.Trim
        If txtAdrecaPersona.Text.Trim = String.Empty Then pers.ADRECA = "" Else pers.ADRECA = txtAdrecaPersona.Text.Trim
        If Not txtCodiPostal.Text.Trim = String.Empty Then pers.CP = Convert.ToInt32(txtCodiPostal.Text.Trim()) Else pers.CP = Nothing
        ' From here PersonaEditada returns this object. Any later save on the same control takes
        ' the modification path.
        filaAEditar = pers

        ' Finalment, grabem els canvis
        persList = New List(Of PERSONA)
        ' ActualitzaPersones takes a list, and here it always holds exactly one person.
        persList.Add(pers)
        If persones Is Nothing Then persones = New SYSADEX.InterficieNegoci.clsPersones
        Try
            Me.Cursor = Cursors.Wait
            persones.ActualitzaPersones(persList)
        Catch ex As Exception
            Throw
        Finally
            Me.Cursor = Cursors.Arrow
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Every caption comes from the erLanguage resources when the control loads, so the labels
    ''' follow the resource culture.
    ''' </summary>
    Private Sub usrEditPersona_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        chkEsDocumentalista.Content = My.Resources.erLanguage.usrEditPersonaDocu
        chkEsUsuari.Content = My.Resources.erLanguage.usrEditPersonaUsu
        Identificacio.Text = My.Resources.erLanguage.usrBuscadorPersonIdentificacio
        MotPas.Text = My.Resources.erLanguage.usrEditPersonaMotPas
        chkEsNif.Content = My.Resources.erLanguage.usrEditPersonaNif
        chkEsAltres.Content = My.Resources.erLanguage.usrEditPersonaAltres
        Nom.Text = My.Resources.erLanguage.usrBuscadorPersonNom
        Cognom.Text = My.Resources.erLanguage.usrBuscadorPersonCognom
        DadesOp.Text = My.Resources.erLanguage.usrEditPersonaDadesOp
        Telf.Text = My.Resources.erLanguage.usrBuscadorPersonTelf
        eMail.Text = My.Resources.erLanguage.usrEditPersonaEMail
        Adreca.Text = My.Resources.erLanguage.usrBuscadorPersonAdreca
        CP.Text = My.Resources.erLanguage.usrBuscadorPersoncp
    End Sub
End Class
