Option Strict Off
Option Explicit On

' The bonus balance of each card (view Kartbonusqaliq with the card's kartno, faiz, adsoyad, tel1), a table of setbonuskart that this program's forms bind.

Partial Public Class setbonuskart

    Private tableKartbonusqaliq As KartbonusqaliqDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kartbonusqaliq() As KartbonusqaliqDataTable
        Get
            Return Me.tableKartbonusqaliq
        End Get
    End Property

    Private Sub InitOtherProgramTables()
        Me.tableKartbonusqaliq = New KartbonusqaliqDataTable()
        MyBase.Tables.Add(Me.tableKartbonusqaliq)
    End Sub

    Partial Public Class KartbonusqaliqDataTable
        Inherits Global.System.Data.TypedTableBase(Of KartbonusqaliqRow)

        Private columnkartno As Global.System.Data.DataColumn
        Private columnid As Global.System.Data.DataColumn
        Private columnqaliq As Global.System.Data.DataColumn
        Private columncixan As Global.System.Data.DataColumn
        Private columngiren As Global.System.Data.DataColumn
        Private columnfaiz As Global.System.Data.DataColumn
        Private columnadsoyad As Global.System.Data.DataColumn
        Private columntel1 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Kartbonusqaliq"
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

        Public ReadOnly Property kartnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkartno
            End Get
        End Property

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property qaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaliq
            End Get
        End Property

        Public ReadOnly Property cixanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncixan
            End Get
        End Property

        Public ReadOnly Property girenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngiren
            End Get
        End Property

        Public ReadOnly Property faizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaiz
            End Get
        End Property

        Public ReadOnly Property adsoyadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadsoyad
            End Get
        End Property

        Public ReadOnly Property tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntel1
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As KartbonusqaliqRow
            Get
                Return CType(Me.Rows(index),KartbonusqaliqRow)
            End Get
        End Property

        Public Event KartbonusqaliqRowChanging As KartbonusqaliqRowChangeEventHandler
        Public Event KartbonusqaliqRowChanged As KartbonusqaliqRowChangeEventHandler
        Public Event KartbonusqaliqRowDeleting As KartbonusqaliqRowChangeEventHandler
        Public Event KartbonusqaliqRowDeleted As KartbonusqaliqRowChangeEventHandler

        Public Overloads Sub AddKartbonusqaliqRow(ByVal row As KartbonusqaliqRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KartbonusqaliqDataTable = CType(MyBase.Clone,KartbonusqaliqDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KartbonusqaliqDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnkartno = MyBase.Columns("kartno")
            Me.columnid = MyBase.Columns("id")
            Me.columnqaliq = MyBase.Columns("qaliq")
            Me.columncixan = MyBase.Columns("cixan")
            Me.columngiren = MyBase.Columns("giren")
            Me.columnfaiz = MyBase.Columns("faiz")
            Me.columnadsoyad = MyBase.Columns("adsoyad")
            Me.columntel1 = MyBase.Columns("tel1")
        End Sub

        Private Sub InitClass()
            Me.columnkartno = New Global.System.Data.DataColumn("kartno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkartno)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnqaliq = New Global.System.Data.DataColumn("qaliq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliq)
            Me.columncixan = New Global.System.Data.DataColumn("cixan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixan)
            Me.columngiren = New Global.System.Data.DataColumn("giren", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngiren)
            Me.columnfaiz = New Global.System.Data.DataColumn("faiz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaiz)
            Me.columnadsoyad = New Global.System.Data.DataColumn("adsoyad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadsoyad)
            Me.columntel1 = New Global.System.Data.DataColumn("tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel1)
        End Sub

        Public Function NewKartbonusqaliqRow() As KartbonusqaliqRow
            Return CType(Me.NewRow,KartbonusqaliqRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KartbonusqaliqRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KartbonusqaliqRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KartbonusqaliqRowChanged(Me, New KartbonusqaliqRowChangeEvent(CType(e.Row,KartbonusqaliqRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KartbonusqaliqRowChanging(Me, New KartbonusqaliqRowChangeEvent(CType(e.Row,KartbonusqaliqRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KartbonusqaliqRowDeleted(Me, New KartbonusqaliqRowChangeEvent(CType(e.Row,KartbonusqaliqRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent KartbonusqaliqRowDeleting(Me, New KartbonusqaliqRowChangeEvent(CType(e.Row,KartbonusqaliqRow), e.Action))
        End Sub

        Public Sub RemoveKartbonusqaliqRow(ByVal row As KartbonusqaliqRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class KartbonusqaliqRow
        Inherits Global.System.Data.DataRow

        Private tableKartbonusqaliq As KartbonusqaliqDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKartbonusqaliq = CType(Me.Table,KartbonusqaliqDataTable)
        End Sub

        Public Property kartno() As String
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.kartnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kartno' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.kartnoColumn) = value
            End Set
        End Property

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.idColumn) = value
            End Set
        End Property

        Public Property qaliq() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.qaliqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaliq' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.qaliqColumn) = value
            End Set
        End Property

        Public Property cixan() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.cixanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cixan' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.cixanColumn) = value
            End Set
        End Property

        Public Property giren() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.girenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'giren' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.girenColumn) = value
            End Set
        End Property

        Public Property faiz() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.faizColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faiz' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.faizColumn) = value
            End Set
        End Property

        Public Property adsoyad() As String
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.adsoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adsoyad' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.adsoyadColumn) = value
            End Set
        End Property

        Public Property tel1() As String
            Get
                Try
                    Return CType(Me(Me.tableKartbonusqaliq.tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel1' in table 'Kartbonusqaliq' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartbonusqaliq.tel1Column) = value
            End Set
        End Property

        Public Function IskartnoNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.kartnoColumn)
        End Function

        Public Sub SetkartnoNull()
            Me(Me.tableKartbonusqaliq.kartnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tableKartbonusqaliq.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqaliqNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.qaliqColumn)
        End Function

        Public Sub SetqaliqNull()
            Me(Me.tableKartbonusqaliq.qaliqColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscixanNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.cixanColumn)
        End Function

        Public Sub SetcixanNull()
            Me(Me.tableKartbonusqaliq.cixanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsgirenNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.girenColumn)
        End Function

        Public Sub SetgirenNull()
            Me(Me.tableKartbonusqaliq.girenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsfaizNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.faizColumn)
        End Function

        Public Sub SetfaizNull()
            Me(Me.tableKartbonusqaliq.faizColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsadsoyadNull() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.adsoyadColumn)
        End Function

        Public Sub SetadsoyadNull()
            Me(Me.tableKartbonusqaliq.adsoyadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istel1Null() As Boolean
            Return Me.IsNull(Me.tableKartbonusqaliq.tel1Column)
        End Function

        Public Sub Settel1Null()
            Me(Me.tableKartbonusqaliq.tel1Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub KartbonusqaliqRowChangeEventHandler(ByVal sender As Object, ByVal e As KartbonusqaliqRowChangeEvent)

    Public Class KartbonusqaliqRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KartbonusqaliqRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KartbonusqaliqRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As KartbonusqaliqRow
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
