' Shows one field row as a name, value and code in three text boxes, with each text property
' reading and writing its box directly.
Imports System.Windows.Controls

Partial Public Class usrCampoValor

#Region "Propietats"
  ''' <summary>
  ''' The book id, key-value id and sub item are held only in these fields and never shown.
  ''' </summary>
  Private id_llibre As Long
  Private id_Clau_valor As Long
  Private sub_Item As String

  Public Property idllibre() As Long
    Get
      Return id_llibre
    End Get
    Set(value As Long)
      id_llibre = value
    End Set
  End Property

  Public Property idClauvalor() As Long
    Get
      Return id_Clau_valor
    End Get
    Set(value As Long)
      id_Clau_valor = value
    End Set
  End Property

  Public Property subItem() As String
    Get
      Return sub_Item
    End Get
    Set(value As String)
      sub_Item = value
    End Set
  End Property

  Public Property NombreCampo() As String
    Get
      Return txtCampo.Text
    End Get
    Set(value As String)
      txtCampo.Text = value
    End Set
  End Property

  Public Property ValorCampo() As String
    Get
      Return txtValor.Text
    End Get
    Set(value As String)
      txtValor.Text = value
    End Set
  End Property

  Public Property ValorCodigo() As String
    Get
      Return txtCodigo.Text
    End Get
    Set(value As String)
      txtCodigo.Text = value
    End Set
  End Property
#End Region

End Class
