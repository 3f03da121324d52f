' Fills a small form with a book's publication type, signature, title and author. The values come
' from the same grid dataset the book listings use, not from the LLIBRE entity directly.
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

    ''' <summary>
    ''' The book is wrapped in a one-item list so ObtenirDadesLlibresRejilla can convert it, and the
    ''' first grid row is read. A null column leaves its box empty after the clear, except the
    ''' publication type, which NetejarCamps does not reset and so keeps its earlier text.
    ''' </summary>
    Public Sub EstablirDadesLlibre(ByVal fila As LLIBRE)
        NetejarCamps()
        Dim llistaLlibres As New List(Of LLIBRE)
        llistaLlibres.Add(fila)
        Dim ds As Datasets.DSTLlibresRejilla = ObtenirDadesLlibresRejilla(llistaLlibres)
        Dim filaRejilla = ds.LLIBRES_REJILLA(0)
        If fila IsNot Nothing Then
            If Not filaRejilla.IsDESC_TIPUSNull Then txtTipusPublicacio.Text = filaRejilla.DESC_TIPUS
            If Not filaRejilla.IsSIGNATURANull Then txtSignatura.Text = filaRejilla.SIGNATURA
            If Not filaRejilla.IsTITOLNull Then txtTitol.Text = filaRejilla.TITOL
            If Not filaRejilla.IsAUTORNull Then txtAutor.Text = filaRejilla.AUTOR
        End If
    End Sub

    Private Sub usrDadesPrestarLlibre_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        txtTipusPublicacio.Text = My.Resources.erLanguage.usrDadesPr
        Signatura.Text = My.Resources.erLanguage.usrDadesBuscarLlibreSignatura
        Autor.Text = My.Resources.erLanguage.usrDadesBuscarLlibreNom
        Titol.Text = My.Resources.erLanguage.usrDadesBuscarLlibreTitol
    End Sub
End Class
