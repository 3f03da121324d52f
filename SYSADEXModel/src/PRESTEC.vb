' Serializable data-contract record tying a PERSONA and a LLIBRE together with a start date, an
' optional end date and free-text COMENTARIS.
Imports System.Runtime.Serialization

<DataContract()> _
Public Class PRESTEC
    Inherits ObjecteAmbEstat

    <DataMember()> _
    Public Property ID_PRESTEC As Int64

    <DataMember()> _
    Public Property NIF_PASS As String

    <DataMember()> _
    Public Property ID_LLIBRE As Int64

    <DataMember()> _
    Public Property DATA_PRESTEC As Date

    ''' <summary>
    ''' Nullable, so this holds Nothing while no end date has been set.
    ''' </summary>
    <DataMember()> _
    Public Property DATA_TORNADA As Date?

    <DataMember()> _
    Public Property COMENTARIS As String

    <DataMember()> _
    Public Overridable Property LLIBRE As LLIBRE

    <DataMember()> _
    Public Overridable Property PERSONA As PERSONA
    <DataMember()> _
    Public Property RowVersion As Byte()


End Class
