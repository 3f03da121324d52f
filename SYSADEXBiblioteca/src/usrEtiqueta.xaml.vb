''' <summary>
''' Interaction logic for usrEtiqueta.xaml
''' </summary>
Partial Public Class usrEtiqueta
    Inherits System.Windows.Controls.UserControl
End Class
