Option Strict Off
Option Explicit On

' The typed DataSet testodeme that testodemeTableAdapters/testodenisTableAdapter fills (table testodenis).

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class testodeme
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Private tabletestodenis As testodenisDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property testodenis() As testodenisDataTable
        Get
            Return Me.tabletestodenis
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As testodeme = CType(MyBase.Clone,testodeme)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tabletestodenis = CType(MyBase.Tables("testodenis"),testodenisDataTable)
        If (Not (Me.tabletestodenis) Is Nothing) Then
            Me.tabletestodenis.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "testodeme"
        Me.Namespace = "http://tempuri.org/testodeme.xsd"
        Me.EnforceConstraints = true
        Me.tabletestodenis = New testodenisDataTable()
        MyBase.Tables.Add(Me.tabletestodenis)
    End Sub

    Partial Public Class testodenisDataTable
        Inherits Global.System.Data.TypedTableBase(Of testodenisRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnidhereket As Global.System.Data.DataColumn
        Private columnidteyinat As Global.System.Data.DataColumn
        Private columnidtip As Global.System.Data.DataColumn
        Private columnidkassa As Global.System.Data.DataColumn
        Private columnidambar As Global.System.Data.DataColumn
        Private columnidcari As Global.System.Data.DataColumn
        Private columnidodeme As Global.System.Data.DataColumn
        Private columnmedaxil As Global.System.Data.DataColumn
        Private columnmexaric As Global.System.Data.DataColumn
        Private columnnomre As Global.System.Data.DataColumn
        Private columnqaimeno As Global.System.Data.DataColumn
        Private columnqeydler As Global.System.Data.DataColumn
        Private columnistifadeci As Global.System.Data.DataColumn
        Private columntarix1 As Global.System.Data.DataColumn
        Private columntarix2 As Global.System.Data.DataColumn
        Private columnsaat As Global.System.Data.DataColumn
        Private columnidmenecer As Global.System.Data.DataColumn
        Private columngorunenmebleg As Global.System.Data.DataColumn
        Private columnidistifadeci As Global.System.Data.DataColumn
        Private columnidkart As Global.System.Data.DataColumn
        Private columnidqaime As Global.System.Data.DataColumn
        Private columnidqaimetip As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "testodenis"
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

        Public ReadOnly Property idhereketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidhereket
            End Get
        End Property

        Public ReadOnly Property idteyinatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidteyinat
            End Get
        End Property

        Public ReadOnly Property idtipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtip
            End Get
        End Property

        Public ReadOnly Property idkassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkassa
            End Get
        End Property

        Public ReadOnly Property idambarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidambar
            End Get
        End Property

        Public ReadOnly Property idcariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcari
            End Get
        End Property

        Public ReadOnly Property idodemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidodeme
            End Get
        End Property

        Public ReadOnly Property medaxilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedaxil
            End Get
        End Property

        Public ReadOnly Property mexaricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmexaric
            End Get
        End Property

        Public ReadOnly Property nomreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomre
            End Get
        End Property

        Public ReadOnly Property qaimenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaimeno
            End Get
        End Property

        Public ReadOnly Property qeydlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqeydler
            End Get
        End Property

        Public ReadOnly Property istifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistifadeci
            End Get
        End Property

        Public ReadOnly Property tarix1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntarix1
            End Get
        End Property

        Public ReadOnly Property tarix2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntarix2
            End Get
        End Property

        Public ReadOnly Property saatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaat
            End Get
        End Property

        Public ReadOnly Property idmenecerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmenecer
            End Get
        End Property

        Public ReadOnly Property gorunenmeblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngorunenmebleg
            End Get
        End Property

        Public ReadOnly Property idistifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidistifadeci
            End Get
        End Property

        Public ReadOnly Property idkartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkart
            End Get
        End Property

        Public ReadOnly Property idqaimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaime
            End Get
        End Property

        Public ReadOnly Property idqaimetipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaimetip
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As testodenisRow
            Get
                Return CType(Me.Rows(index),testodenisRow)
            End Get
        End Property

        Public Event testodenisRowChanging As testodenisRowChangeEventHandler
        Public Event testodenisRowChanged As testodenisRowChangeEventHandler
        Public Event testodenisRowDeleting As testodenisRowChangeEventHandler
        Public Event testodenisRowDeleted As testodenisRowChangeEventHandler

        Public Overloads Sub AddtestodenisRow(ByVal row As testodenisRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As testodenisRow
            Return CType(Me.Rows.Find(New Object() {id}),testodenisRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As testodenisDataTable = CType(MyBase.Clone,testodenisDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New testodenisDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidhereket = MyBase.Columns("idhereket")
            Me.columnidteyinat = MyBase.Columns("idteyinat")
            Me.columnidtip = MyBase.Columns("idtip")
            Me.columnidkassa = MyBase.Columns("idkassa")
            Me.columnidambar = MyBase.Columns("idambar")
            Me.columnidcari = MyBase.Columns("idcari")
            Me.columnidodeme = MyBase.Columns("idodeme")
            Me.columnmedaxil = MyBase.Columns("medaxil")
            Me.columnmexaric = MyBase.Columns("mexaric")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnqaimeno = MyBase.Columns("qaimeno")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnistifadeci = MyBase.Columns("istifadeci")
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columntarix2 = MyBase.Columns("tarix2")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columnidmenecer = MyBase.Columns("idmenecer")
            Me.columngorunenmebleg = MyBase.Columns("gorunenmebleg")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columnidkart = MyBase.Columns("idkart")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnidqaimetip = MyBase.Columns("idqaimetip")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidhereket = New Global.System.Data.DataColumn("idhereket", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidhereket)
            Me.columnidteyinat = New Global.System.Data.DataColumn("idteyinat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidteyinat)
            Me.columnidtip = New Global.System.Data.DataColumn("idtip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtip)
            Me.columnidkassa = New Global.System.Data.DataColumn("idkassa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkassa)
            Me.columnidambar = New Global.System.Data.DataColumn("idambar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidambar)
            Me.columnidcari = New Global.System.Data.DataColumn("idcari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcari)
            Me.columnidodeme = New Global.System.Data.DataColumn("idodeme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidodeme)
            Me.columnmedaxil = New Global.System.Data.DataColumn("medaxil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedaxil)
            Me.columnmexaric = New Global.System.Data.DataColumn("mexaric", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmexaric)
            Me.columnnomre = New Global.System.Data.DataColumn("nomre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomre)
            Me.columnqaimeno = New Global.System.Data.DataColumn("qaimeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimeno)
            Me.columnqeydler = New Global.System.Data.DataColumn("qeydler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnistifadeci = New Global.System.Data.DataColumn("istifadeci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistifadeci)
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columntarix2 = New Global.System.Data.DataColumn("tarix2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix2)
            Me.columnsaat = New Global.System.Data.DataColumn("saat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaat)
            Me.columnidmenecer = New Global.System.Data.DataColumn("idmenecer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmenecer)
            Me.columngorunenmebleg = New Global.System.Data.DataColumn("gorunenmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngorunenmebleg)
            Me.columnidistifadeci = New Global.System.Data.DataColumn("idistifadeci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidistifadeci)
            Me.columnidkart = New Global.System.Data.DataColumn("idkart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkart)
            Me.columnidqaime = New Global.System.Data.DataColumn("idqaime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaime)
            Me.columnidqaimetip = New Global.System.Data.DataColumn("idqaimetip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaimetip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewtestodenisRow() As testodenisRow
            Return CType(Me.NewRow,testodenisRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New testodenisRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(testodenisRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent testodenisRowChanged(Me, New testodenisRowChangeEvent(CType(e.Row,testodenisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent testodenisRowChanging(Me, New testodenisRowChangeEvent(CType(e.Row,testodenisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent testodenisRowDeleted(Me, New testodenisRowChangeEvent(CType(e.Row,testodenisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent testodenisRowDeleting(Me, New testodenisRowChangeEvent(CType(e.Row,testodenisRow), e.Action))
        End Sub

        Public Sub RemovetestodenisRow(ByVal row As testodenisRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class testodenisRow
        Inherits Global.System.Data.DataRow

        Private tabletestodenis As testodenisDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletestodenis = CType(Me.Table,testodenisDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idColumn) = value
            End Set
        End Property

        Public Property idhereket() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idhereketColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idhereket' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idhereketColumn) = value
            End Set
        End Property

        Public Property idteyinat() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idteyinatColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idteyinat' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idteyinatColumn) = value
            End Set
        End Property

        Public Property idtip() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idtipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idtip' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idtipColumn) = value
            End Set
        End Property

        Public Property idkassa() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idkassaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkassa' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idkassaColumn) = value
            End Set
        End Property

        Public Property idambar() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idambarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idambar' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idambarColumn) = value
            End Set
        End Property

        Public Property idcari() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idcariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcari' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idcariColumn) = value
            End Set
        End Property

        Public Property idodeme() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idodemeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idodeme' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idodemeColumn) = value
            End Set
        End Property

        Public Property medaxil() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.medaxilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medaxil' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.medaxilColumn) = value
            End Set
        End Property

        Public Property mexaric() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.mexaricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mexaric' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.mexaricColumn) = value
            End Set
        End Property

        Public Property nomre() As String
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.nomreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomre' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.nomreColumn) = value
            End Set
        End Property

        Public Property qaimeno() As String
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.qaimenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimeno' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.qaimenoColumn) = value
            End Set
        End Property

        Public Property qeydler() As String
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.qeydlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydler' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.qeydlerColumn) = value
            End Set
        End Property

        Public Property istifadeci() As String
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.istifadeciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istifadeci' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.istifadeciColumn) = value
            End Set
        End Property

        Public Property tarix1() As Date
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.tarix1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix1' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.tarix1Column) = value
            End Set
        End Property

        Public Property tarix2() As Date
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.tarix2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarix2' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.tarix2Column) = value
            End Set
        End Property

        Public Property saat() As Date
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.saatColumn) = value
            End Set
        End Property

        Public Property idmenecer() As String
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idmenecerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idmenecer' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idmenecerColumn) = value
            End Set
        End Property

        Public Property gorunenmebleg() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.gorunenmeblegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gorunenmebleg' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.gorunenmeblegColumn) = value
            End Set
        End Property

        Public Property idistifadeci() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idistifadeciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idistifadeci' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idistifadeciColumn) = value
            End Set
        End Property

        Public Property idkart() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idkartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkart' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idkartColumn) = value
            End Set
        End Property

        Public Property idqaime() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idqaimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqaime' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idqaimeColumn) = value
            End Set
        End Property

        Public Property idqaimetip() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletestodenis.idqaimetipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqaimetip' in table 'testodenis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletestodenis.idqaimetipColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tabletestodenis.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidhereketNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idhereketColumn)
        End Function

        Public Sub SetidhereketNull()
            Me(Me.tabletestodenis.idhereketColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidteyinatNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idteyinatColumn)
        End Function

        Public Sub SetidteyinatNull()
            Me(Me.tabletestodenis.idteyinatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidtipNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idtipColumn)
        End Function

        Public Sub SetidtipNull()
            Me(Me.tabletestodenis.idtipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidkassaNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idkassaColumn)
        End Function

        Public Sub SetidkassaNull()
            Me(Me.tabletestodenis.idkassaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidambarNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idambarColumn)
        End Function

        Public Sub SetidambarNull()
            Me(Me.tabletestodenis.idambarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidcariNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idcariColumn)
        End Function

        Public Sub SetidcariNull()
            Me(Me.tabletestodenis.idcariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidodemeNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idodemeColumn)
        End Function

        Public Sub SetidodemeNull()
            Me(Me.tabletestodenis.idodemeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmedaxilNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.medaxilColumn)
        End Function

        Public Sub SetmedaxilNull()
            Me(Me.tabletestodenis.medaxilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmexaricNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.mexaricColumn)
        End Function

        Public Sub SetmexaricNull()
            Me(Me.tabletestodenis.mexaricColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnomreNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.nomreColumn)
        End Function

        Public Sub SetnomreNull()
            Me(Me.tabletestodenis.nomreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqaimenoNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.qaimenoColumn)
        End Function

        Public Sub SetqaimenoNull()
            Me(Me.tabletestodenis.qaimenoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqeydlerNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.qeydlerColumn)
        End Function

        Public Sub SetqeydlerNull()
            Me(Me.tabletestodenis.qeydlerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsistifadeciNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.istifadeciColumn)
        End Function

        Public Sub SetistifadeciNull()
            Me(Me.tabletestodenis.istifadeciColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istarix1Null() As Boolean
            Return Me.IsNull(Me.tabletestodenis.tarix1Column)
        End Function

        Public Sub Settarix1Null()
            Me(Me.tabletestodenis.tarix1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istarix2Null() As Boolean
            Return Me.IsNull(Me.tabletestodenis.tarix2Column)
        End Function

        Public Sub Settarix2Null()
            Me(Me.tabletestodenis.tarix2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IssaatNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.saatColumn)
        End Function

        Public Sub SetsaatNull()
            Me(Me.tabletestodenis.saatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidmenecerNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idmenecerColumn)
        End Function

        Public Sub SetidmenecerNull()
            Me(Me.tabletestodenis.idmenecerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsgorunenmeblegNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.gorunenmeblegColumn)
        End Function

        Public Sub SetgorunenmeblegNull()
            Me(Me.tabletestodenis.gorunenmeblegColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidistifadeciNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idistifadeciColumn)
        End Function

        Public Sub SetidistifadeciNull()
            Me(Me.tabletestodenis.idistifadeciColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidkartNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idkartColumn)
        End Function

        Public Sub SetidkartNull()
            Me(Me.tabletestodenis.idkartColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidqaimeNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idqaimeColumn)
        End Function

        Public Sub SetidqaimeNull()
            Me(Me.tabletestodenis.idqaimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidqaimetipNull() As Boolean
            Return Me.IsNull(Me.tabletestodenis.idqaimetipColumn)
        End Function

        Public Sub SetidqaimetipNull()
            Me(Me.tabletestodenis.idqaimetipColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub testodenisRowChangeEventHandler(ByVal sender As Object, ByVal e As testodenisRowChangeEvent)

    Public Class testodenisRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As testodenisRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As testodenisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As testodenisRow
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
