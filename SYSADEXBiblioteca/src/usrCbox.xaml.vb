' A field row like usrCampoValor, but the value is picked from a combo box filled with strings
' given through DataSource.
Imports System.Windows.Controls

Partial Public Class usrCbox

#Region "Propietats"
  ''' <summary>
  ''' These ids are stored for the caller only, and the control never uses them.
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
      ' With no selected item the value is empty.
      If cboValor.SelectedItem Is Nothing Then Return String.Empty
      ' The item's ToString is returned, which for the string items given through DataSource is
      ' the string itself.
      Return cboValor.SelectedItem.ToString
    End Get
    Set(value As String)
      ' A selection takes only if the string is among the items in DataSource, so the list should
      ' be set first.
      cboValor.SelectedItem = value
      cboValor.SelectedValue = value
    End Set
  End Property

  Public Property IndexCampo() As Integer
    Get
      ' Reads -1 when nothing is selected, and the value then reads as empty.
      Return cboValor.SelectedIndex
    End Get
    Set(value As Integer)
      cboValor.SelectedIndex = value
    End Set
  End Property

  ''' <summary>
  ''' Write-only, so callers keep their own copy of the item list.
  ''' </summary>
  Public WriteOnly Property DataSource() As List(Of String)
    Set(value As List(Of String))
      cboValor.ItemsSource = value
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
