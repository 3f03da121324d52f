'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSTLlibresRejilla
    Inherits Global.System.Data.DataSet

    Private tableLLIBRES_REJILLA As LLIBRES_REJILLADataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSTLlibresRejilla"
        Me.Namespace = "http://tempuri.org/DSTLlibresRejilla.xsd"
        Me.tableLLIBRES_REJILLA = New LLIBRES_REJILLADataTable()
        MyBase.Tables.Add(Me.tableLLIBRES_REJILLA)
    End Sub

    Public ReadOnly Property LLIBRES_REJILLA() As LLIBRES_REJILLADataTable
        Get
            Return Me.tableLLIBRES_REJILLA
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class. The column order is the one the books grid shows by position.
    '''</summary>
    Partial Public Class LLIBRES_REJILLADataTable
        Inherits Global.System.Data.TypedTableBase(Of LLIBRES_REJILLARow)

        Public Sub New()
            MyBase.New
            Me.TableName = "LLIBRES_REJILLA"
            Dim columnID_LLIBRE As New Global.System.Data.DataColumn("ID_LLIBRE", GetType(Long))
            MyBase.Columns.Add(columnID_LLIBRE)
            MyBase.Columns.Add("SIGNATURA", GetType(String))
            MyBase.Columns.Add("DESC_TIPUS", GetType(String))
            MyBase.Columns.Add("DESC_DOMINI", GetType(String))
            MyBase.Columns.Add("TITOL", GetType(String))
            MyBase.Columns.Add("AUTOR", GetType(String))
            MyBase.Columns.Add("ISBN", GetType(String))
            MyBase.Columns.Add("ISSN", GetType(String))
            MyBase.Columns.Add("LLOC_PUB", GetType(String))
            MyBase.Columns.Add("TEMA", GetType(String))
            MyBase.Columns.Add("DATA_ENTRADA", GetType(Date))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID_LLIBRE}
        End Sub

        Public Default ReadOnly Property Item(ByVal index As Integer) As LLIBRES_REJILLARow
            Get
                Return CType(Me.Rows(index), LLIBRES_REJILLARow)
            End Get
        End Property

        Public Sub AddLLIBRES_REJILLARow(ByVal row As LLIBRES_REJILLARow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewLLIBRES_REJILLARow() As LLIBRES_REJILLARow
            Return CType(Me.NewRow, LLIBRES_REJILLARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LLIBRES_REJILLARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LLIBRES_REJILLARow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LLIBRES_REJILLARow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ID_LLIBRE() As Long
            Get
                Return CType(Me("ID_LLIBRE"), Long)
            End Get
            Set
                Me("ID_LLIBRE") = value
            End Set
        End Property

        Public Property SIGNATURA() As String
            Get
                Return CType(Me("SIGNATURA"), String)
            End Get
            Set
                Me("SIGNATURA") = value
            End Set
        End Property

        Public Property DESC_TIPUS() As String
            Get
                Return CType(Me("DESC_TIPUS"), String)
            End Get
            Set
                Me("DESC_TIPUS") = value
            End Set
        End Property

        Public Property DESC_DOMINI() As String
            Get
                Return CType(Me("DESC_DOMINI"), String)
            End Get
            Set
                Me("DESC_DOMINI") = value
            End Set
        End Property

        Public Property TITOL() As String
            Get
                Return CType(Me("TITOL"), String)
            End Get
            Set
                Me("TITOL") = value
            End Set
        End Property

        Public Property AUTOR() As String
            Get
                Return CType(Me("AUTOR"), String)
            End Get
            Set
                Me("AUTOR") = value
            End Set
        End Property

        Public Function IsSIGNATURANull() As Boolean
            Return Me.IsNull("SIGNATURA")
        End Function

        Public Function IsDESC_TIPUSNull() As Boolean
            Return Me.IsNull("DESC_TIPUS")
        End Function

        Public Function IsTITOLNull() As Boolean
            Return Me.IsNull("TITOL")
        End Function

        Public Function IsAUTORNull() As Boolean
            Return Me.IsNull("AUTOR")
        End Function
    End Class
End Class
