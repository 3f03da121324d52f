Imports Gartetra.InterfazNegocio

''' <summary>
''' Lògica d'interacció d'usrBuscadorPrestecs.xaml
''' </summary>
Partial Public Class usrBuscadorPrestecs


    ''' <summary>
    ''' InitializeComponent must run first, or the XAML-named controls do not exist yet.
    ''' </summary>
    Public Sub New()
        ' Aquesta crida és obligatòria per al dissenyador.
        InitializeComponent()

        ' Afegiu tota la inicialització posterior a InitializeComponent().

    End Sub

End Class
