' Page whose load handler only sets its title label to the application title.
Imports System.Windows
Imports System.Windows.Controls

Partial Public Class Esperant
    Inherits System.Windows.Controls.Page

    Private Sub Esperant_Loaded(sender As Object, e As RoutedEventArgs) Handles MyBase.Loaded

        lblTitol.Content = My.Resources.erLanguage.TitolApp

    End Sub


End Class
