Imports System.Runtime.Serialization

''' <summary>
''' A book row as Contexte maps it: ID_LLIBRE is the key, and its field rows point back through
''' ID_LLIBRE.
''' </summary>
<DataContract()> _
Public Class LLIBRE
    Inherits ObjecteAmbEstat

    <DataMember()> _
    Public Property ID_LLIBRE As Int64

    <DataMember()> _
    Public Property TIPUS As Integer

    <DataMember()> _
    Public Property DOMINI As Integer

    ''' <summary>
    ''' Holds the book's key and value rows; Contexte.ActualitzaEntitat marks each item here as
    ''' Added when the book is saved.
    ''' </summary>
    <DataMember()> _
    Public Overridable Property LLIBRE_CLAU_VALOR As ICollection(Of LLIBRE_CLAU_VALOR) = New List(Of LLIBRE_CLAU_VALOR)

End Class
