' Runs a person search from the three text boxes of the embedded search-fields control and hands
' the resulting dataset to whoever listens on BusquedaPersonesPerIdNom. Clicking the search button
' passes each box's text through Utils.trataAsteriscTexteBusqueda. It then asks a new clsPersones
' for a filled DSTPersones, shows a notice for empty or large results, and only then raises the
' event.
Imports System.Windows
Imports Gartetra.InterfazNegocio
Imports Gartetra.Datos.Datasets

Public Class usrBuscadorPersones

    ''' <summary>
    ''' Event payload that carries the search result dataset to subscribers.
    ''' </summary>
    Public Class DataSetEvent
        Inherits EventArgs
        Public DST As DSTPersones

        Public Sub New(ByVal ds As DSTPersones)
            DST = ds
        End Sub
    End Class

    Public Event BusquedaPersonesPerIdNom As EventHandler(Of DataSetEvent)

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnBuscar.Click
        Call BuscarPersonesPerIdNom()
    End Sub

    Private Sub BuscarPersonesPerIdNom()

        Dim idPersona, nomPersona, cognomPersona As String
        Dim ds As DSTPersones
        Dim persones As clsPersones

        idPersona = Utils.trataAsteriscTexteBusqueda(usrDadesBuscarPersones.txtIdPersona.Text, 0)
        nomPersona = Utils.trataAsteriscTexteBusqueda(usrDadesBuscarPersones.txtNomPersona.Text, 0)
        cognomPersona = Utils.trataAsteriscTexteBusqueda(usrDadesBuscarPersones.txtCognomsPersona.Text, 0)

        persones = New clsPersones
        ds = persones.LlenaPersonesPorIdNomCognom(idPersona, nomPersona, cognomPersona)

        ' Empty results still reach the event below, so listeners receive an empty dataset rather
        ' than nothing.
        If ds.PERSONES.Count = 0 Then
            MessageBox.Show("No s'han trobat persones que segueixin els criteris de búsqueda.", "Buscar", MessageBoxButton.OK, MessageBoxImage.Information)
        Else
            ' This is only a warning: with 2,000 or more rows the dataset is still passed on
            ' unchanged.
            If ds.PERSONES.Count >= 2000 Then
                MessageBox.Show("Es mostraran 2.000 resultats." & vbNewLine & "Es recomana limitar més la búsqueda.", "Buscar", MessageBoxButton.OK, MessageBoxImage.Information)
            End If
        End If

        RaiseEvent BusquedaPersonesPerIdNom(Me, New DataSetEvent(ds))

    End Sub

End Class
