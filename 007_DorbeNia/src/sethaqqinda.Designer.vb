''' <summary>
''' The company details (haqqinda) the about window shows.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code"), Global.System.Serializable()>
Partial Public Class sethaqqinda
    Inherits Global.System.Data.DataSet

    Private ReadOnly tablehaqqinda As haqqindaDataTable

    Public Sub New()
        Me.DataSetName = "sethaqqinda"
        Me.tablehaqqinda = New haqqindaDataTable()
        Me.Tables.Add(Me.tablehaqqinda)
    End Sub

    Public ReadOnly Property haqqinda() As haqqindaDataTable
        Get
            Return Me.tablehaqqinda
        End Get
    End Property

    Partial Public Class haqqindaDataTable
        Inherits Global.System.Data.TypedTableBase(Of haqqindaRow)

        Public Sub New()
            Me.TableName = "haqqinda"
            Dim key = Me.Columns.Add("id", GetType(Integer))
            key.AutoIncrement = True
            key.AutoIncrementSeed = -1
            key.AutoIncrementStep = -1
            key.AllowDBNull = False
            Me.PrimaryKey = New Global.System.Data.DataColumn() {key}
            Me.Columns.Add("sirket", GetType(String))
            Me.Columns.Add("mesul", GetType(String))
            Me.Columns.Add("tel", GetType(String))
            Me.Columns.Add("unvan", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As haqqindaRow
            Get
                Return CType(Me.Rows(index), haqqindaRow)
            End Get
        End Property

        Public Function NewhaqqindaRow() As haqqindaRow
            Return CType(Me.NewRow(), haqqindaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New haqqindaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(haqqindaRow)
        End Function
    End Class

    Partial Public Class haqqindaRow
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

        Public Property sirket() As String
            Get
                Return CType(Me("sirket"), String)
            End Get
            Set
                Me("sirket") = value
            End Set
        End Property

        Public Property mesul() As String
            Get
                Return CType(Me("mesul"), String)
            End Get
            Set
                Me("mesul") = value
            End Set
        End Property

        Public Property tel() As String
            Get
                Return CType(Me("tel"), String)
            End Get
            Set
                Me("tel") = value
            End Set
        End Property

        Public Property unvan() As String
            Get
                Return CType(Me("unvan"), String)
            End Get
            Set
                Me("unvan") = value
            End Set
        End Property

    End Class
End Class
