Imports System.Windows
Imports System.Windows.Controls
Imports SYSADEX.Model
Imports SYSADEX.InterficieNegoci
Imports SYSADEX.Datasets.TransformadorDadesLlibres

''' <summary>
''' Lógica de interacción para usrDadesPrestarLlibre.xaml
''' </summary>
Public Class usrDadesPrestarLlibre

    Public Sub NetejarCamps()
        txtSignatura.Text = String.Empty
        txtTitol.Text = String.Empty
        txtAutor.Text = String.Empty
    End Sub

    Public Sub EstablirDadesLlibre(ByVal fila As LLIBRE)
        ' Values below are set only for non-null columns, so clearing first keeps an earlier
        ' book's values from showing. The type text is not cleared and keeps its last value.
        NetejarCamps()
        Dim ds As New Datasets.DSTLlibresRejilla
        Dim llistaLlibres As New List(Of LLIBRE)
        llistaLlibres.Add(fila)
        ds = ObtenirDadesLlibresRejilla(llistaLlibres)
        ' Takes the first row of the table built from the one-book list.
        Dim R = ds.LLIBRES_REJILLA(0)
        If fila IsNot Nothing Then
            If Not R.IsDESC_TIPUSNull Then txtTipusPublicacio.Text = R.DESC_TIPUS
            If Not R.IsSIGNATURANull Then txtSignatura.Text = R.SIGNATURA
            If Not R.IsTITOLNull Then txtTitol.Text = R.TITOL
            If Not R.IsAUTORNull Then txtAutor.Text = R.AUTOR
        End If
    End Sub

    Private Sub usrDadesPrestarLlibre_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        ' The type text shows this caption until EstablirDadesLlibre sets a type.
        txtTipusPublicacio.Text = My.Resources.erLanguage.usrDadesPr
        Signatura.Text = My.Resources.erLanguage.usrDadesBuscarLlibreSignatura
        Autor.Text = My.Resources.erLanguage.usrDadesBuscarLlibreNom
        Titol.Text = My.Resources.erLanguage.usrDadesBuscarLlibreTitol
    End Sub
End Class
