' A WPF user control that gathers person-search criteria (identifier, name, surnames) and returns
' each box's text after passing it through Utils.trataAsteriscTexteBusqueda with 0. On load it
' sets its captions from localized resources. When the role stored in settings is Registrat, it
' fills the three boxes with the identity values from settings and disables them, which pins the
' search to that user. The clear button follows the same role rule.
Imports System.Windows

Public Class usrDadesBuscarPersones

    Public Sub New()

        ' Aquesta crida és obligatòria per al dissenyador.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Results come back through the ByRef arguments, not a return value, so the caller's three
    ''' variables are overwritten on every call.
    ''' </summary>
    Public Sub OmplirDadesBuscarPersones(ByRef strId As String, ByRef strNom As String, ByRef strCognoms As String)
        strId = Utils.trataAsteriscTexteBusqueda(txtIdPersona.Text, 0)
        strNom = Utils.trataAsteriscTexteBusqueda(txtNomPersona.Text, 0)
        strCognoms = Utils.trataAsteriscTexteBusqueda(txtCognomsPersona.Text, 0)
    End Sub

    ''' <summary>
    ''' A registered user's boxes are disabled after load, so clearing restores the settings values
    ''' instead of blanking them. Otherwise the criteria would stay empty and could not be retyped.
    ''' </summary>
    Private Sub btnNetejar_Click(sender As Object, e As RoutedEventArgs) Handles btnNetejar.Click
        If My.Settings.Rol = Datasets.eTipusUsuari.Registrat Then
            txtIdPersona.Text = My.Settings.NIF_PASS
            txtNomPersona.Text = My.Settings.NOM
            txtCognomsPersona.Text = My.Settings.COGNOMS
        Else
            txtIdPersona.Text = String.Empty
            txtNomPersona.Text = String.Empty
            txtCognomsPersona.Text = String.Empty
        End If
    End Sub

    Private Sub usrDadesBuscarPersones_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        lblIdentificacio.Text = My.Resources.erLanguage.usrBuscadorPersonIdentificacio
        lblnom.Text = My.Resources.erLanguage.usrBuscadorPersonNom
        lblcognom.Text = My.Resources.erLanguage.usrBuscadorPersonCognom
        lblNetejar.Content = My.Resources.erLanguage.lblNetejar
        Asterics.Text = My.Resources.erLanguage.usrDadesBuscarLlibreAsterisc
        If My.Settings.Rol = Datasets.eTipusUsuari.Registrat Then
            txtIdPersona.Text = My.Settings.NIF_PASS
            txtNomPersona.Text = My.Settings.NOM
            txtCognomsPersona.Text = My.Settings.COGNOMS
            txtIdPersona.IsEnabled = False
            txtNomPersona.IsEnabled = False
            txtCognomsPersona.IsEnabled = False
        End If

    End Sub

End Class
