''' <summary>
''' Lógica de interacción para usrBuscadorPrestecs.xaml
''' </summary>
Partial Public Class usrBuscadorPrestecs


End Class
