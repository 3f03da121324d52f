''' <summary>
''' Wraps the dtData date picker and carries two Int64 ids, idllibre and idClauvalor, which the
''' caller sets and reads with no checks.
''' </summary>
Public Class usrDatePicker
    Private id_llibre As Int64
    Private id_Clau_valor As Int64

    Public Property idllibre As Int64
        Get
            Return id_llibre
        End Get
        Set(ByVal value As Int64)
            id_llibre = value
        End Set
    End Property

    Public Property idClauvalor As Int64
        Get
            Return id_Clau_valor
        End Get
        Set(ByVal value As Int64)
            id_Clau_valor = value
        End Set
    End Property

    Public Property Data As DateTime
        Set(value As DateTime)
            ' Setting DisplayDate as well as SelectedDate makes the calendar show the month of the
            ' given date, not just select it.
            dtData.SelectedDate = value
            dtData.DisplayDate = value
        End Set
        Get
            ' The selected date, not the month on show; with none selected, Nothing.
            Return dtData.SelectedDate.GetValueOrDefault()
        End Get
    End Property
End Class
