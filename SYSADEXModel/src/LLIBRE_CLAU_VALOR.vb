Imports System.Runtime.Serialization

<DataContract()> _
Public Class LLIBRE_CLAU_VALOR
    Inherits ObjecteAmbEstat

    <DataMember()> _
    Public Property ID_CLAU_VALOR As Int64

    ''' <summary>
    ''' Foreign key to LLIBRE.ID_LLIBRE; Contexte maps it as required, so every field row belongs to
    ''' one book.
    ''' </summary>
    <DataMember()> _
    Public Property ID_LLIBRE As Int64

    <DataMember()> _
    Public Property CLAU As Integer

    <DataMember()> _
    Public Property VALOR As String

End Class
