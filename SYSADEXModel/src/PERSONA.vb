Imports System.Runtime.Serialization
Imports System.ComponentModel.DataAnnotations

''' <summary>
''' L'ordre de les propietats és el que mostra la graella de persones per posició.
''' </summary>
<DataContract()> _
Public Class PERSONA
    Inherits ObjecteAmbEstat

    <DataMember()> _
    <Key()> _
    Public Property NIF_PASS As String

    <DataMember()> _
    Public Property MOT_PASS As String

    <DataMember()> _
    Public Property ROL As Integer

    <DataMember()> _
    Public Property NOM As String

    <DataMember()> _
    Public Property COGNOMS As String

    <DataMember()> _
    Public Property TELEFON As Int64?

    <DataMember()> _
    Public Property EMAIL As String

    <DataMember()> _
    Public Property ADRECA As String

    <DataMember()> _
    Public Property CP As Integer?

    <DataMember()> _
    Public Property RowVersion As Byte()

End Class
