'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DSTPersona
    Inherits Global.System.Data.DataSet

    Private tablePERSONA As PERSONADataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSTPersona"
        Me.Namespace = "http://tempuri.org/DSTPersona.xsd"
        Me.tablePERSONA = New PERSONADataTable()
        MyBase.Tables.Add(Me.tablePERSONA)
    End Sub

    Public ReadOnly Property PERSONA() As PERSONADataTable
        Get
            Return Me.tablePERSONA
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class. The column order is the one the persons list shows by position.
    '''</summary>
    Partial Public Class PERSONADataTable
        Inherits Global.System.Data.TypedTableBase(Of PERSONARow)

        Public Sub New()
            MyBase.New
            Me.TableName = "PERSONA"
            MyBase.Columns.Add("NIF_PASS", GetType(String))
            MyBase.Columns.Add("MOT_PASS", GetType(String))
            MyBase.Columns.Add("ROL", GetType(Integer))
            MyBase.Columns.Add("NOM", GetType(String))
            MyBase.Columns.Add("COGNOMS", GetType(String))
            MyBase.Columns.Add("TELEFON", GetType(Long))
            MyBase.Columns.Add("EMAIL", GetType(String))
            MyBase.Columns.Add("ADRECA", GetType(String))
            MyBase.Columns.Add("CP", GetType(Integer))
            MyBase.Columns.Add("ROWVERSION", GetType(Byte()))
        End Sub

        Public Sub AddPERSONARow(ByVal row As PERSONARow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewPERSONARow() As PERSONARow
            Return CType(Me.NewRow, PERSONARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PERSONARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PERSONARow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PERSONARow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property NIF_PASS() As String
            Get
                Return CType(Me("NIF_PASS"), String)
            End Get
            Set
                Me("NIF_PASS") = value
            End Set
        End Property

        Public Property MOT_PASS() As String
            Get
                Return CType(Me("MOT_PASS"), String)
            End Get
            Set
                Me("MOT_PASS") = value
            End Set
        End Property

        Public Property ROL() As Integer
            Get
                Return CType(Me("ROL"), Integer)
            End Get
            Set
                Me("ROL") = value
            End Set
        End Property

        Public Property NOM() As String
            Get
                Return CType(Me("NOM"), String)
            End Get
            Set
                Me("NOM") = value
            End Set
        End Property

        Public Property COGNOMS() As String
            Get
                Return CType(Me("COGNOMS"), String)
            End Get
            Set
                Me("COGNOMS") = value
            End Set
        End Property

        Public Property TELEFON() As Long
            Get
                Return CType(Me("TELEFON"), Long)
            End Get
            Set
                Me("TELEFON") = value
            End Set
        End Property

        Public Property EMAIL() As String
            Get
                Return CType(Me("EMAIL"), String)
            End Get
            Set
                Me("EMAIL") = value
            End Set
        End Property

        Public Property ADRECA() As String
            Get
                Return CType(Me("ADRECA"), String)
            End Get
            Set
                Me("ADRECA") = value
            End Set
        End Property

        Public Property CP() As Integer
            Get
                Return CType(Me("CP"), Integer)
            End Get
            Set
                Me("CP") = value
            End Set
        End Property

        Public Property ROWVERSION() As Byte()
            Get
                Return CType(Me("ROWVERSION"), Byte())
            End Get
            Set
                Me("ROWVERSION") = value
            End Set
        End Property
    End Class
End Class
