' A WPF user control that shows one person's details in seven text boxes. EstablirPersona always
' clears every box through NetejarCamps before copying the row's fields. Passing Nothing therefore
' leaves an empty form, and values from a previously shown person never linger. On load, the field
' captions are set from localized resources.
Imports System.Windows

Public Class usrDadesPersona

    Public Sub New()

        ' Aquesta crida és obligatòria per al dissenyador.
        InitializeComponent()

    End Sub

    Public Sub NetejarCamps()
        txtIdPersona.Text = String.Empty
        txtNomPersona.Text = String.Empty
        txtCognomsPersona.Text = String.Empty
        txtTelefon.Text = String.Empty
        txtEMailPersona.Text = String.Empty
        txtAdrecaPersona.Text = String.Empty
        txtCodiPostal.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Optional fields are copied only when present. The nullable telephone and postal code need
    ''' HasValue, and e-mail and address must be non-empty, so a missing value keeps the blank that
    ''' NetejarCamps left.
    ''' </summary>
    Public Sub EstablirPersona(fila As SYSADEX.Model.PERSONA)
        NetejarCamps()
        If Not fila Is Nothing Then
            txtIdPersona.Text = fila.NIF_PASS
            txtNomPersona.Text = fila.NOM
            txtCognomsPersona.Text = fila.COGNOMS
            If fila.TELEFON.HasValue Then
                txtTelefon.Text = fila.TELEFON.ToString()
            End If
            If Not String.IsNullOrEmpty(fila.EMAIL) Then
                txtEMailPersona.Text = fila.EMAIL
            End If
            If Not String.IsNullOrEmpty(fila.ADRECA) Then
                txtAdrecaPersona.Text = fila.ADRECA
            End If
            If fila.CP.HasValue Then
                txtCodiPostal.Text = fila.CP.ToString()
            End If
        End If
    End Sub

    Private Sub usrDadesPersona_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        lblIdentificacio.Text = My.Resources.erLanguage.usrBuscadorPersonIdentificacio
        Nom.Text = My.Resources.erLanguage.usrBuscadorPersonNom
        cognom.Text = My.Resources.erLanguage.usrBuscadorPersonCognom
        telefon.Text = My.Resources.erLanguage.usrBuscadorPersonTelf
        eMail.Text = My.Resources.erLanguage.frmLlistaPersonesEmail
        Adreca.Text = My.Resources.erLanguage.usrBuscadorPersonAdreca
        cp.Text = My.Resources.erLanguage.usrBuscadorPersoncp
    End Sub

End Class
