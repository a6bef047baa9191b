Option Strict Off
Option Explicit On

' Customer groups (cariqrublar), a table of datamagazaDataSet that this program's yenicari binds.

Partial Public Class datamagazaDataSet

    Private tablecariqrublar As cariqrublarDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cariqrublar() As cariqrublarDataTable
        Get
            Return Me.tablecariqrublar
        End Get
    End Property

    Private Sub InitOtherProgramTables()
        Me.tablecariqrublar = New cariqrublarDataTable()
        MyBase.Tables.Add(Me.tablecariqrublar)
    End Sub

    Partial Public Class cariqrublarDataTable
        Inherits Global.System.Data.TypedTableBase(Of cariqrublarRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnqrubad As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cariqrublar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property qrubadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqrubad
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As cariqrublarRow
            Get
                Return CType(Me.Rows(index),cariqrublarRow)
            End Get
        End Property

        Public Event cariqrublarRowChanging As cariqrublarRowChangeEventHandler
        Public Event cariqrublarRowChanged As cariqrublarRowChangeEventHandler
        Public Event cariqrublarRowDeleting As cariqrublarRowChangeEventHandler
        Public Event cariqrublarRowDeleted As cariqrublarRowChangeEventHandler

        Public Overloads Sub AddcariqrublarRow(ByVal row As cariqrublarRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As cariqrublarRow
            Return CType(Me.Rows.Find(New Object() {id}),cariqrublarRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cariqrublarDataTable = CType(MyBase.Clone,cariqrublarDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cariqrublarDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnqrubad = MyBase.Columns("qrubad")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnqrubad = New Global.System.Data.DataColumn("qrubad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqrubad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewcariqrublarRow() As cariqrublarRow
            Return CType(Me.NewRow,cariqrublarRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cariqrublarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cariqrublarRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cariqrublarRowChanged(Me, New cariqrublarRowChangeEvent(CType(e.Row,cariqrublarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cariqrublarRowChanging(Me, New cariqrublarRowChangeEvent(CType(e.Row,cariqrublarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cariqrublarRowDeleted(Me, New cariqrublarRowChangeEvent(CType(e.Row,cariqrublarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cariqrublarRowDeleting(Me, New cariqrublarRowChangeEvent(CType(e.Row,cariqrublarRow), e.Action))
        End Sub

        Public Sub RemovecariqrublarRow(ByVal row As cariqrublarRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class cariqrublarRow
        Inherits Global.System.Data.DataRow

        Private tablecariqrublar As cariqrublarDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecariqrublar = CType(Me.Table,cariqrublarDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecariqrublar.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'cariqrublar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariqrublar.idColumn) = value
            End Set
        End Property

        Public Property qrubad() As String
            Get
                Try
                    Return CType(Me(Me.tablecariqrublar.qrubadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qrubad' in table 'cariqrublar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariqrublar.qrubadColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablecariqrublar.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tablecariqrublar.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqrubadNull() As Boolean
            Return Me.IsNull(Me.tablecariqrublar.qrubadColumn)
        End Function

        Public Sub SetqrubadNull()
            Me(Me.tablecariqrublar.qrubadColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub cariqrublarRowChangeEventHandler(ByVal sender As Object, ByVal e As cariqrublarRowChangeEvent)

    Public Class cariqrublarRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cariqrublarRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cariqrublarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cariqrublarRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
