Option Strict Off
Option Explicit On

' The rest of setodeme (setodeme.Designer.vb holds most of the Ayar table and part of the hereketler row):
' the DataSet's tables, the Ayar table's constructors and columns, the cariler and hereketler tables, rows and events.

Partial Public Class setodeme

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Private tableAyar As AyarDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ayar() As AyarDataTable
        Get
            Return Me.tableAyar
        End Get
    End Property

    Private tablecariler As carilerDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cariler() As carilerDataTable
        Get
            Return Me.tablecariler
        End Get
    End Property

    Private tablehereketler As hereketlerDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hereketler() As hereketlerDataTable
        Get
            Return Me.tablehereketler
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As setodeme = CType(MyBase.Clone,setodeme)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableAyar = CType(MyBase.Tables("Ayar"),AyarDataTable)
        If (Not (Me.tableAyar) Is Nothing) Then
            Me.tableAyar.InitVars
        End If
        Me.tablecariler = CType(MyBase.Tables("cariler"),carilerDataTable)
        If (Not (Me.tablecariler) Is Nothing) Then
            Me.tablecariler.InitVars
        End If
        Me.tablehereketler = CType(MyBase.Tables("hereketler"),hereketlerDataTable)
        If (Not (Me.tablehereketler) Is Nothing) Then
            Me.tablehereketler.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "setodeme"
        Me.Namespace = "http://tempuri.org/setodeme.xsd"
        Me.EnforceConstraints = true
        Me.tableAyar = New AyarDataTable()
        MyBase.Tables.Add(Me.tableAyar)
        Me.tablecariler = New carilerDataTable()
        MyBase.Tables.Add(Me.tablecariler)
        Me.tablehereketler = New hereketlerDataTable()
        MyBase.Tables.Add(Me.tablehereketler)
    End Sub

    Partial Public Class AyarDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Ayar"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AyarRow
            Get
                Return CType(Me.Rows(index),AyarRow)
            End Get
        End Property

        Public Event AyarRowChanging As AyarRowChangeEventHandler
    End Class

    Partial Public Class AyarDataTable

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property stokkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstokkod
            End Get
        End Property

        Public ReadOnly Property ean13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnean13
            End Get
        End Property

        Public ReadOnly Property ean8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnean8
            End Get
        End Property

        Public ReadOnly Property kgdepartamentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkgdepartament
            End Get
        End Property

        Public ReadOnly Property eddepartamentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneddepartament
            End Get
        End Property

        Public ReadOnly Property sabitedvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsabitedv
            End Get
        End Property

        Public ReadOnly Property pluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplu
            End Get
        End Property

        Public ReadOnly Property alisnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalisno
            End Get
        End Property

        Public ReadOnly Property alisqaytarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalisqaytar
            End Get
        End Property

        Public ReadOnly Property satisnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatisno
            End Get
        End Property

        Public ReadOnly Property satisqaytarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatisqaytar
            End Get
        End Property

        Public ReadOnly Property medaxilnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedaxilno
            End Get
        End Property

        Public ReadOnly Property mexaricnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmexaricno
            End Get
        End Property

        Public ReadOnly Property carikodnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarikodno
            End Get
        End Property

        Public ReadOnly Property perakendetoplamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperakendetoplama
            End Get
        End Property

        Public ReadOnly Property perakendeqebznoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperakendeqebzno
            End Get
        End Property

        Public ReadOnly Property celdsatisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnceldsatis
            End Get
        End Property

        Public ReadOnly Property celdsatisqaytarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnceldsatisqaytar
            End Get
        End Property

        Public ReadOnly Property perakendebarkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperakendebarkod
            End Get
        End Property

        Public ReadOnly Property ferqliodemeaktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnferqliodemeaktiv
            End Get
        End Property

    End Class

    Partial Public Class carilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of carilerRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnidqrub As Global.System.Data.DataColumn
        Private columnkodu As Global.System.Data.DataColumn
        Private columncariad As Global.System.Data.DataColumn
        Private columnadsoyad As Global.System.Data.DataColumn
        Private columnfirma As Global.System.Data.DataColumn
        Private columntel1 As Global.System.Data.DataColumn
        Private columntel2 As Global.System.Data.DataColumn
        Private columnemail1 As Global.System.Data.DataColumn
        Private columnemail2 As Global.System.Data.DataColumn
        Private columnunvan As Global.System.Data.DataColumn
        Private columnqeydler As Global.System.Data.DataColumn
        Private columnaktiv As Global.System.Data.DataColumn
        Private columnqeydtarix As Global.System.Data.DataColumn
        Private columnistifadeci As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "cariler"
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

        Public ReadOnly Property idqrubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqrub
            End Get
        End Property

        Public ReadOnly Property koduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkodu
            End Get
        End Property

        Public ReadOnly Property cariadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncariad
            End Get
        End Property

        Public ReadOnly Property adsoyadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadsoyad
            End Get
        End Property

        Public ReadOnly Property firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property

        Public ReadOnly Property tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntel1
            End Get
        End Property

        Public ReadOnly Property tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntel2
            End Get
        End Property

        Public ReadOnly Property email1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail1
            End Get
        End Property

        Public ReadOnly Property email2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail2
            End Get
        End Property

        Public ReadOnly Property unvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan
            End Get
        End Property

        Public ReadOnly Property qeydlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqeydler
            End Get
        End Property

        Public ReadOnly Property aktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaktiv
            End Get
        End Property

        Public ReadOnly Property qeydtarixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqeydtarix
            End Get
        End Property

        Public ReadOnly Property istifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistifadeci
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As carilerRow
            Get
                Return CType(Me.Rows(index),carilerRow)
            End Get
        End Property

        Public Event carilerRowChanging As carilerRowChangeEventHandler
        Public Event carilerRowChanged As carilerRowChangeEventHandler
        Public Event carilerRowDeleting As carilerRowChangeEventHandler
        Public Event carilerRowDeleted As carilerRowChangeEventHandler

        Public Overloads Sub AddcarilerRow(ByVal row As carilerRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As carilerRow
            Return CType(Me.Rows.Find(New Object() {id}),carilerRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As carilerDataTable = CType(MyBase.Clone,carilerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New carilerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidqrub = MyBase.Columns("idqrub")
            Me.columnkodu = MyBase.Columns("kodu")
            Me.columncariad = MyBase.Columns("cariad")
            Me.columnadsoyad = MyBase.Columns("adsoyad")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columntel1 = MyBase.Columns("tel1")
            Me.columntel2 = MyBase.Columns("tel2")
            Me.columnemail1 = MyBase.Columns("email1")
            Me.columnemail2 = MyBase.Columns("email2")
            Me.columnunvan = MyBase.Columns("unvan")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnaktiv = MyBase.Columns("aktiv")
            Me.columnqeydtarix = MyBase.Columns("qeydtarix")
            Me.columnistifadeci = MyBase.Columns("istifadeci")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidqrub = New Global.System.Data.DataColumn("idqrub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqrub)
            Me.columnkodu = New Global.System.Data.DataColumn("kodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkodu)
            Me.columncariad = New Global.System.Data.DataColumn("cariad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariad)
            Me.columnadsoyad = New Global.System.Data.DataColumn("adsoyad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadsoyad)
            Me.columnfirma = New Global.System.Data.DataColumn("firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirma)
            Me.columntel1 = New Global.System.Data.DataColumn("tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel1)
            Me.columntel2 = New Global.System.Data.DataColumn("tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel2)
            Me.columnemail1 = New Global.System.Data.DataColumn("email1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail1)
            Me.columnemail2 = New Global.System.Data.DataColumn("email2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail2)
            Me.columnunvan = New Global.System.Data.DataColumn("unvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan)
            Me.columnqeydler = New Global.System.Data.DataColumn("qeydler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnaktiv = New Global.System.Data.DataColumn("aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktiv)
            Me.columnqeydtarix = New Global.System.Data.DataColumn("qeydtarix", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydtarix)
            Me.columnistifadeci = New Global.System.Data.DataColumn("istifadeci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistifadeci)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewcarilerRow() As carilerRow
            Return CType(Me.NewRow,carilerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New carilerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(carilerRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent carilerRowChanged(Me, New carilerRowChangeEvent(CType(e.Row,carilerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent carilerRowChanging(Me, New carilerRowChangeEvent(CType(e.Row,carilerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent carilerRowDeleted(Me, New carilerRowChangeEvent(CType(e.Row,carilerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent carilerRowDeleting(Me, New carilerRowChangeEvent(CType(e.Row,carilerRow), e.Action))
        End Sub

        Public Sub RemovecarilerRow(ByVal row As carilerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class hereketlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of hereketlerRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnidqaime As Global.System.Data.DataColumn
        Private columnidherekettip As Global.System.Data.DataColumn
        Private columnidkart As Global.System.Data.DataColumn
        Private columnidteyinat As Global.System.Data.DataColumn
        Private columnmedaxil As Global.System.Data.DataColumn
        Private columnmexaric As Global.System.Data.DataColumn
        Private columngorunenmebleg As Global.System.Data.DataColumn
        Private columnidkassa As Global.System.Data.DataColumn
        Private columnidambar As Global.System.Data.DataColumn
        Private columnidcari As Global.System.Data.DataColumn
        Private columnidodeme As Global.System.Data.DataColumn
        Private columntarix1 As Global.System.Data.DataColumn
        Private columntarix2 As Global.System.Data.DataColumn
        Private columnsaat As Global.System.Data.DataColumn
        Private columnnomre As Global.System.Data.DataColumn
        Private columnqaimeno As Global.System.Data.DataColumn
        Private columnqeydler As Global.System.Data.DataColumn
        Private columnidistifadeci As Global.System.Data.DataColumn
        Private columnidmenecer As Global.System.Data.DataColumn
        Private columnidservis As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "hereketler"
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

        Public ReadOnly Property idqaimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaime
            End Get
        End Property

        Public ReadOnly Property idherekettipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidherekettip
            End Get
        End Property

        Public ReadOnly Property idkartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkart
            End Get
        End Property

        Public ReadOnly Property idteyinatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidteyinat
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

        Public ReadOnly Property gorunenmeblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngorunenmebleg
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

        Public ReadOnly Property idistifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidistifadeci
            End Get
        End Property

        Public ReadOnly Property idmenecerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmenecer
            End Get
        End Property

        Public ReadOnly Property idservisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidservis
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As hereketlerRow
            Get
                Return CType(Me.Rows(index),hereketlerRow)
            End Get
        End Property

        Public Event hereketlerRowChanging As hereketlerRowChangeEventHandler
        Public Event hereketlerRowChanged As hereketlerRowChangeEventHandler
        Public Event hereketlerRowDeleting As hereketlerRowChangeEventHandler
        Public Event hereketlerRowDeleted As hereketlerRowChangeEventHandler

        Public Overloads Sub AddhereketlerRow(ByVal row As hereketlerRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As hereketlerRow
            Return CType(Me.Rows.Find(New Object() {id}),hereketlerRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As hereketlerDataTable = CType(MyBase.Clone,hereketlerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New hereketlerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnidherekettip = MyBase.Columns("idherekettip")
            Me.columnidkart = MyBase.Columns("idkart")
            Me.columnidteyinat = MyBase.Columns("idteyinat")
            Me.columnmedaxil = MyBase.Columns("medaxil")
            Me.columnmexaric = MyBase.Columns("mexaric")
            Me.columngorunenmebleg = MyBase.Columns("gorunenmebleg")
            Me.columnidkassa = MyBase.Columns("idkassa")
            Me.columnidambar = MyBase.Columns("idambar")
            Me.columnidcari = MyBase.Columns("idcari")
            Me.columnidodeme = MyBase.Columns("idodeme")
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columntarix2 = MyBase.Columns("tarix2")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnqaimeno = MyBase.Columns("qaimeno")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columnidmenecer = MyBase.Columns("idmenecer")
            Me.columnidservis = MyBase.Columns("idservis")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidqaime = New Global.System.Data.DataColumn("idqaime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaime)
            Me.columnidherekettip = New Global.System.Data.DataColumn("idherekettip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidherekettip)
            Me.columnidkart = New Global.System.Data.DataColumn("idkart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkart)
            Me.columnidteyinat = New Global.System.Data.DataColumn("idteyinat", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidteyinat)
            Me.columnmedaxil = New Global.System.Data.DataColumn("medaxil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedaxil)
            Me.columnmexaric = New Global.System.Data.DataColumn("mexaric", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmexaric)
            Me.columngorunenmebleg = New Global.System.Data.DataColumn("gorunenmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngorunenmebleg)
            Me.columnidkassa = New Global.System.Data.DataColumn("idkassa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkassa)
            Me.columnidambar = New Global.System.Data.DataColumn("idambar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidambar)
            Me.columnidcari = New Global.System.Data.DataColumn("idcari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcari)
            Me.columnidodeme = New Global.System.Data.DataColumn("idodeme", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidodeme)
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columntarix2 = New Global.System.Data.DataColumn("tarix2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix2)
            Me.columnsaat = New Global.System.Data.DataColumn("saat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaat)
            Me.columnnomre = New Global.System.Data.DataColumn("nomre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomre)
            Me.columnqaimeno = New Global.System.Data.DataColumn("qaimeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimeno)
            Me.columnqeydler = New Global.System.Data.DataColumn("qeydler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnidistifadeci = New Global.System.Data.DataColumn("idistifadeci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidistifadeci)
            Me.columnidmenecer = New Global.System.Data.DataColumn("idmenecer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmenecer)
            Me.columnidservis = New Global.System.Data.DataColumn("idservis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidservis)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewhereketlerRow() As hereketlerRow
            Return CType(Me.NewRow,hereketlerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New hereketlerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(hereketlerRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent hereketlerRowChanged(Me, New hereketlerRowChangeEvent(CType(e.Row,hereketlerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent hereketlerRowChanging(Me, New hereketlerRowChangeEvent(CType(e.Row,hereketlerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent hereketlerRowDeleted(Me, New hereketlerRowChangeEvent(CType(e.Row,hereketlerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent hereketlerRowDeleting(Me, New hereketlerRowChangeEvent(CType(e.Row,hereketlerRow), e.Action))
        End Sub

        Public Sub RemovehereketlerRow(ByVal row As hereketlerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AyarRow
        Inherits Global.System.Data.DataRow

        Private tableAyar As AyarDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyar = CType(Me.Table,AyarDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAyar.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.idColumn) = value
            End Set
        End Property

        Public Property stokkod() As String
            Get
                Try
                    Return CType(Me(Me.tableAyar.stokkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stokkod' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.stokkodColumn) = value
            End Set
        End Property

        Public Property ean13() As String
            Get
                Try
                    Return CType(Me(Me.tableAyar.ean13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ean13' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.ean13Column) = value
            End Set
        End Property

        Public Property ean8() As String
            Get
                Try
                    Return CType(Me(Me.tableAyar.ean8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ean8' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.ean8Column) = value
            End Set
        End Property

        Public Property kgdepartament() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.kgdepartamentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kgdepartament' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.kgdepartamentColumn) = value
            End Set
        End Property

        Public Property eddepartament() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.eddepartamentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eddepartament' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.eddepartamentColumn) = value
            End Set
        End Property

        Public Property sabitedv() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.sabitedvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sabitedv' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.sabitedvColumn) = value
            End Set
        End Property

        Public Property plu() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.pluColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plu' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.pluColumn) = value
            End Set
        End Property

        Public Property alisno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.alisnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alisno' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.alisnoColumn) = value
            End Set
        End Property

        Public Property alisqaytar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.alisqaytarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alisqaytar' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.alisqaytarColumn) = value
            End Set
        End Property

        Public Property satisno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.satisnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satisno' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.satisnoColumn) = value
            End Set
        End Property

        Public Property satisqaytar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.satisqaytarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'satisqaytar' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.satisqaytarColumn) = value
            End Set
        End Property

        Public Property medaxilno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.medaxilnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medaxilno' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.medaxilnoColumn) = value
            End Set
        End Property

        Public Property mexaricno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.mexaricnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mexaricno' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.mexaricnoColumn) = value
            End Set
        End Property

        Public Property carikodno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.carikodnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carikodno' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.carikodnoColumn) = value
            End Set
        End Property

        Public Property perakendetoplama() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAyar.perakendetoplamaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perakendetoplama' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.perakendetoplamaColumn) = value
            End Set
        End Property

        Public Property perakendeqebzno() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.perakendeqebznoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perakendeqebzno' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.perakendeqebznoColumn) = value
            End Set
        End Property

        Public Property celdsatis() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.celdsatisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'celdsatis' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.celdsatisColumn) = value
            End Set
        End Property

        Public Property celdsatisqaytar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAyar.celdsatisqaytarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'celdsatisqaytar' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.celdsatisqaytarColumn) = value
            End Set
        End Property

        Public Property perakendebarkod() As String
            Get
                Try
                    Return CType(Me(Me.tableAyar.perakendebarkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perakendebarkod' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.perakendebarkodColumn) = value
            End Set
        End Property

        Public Property ferqliodemeaktiv() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAyar.ferqliodemeaktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ferqliodemeaktiv' in table 'Ayar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyar.ferqliodemeaktivColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableAyar.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tableAyar.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsstokkodNull() As Boolean
            Return Me.IsNull(Me.tableAyar.stokkodColumn)
        End Function

        Public Sub SetstokkodNull()
            Me(Me.tableAyar.stokkodColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isean13Null() As Boolean
            Return Me.IsNull(Me.tableAyar.ean13Column)
        End Function

        Public Sub Setean13Null()
            Me(Me.tableAyar.ean13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Isean8Null() As Boolean
            Return Me.IsNull(Me.tableAyar.ean8Column)
        End Function

        Public Sub Setean8Null()
            Me(Me.tableAyar.ean8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IskgdepartamentNull() As Boolean
            Return Me.IsNull(Me.tableAyar.kgdepartamentColumn)
        End Function

        Public Sub SetkgdepartamentNull()
            Me(Me.tableAyar.kgdepartamentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IseddepartamentNull() As Boolean
            Return Me.IsNull(Me.tableAyar.eddepartamentColumn)
        End Function

        Public Sub SeteddepartamentNull()
            Me(Me.tableAyar.eddepartamentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IssabitedvNull() As Boolean
            Return Me.IsNull(Me.tableAyar.sabitedvColumn)
        End Function

        Public Sub SetsabitedvNull()
            Me(Me.tableAyar.sabitedvColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspluNull() As Boolean
            Return Me.IsNull(Me.tableAyar.pluColumn)
        End Function

        Public Sub SetpluNull()
            Me(Me.tableAyar.pluColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsalisnoNull() As Boolean
            Return Me.IsNull(Me.tableAyar.alisnoColumn)
        End Function

        Public Sub SetalisnoNull()
            Me(Me.tableAyar.alisnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsalisqaytarNull() As Boolean
            Return Me.IsNull(Me.tableAyar.alisqaytarColumn)
        End Function

        Public Sub SetalisqaytarNull()
            Me(Me.tableAyar.alisqaytarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IssatisnoNull() As Boolean
            Return Me.IsNull(Me.tableAyar.satisnoColumn)
        End Function

        Public Sub SetsatisnoNull()
            Me(Me.tableAyar.satisnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IssatisqaytarNull() As Boolean
            Return Me.IsNull(Me.tableAyar.satisqaytarColumn)
        End Function

        Public Sub SetsatisqaytarNull()
            Me(Me.tableAyar.satisqaytarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmedaxilnoNull() As Boolean
            Return Me.IsNull(Me.tableAyar.medaxilnoColumn)
        End Function

        Public Sub SetmedaxilnoNull()
            Me(Me.tableAyar.medaxilnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmexaricnoNull() As Boolean
            Return Me.IsNull(Me.tableAyar.mexaricnoColumn)
        End Function

        Public Sub SetmexaricnoNull()
            Me(Me.tableAyar.mexaricnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscarikodnoNull() As Boolean
            Return Me.IsNull(Me.tableAyar.carikodnoColumn)
        End Function

        Public Sub SetcarikodnoNull()
            Me(Me.tableAyar.carikodnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsperakendetoplamaNull() As Boolean
            Return Me.IsNull(Me.tableAyar.perakendetoplamaColumn)
        End Function

        Public Sub SetperakendetoplamaNull()
            Me(Me.tableAyar.perakendetoplamaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsperakendeqebznoNull() As Boolean
            Return Me.IsNull(Me.tableAyar.perakendeqebznoColumn)
        End Function

        Public Sub SetperakendeqebznoNull()
            Me(Me.tableAyar.perakendeqebznoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsceldsatisNull() As Boolean
            Return Me.IsNull(Me.tableAyar.celdsatisColumn)
        End Function

        Public Sub SetceldsatisNull()
            Me(Me.tableAyar.celdsatisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsceldsatisqaytarNull() As Boolean
            Return Me.IsNull(Me.tableAyar.celdsatisqaytarColumn)
        End Function

        Public Sub SetceldsatisqaytarNull()
            Me(Me.tableAyar.celdsatisqaytarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsperakendebarkodNull() As Boolean
            Return Me.IsNull(Me.tableAyar.perakendebarkodColumn)
        End Function

        Public Sub SetperakendebarkodNull()
            Me(Me.tableAyar.perakendebarkodColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsferqliodemeaktivNull() As Boolean
            Return Me.IsNull(Me.tableAyar.ferqliodemeaktivColumn)
        End Function

        Public Sub SetferqliodemeaktivNull()
            Me(Me.tableAyar.ferqliodemeaktivColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class carilerRow
        Inherits Global.System.Data.DataRow

        Private tablecariler As carilerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecariler = CType(Me.Table,carilerDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecariler.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.idColumn) = value
            End Set
        End Property

        Public Property idqrub() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecariler.idqrubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idqrub' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.idqrubColumn) = value
            End Set
        End Property

        Public Property kodu() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.koduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kodu' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.koduColumn) = value
            End Set
        End Property

        Public Property cariad() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.cariadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cariad' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.cariadColumn) = value
            End Set
        End Property

        Public Property adsoyad() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.adsoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adsoyad' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.adsoyadColumn) = value
            End Set
        End Property

        Public Property firma() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.firmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.firmaColumn) = value
            End Set
        End Property

        Public Property tel1() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel1' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.tel1Column) = value
            End Set
        End Property

        Public Property tel2() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel2' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.tel2Column) = value
            End Set
        End Property

        Public Property email1() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.email1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email1' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.email1Column) = value
            End Set
        End Property

        Public Property email2() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.email2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email2' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.email2Column) = value
            End Set
        End Property

        Public Property unvan() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.unvanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unvan' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.unvanColumn) = value
            End Set
        End Property

        Public Property qeydler() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.qeydlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydler' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.qeydlerColumn) = value
            End Set
        End Property

        Public Property aktiv() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablecariler.aktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktiv' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.aktivColumn) = value
            End Set
        End Property

        Public Property qeydtarix() As Date
            Get
                Try
                    Return CType(Me(Me.tablecariler.qeydtarixColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydtarix' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.qeydtarixColumn) = value
            End Set
        End Property

        Public Property istifadeci() As String
            Get
                Try
                    Return CType(Me(Me.tablecariler.istifadeciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istifadeci' in table 'cariler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecariler.istifadeciColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablecariler.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tablecariler.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidqrubNull() As Boolean
            Return Me.IsNull(Me.tablecariler.idqrubColumn)
        End Function

        Public Sub SetidqrubNull()
            Me(Me.tablecariler.idqrubColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IskoduNull() As Boolean
            Return Me.IsNull(Me.tablecariler.koduColumn)
        End Function

        Public Sub SetkoduNull()
            Me(Me.tablecariler.koduColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscariadNull() As Boolean
            Return Me.IsNull(Me.tablecariler.cariadColumn)
        End Function

        Public Sub SetcariadNull()
            Me(Me.tablecariler.cariadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsadsoyadNull() As Boolean
            Return Me.IsNull(Me.tablecariler.adsoyadColumn)
        End Function

        Public Sub SetadsoyadNull()
            Me(Me.tablecariler.adsoyadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsfirmaNull() As Boolean
            Return Me.IsNull(Me.tablecariler.firmaColumn)
        End Function

        Public Sub SetfirmaNull()
            Me(Me.tablecariler.firmaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istel1Null() As Boolean
            Return Me.IsNull(Me.tablecariler.tel1Column)
        End Function

        Public Sub Settel1Null()
            Me(Me.tablecariler.tel1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istel2Null() As Boolean
            Return Me.IsNull(Me.tablecariler.tel2Column)
        End Function

        Public Sub Settel2Null()
            Me(Me.tablecariler.tel2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Isemail1Null() As Boolean
            Return Me.IsNull(Me.tablecariler.email1Column)
        End Function

        Public Sub Setemail1Null()
            Me(Me.tablecariler.email1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Isemail2Null() As Boolean
            Return Me.IsNull(Me.tablecariler.email2Column)
        End Function

        Public Sub Setemail2Null()
            Me(Me.tablecariler.email2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsunvanNull() As Boolean
            Return Me.IsNull(Me.tablecariler.unvanColumn)
        End Function

        Public Sub SetunvanNull()
            Me(Me.tablecariler.unvanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqeydlerNull() As Boolean
            Return Me.IsNull(Me.tablecariler.qeydlerColumn)
        End Function

        Public Sub SetqeydlerNull()
            Me(Me.tablecariler.qeydlerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tablecariler.aktivColumn)
        End Function

        Public Sub SetaktivNull()
            Me(Me.tablecariler.aktivColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqeydtarixNull() As Boolean
            Return Me.IsNull(Me.tablecariler.qeydtarixColumn)
        End Function

        Public Sub SetqeydtarixNull()
            Me(Me.tablecariler.qeydtarixColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsistifadeciNull() As Boolean
            Return Me.IsNull(Me.tablecariler.istifadeciColumn)
        End Function

        Public Sub SetistifadeciNull()
            Me(Me.tablecariler.istifadeciColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class hereketlerRow

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tablehereketler.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidqaimeNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idqaimeColumn)
        End Function

        Public Sub SetidqaimeNull()
            Me(Me.tablehereketler.idqaimeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidherekettipNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idherekettipColumn)
        End Function

        Public Sub SetidherekettipNull()
            Me(Me.tablehereketler.idherekettipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidkartNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idkartColumn)
        End Function

        Public Sub SetidkartNull()
            Me(Me.tablehereketler.idkartColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidteyinatNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idteyinatColumn)
        End Function

        Public Sub SetidteyinatNull()
            Me(Me.tablehereketler.idteyinatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmedaxilNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.medaxilColumn)
        End Function

        Public Sub SetmedaxilNull()
            Me(Me.tablehereketler.medaxilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmexaricNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.mexaricColumn)
        End Function

        Public Sub SetmexaricNull()
            Me(Me.tablehereketler.mexaricColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsgorunenmeblegNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.gorunenmeblegColumn)
        End Function

        Public Sub SetgorunenmeblegNull()
            Me(Me.tablehereketler.gorunenmeblegColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidkassaNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idkassaColumn)
        End Function

        Public Sub SetidkassaNull()
            Me(Me.tablehereketler.idkassaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidambarNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idambarColumn)
        End Function

        Public Sub SetidambarNull()
            Me(Me.tablehereketler.idambarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidcariNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idcariColumn)
        End Function

        Public Sub SetidcariNull()
            Me(Me.tablehereketler.idcariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidodemeNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idodemeColumn)
        End Function

        Public Sub SetidodemeNull()
            Me(Me.tablehereketler.idodemeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istarix1Null() As Boolean
            Return Me.IsNull(Me.tablehereketler.tarix1Column)
        End Function

        Public Sub Settarix1Null()
            Me(Me.tablehereketler.tarix1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istarix2Null() As Boolean
            Return Me.IsNull(Me.tablehereketler.tarix2Column)
        End Function

        Public Sub Settarix2Null()
            Me(Me.tablehereketler.tarix2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property saat() As Date
            Get
                Try
                    Return CType(Me(Me.tablehereketler.saatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saat' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.saatColumn) = value
            End Set
        End Property

        Public Function IssaatNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.saatColumn)
        End Function

        Public Sub SetsaatNull()
            Me(Me.tablehereketler.saatColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property nomre() As String
            Get
                Try
                    Return CType(Me(Me.tablehereketler.nomreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomre' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.nomreColumn) = value
            End Set
        End Property

        Public Function IsnomreNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.nomreColumn)
        End Function

        Public Sub SetnomreNull()
            Me(Me.tablehereketler.nomreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property qaimeno() As String
            Get
                Try
                    Return CType(Me(Me.tablehereketler.qaimenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qaimeno' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.qaimenoColumn) = value
            End Set
        End Property

        Public Function IsqaimenoNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.qaimenoColumn)
        End Function

        Public Sub SetqaimenoNull()
            Me(Me.tablehereketler.qaimenoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property qeydler() As String
            Get
                Try
                    Return CType(Me(Me.tablehereketler.qeydlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydler' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.qeydlerColumn) = value
            End Set
        End Property

        Public Function IsqeydlerNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.qeydlerColumn)
        End Function

        Public Sub SetqeydlerNull()
            Me(Me.tablehereketler.qeydlerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property idistifadeci() As Integer
            Get
                Try
                    Return CType(Me(Me.tablehereketler.idistifadeciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idistifadeci' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idistifadeciColumn) = value
            End Set
        End Property

        Public Function IsidistifadeciNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idistifadeciColumn)
        End Function

        Public Sub SetidistifadeciNull()
            Me(Me.tablehereketler.idistifadeciColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property idmenecer() As String
            Get
                Try
                    Return CType(Me(Me.tablehereketler.idmenecerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idmenecer' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idmenecerColumn) = value
            End Set
        End Property

        Public Function IsidmenecerNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idmenecerColumn)
        End Function

        Public Sub SetidmenecerNull()
            Me(Me.tablehereketler.idmenecerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property idservis() As Integer
            Get
                Try
                    Return CType(Me(Me.tablehereketler.idservisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idservis' in table 'hereketler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehereketler.idservisColumn) = value
            End Set
        End Property

        Public Function IsidservisNull() As Boolean
            Return Me.IsNull(Me.tablehereketler.idservisColumn)
        End Function

        Public Sub SetidservisNull()
            Me(Me.tablehereketler.idservisColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub AyarRowChangeEventHandler(ByVal sender As Object, ByVal e As AyarRowChangeEvent)

    Public Class AyarRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AyarRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AyarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AyarRow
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

    Public Delegate Sub carilerRowChangeEventHandler(ByVal sender As Object, ByVal e As carilerRowChangeEvent)

    Public Class carilerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As carilerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As carilerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As carilerRow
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

    Public Delegate Sub hereketlerRowChangeEventHandler(ByVal sender As Object, ByVal e As hereketlerRowChangeEvent)

    Public Class hereketlerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As hereketlerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As hereketlerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As hereketlerRow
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
