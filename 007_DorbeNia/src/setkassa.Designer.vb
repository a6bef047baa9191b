''' <summary>
''' The cash registers (kassalar) that kassasiyahi, yenikassa and yeniistifadeci list and edit.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code"), Global.System.Serializable()>
Partial Public Class setkassa
    Inherits Global.System.Data.DataSet

    Private ReadOnly tablekassalar As kassalarDataTable

    Public Sub New()
        Me.DataSetName = "setkassa"
        Me.tablekassalar = New kassalarDataTable()
        Me.Tables.Add(Me.tablekassalar)
    End Sub

    Public ReadOnly Property kassalar() As kassalarDataTable
        Get
            Return Me.tablekassalar
        End Get
    End Property

    Partial Public Class kassalarDataTable
        Inherits Global.System.Data.TypedTableBase(Of kassalarRow)

        Public Sub New()
            Me.TableName = "kassalar"
            Dim key = Me.Columns.Add("id", GetType(Integer))
            key.AutoIncrement = True
            key.AutoIncrementSeed = -1
            key.AutoIncrementStep = -1
            key.AllowDBNull = False
            Me.PrimaryKey = New Global.System.Data.DataColumn() {key}
            Me.Columns.Add("kassaad", GetType(String))
            Me.Columns.Add("kassakod", GetType(String))
            Me.Columns.Add("qeydler", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As kassalarRow
            Get
                Return CType(Me.Rows(index), kassalarRow)
            End Get
        End Property

        Public Function NewkassalarRow() As kassalarRow
            Return CType(Me.NewRow(), kassalarRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New kassalarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(kassalarRow)
        End Function
    End Class

    Partial Public Class kassalarRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal builder As Global.System.Data.DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property id() As Integer
            Get
                Return CType(Me("id"), Integer)
            End Get
            Set
                Me("id") = value
            End Set
        End Property

        Public Property kassaad() As String
            Get
                Return CType(Me("kassaad"), String)
            End Get
            Set
                Me("kassaad") = value
            End Set
        End Property

        Public Property kassakod() As String
            Get
                Return CType(Me("kassakod"), String)
            End Get
            Set
                Me("kassakod") = value
            End Set
        End Property

        Public Property qeydler() As String
            Get
                Return CType(Me("qeydler"), String)
            End Get
            Set
                Me("qeydler") = value
            End Set
        End Property

    End Class
End Class
