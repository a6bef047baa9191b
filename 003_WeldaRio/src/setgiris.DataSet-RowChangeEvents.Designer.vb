Option Strict Off
Option Explicit On

' The rest of setgiris (setgiris.Designer.vb holds the selahiyetler table and the istifadeciler
' columns): the DataSet's tables, the istifadeciler table's members, the sirket and Ayar tables, rows and events.

Partial Public Class setgiris

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Private tableistifadeciler As istifadecilerDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istifadeciler() As istifadecilerDataTable
        Get
            Return Me.tableistifadeciler
        End Get
    End Property

    Private tableselahiyetler As selahiyetlerDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property selahiyetler() As selahiyetlerDataTable
        Get
            Return Me.tableselahiyetler
        End Get
    End Property

    Private tablesirket As sirketDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sirket() As sirketDataTable
        Get
            Return Me.tablesirket
        End Get
    End Property

    Private tableAyar As AyarDataTable

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ayar() As AyarDataTable
        Get
            Return Me.tableAyar
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As setgiris = CType(MyBase.Clone,setgiris)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableistifadeciler = CType(MyBase.Tables("istifadeciler"),istifadecilerDataTable)
        If (Not (Me.tableistifadeciler) Is Nothing) Then
            Me.tableistifadeciler.InitVars
        End If
        Me.tableselahiyetler = CType(MyBase.Tables("selahiyetler"),selahiyetlerDataTable)
        If (Not (Me.tableselahiyetler) Is Nothing) Then
            Me.tableselahiyetler.InitVars
        End If
        Me.tablesirket = CType(MyBase.Tables("sirket"),sirketDataTable)
        If (Not (Me.tablesirket) Is Nothing) Then
            Me.tablesirket.InitVars
        End If
        Me.tableAyar = CType(MyBase.Tables("Ayar"),AyarDataTable)
        If (Not (Me.tableAyar) Is Nothing) Then
            Me.tableAyar.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "setgiris"
        Me.Namespace = "http://tempuri.org/setgiris.xsd"
        Me.EnforceConstraints = true
        Me.tableistifadeciler = New istifadecilerDataTable()
        MyBase.Tables.Add(Me.tableistifadeciler)
        Me.tableselahiyetler = New selahiyetlerDataTable()
        MyBase.Tables.Add(Me.tableselahiyetler)
        Me.tablesirket = New sirketDataTable()
        MyBase.Tables.Add(Me.tablesirket)
        Me.tableAyar = New AyarDataTable()
        MyBase.Tables.Add(Me.tableAyar)
    End Sub

    Partial Public Class selahiyetlerDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "selahiyetler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property idistifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidistifadeci
            End Get
        End Property

        Public ReadOnly Property carilerekranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarilerekran
            End Get
        End Property

        Public ReadOnly Property mehsulekranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmehsulekran
            End Get
        End Property

        Public ReadOnly Property kassaekranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkassaekran
            End Get
        End Property

        Public ReadOnly Property psatisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpsatis
            End Get
        End Property

        Public ReadOnly Property psimtinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpsimtina
            End Get
        End Property

        Public ReadOnly Property pendirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpendirim
            End Get
        End Property

        Public ReadOnly Property puserlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpuserler
            End Get
        End Property

        Public ReadOnly Property piadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiade
            End Get
        End Property

        Public ReadOnly Property pmiqdardeyisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpmiqdardeyis
            End Get
        End Property

        Public ReadOnly Property pqiymetdeyisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpqiymetdeyis
            End Get
        End Property

        Public ReadOnly Property pazaltmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpazaltma
            End Get
        End Property

        Public ReadOnly Property pcariyesatisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcariyesatis
            End Get
        End Property

        Public ReadOnly Property pkassaraporColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpkassarapor
            End Get
        End Property

        Public ReadOnly Property pbonusodemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpbonusodeme
            End Get
        End Property

        Public ReadOnly Property nbxreportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbxreport
            End Get
        End Property

        Public ReadOnly Property psparametreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpsparametre
            End Get
        End Property

        Public ReadOnly Property pqiymetgorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpqiymetgor
            End Get
        End Property

        Public ReadOnly Property pqiymetgorqaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpqiymetgorqaliq
            End Get
        End Property

        Public ReadOnly Property deporaporgormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeporaporgorme
            End Get
        End Property

        Public ReadOnly Property deposatissilmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposatissilme
            End Get
        End Property

        Public ReadOnly Property depoalissilmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepoalissilme
            End Get
        End Property

        Public ReadOnly Property depoistifadecigormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepoistifadecigorme
            End Get
        End Property

        Public ReadOnly Property depomiqdarduzelisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepomiqdarduzelis
            End Get
        End Property

        Public ReadOnly Property palisqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpalisqiymet
            End Get
        End Property

        Public ReadOnly Property deposatislargormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposatislargorme
            End Get
        End Property

        Public ReadOnly Property depokassagormeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepokassagorme
            End Get
        End Property

        Public ReadOnly Property esassehfeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnesassehfe
            End Get
        End Property

        Public ReadOnly Property alislarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalislar
            End Get
        End Property

        Public ReadOnly Property carilerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncariler
            End Get
        End Property

        Public ReadOnly Property tarixceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntarixce
            End Get
        End Property

    End Class

    Partial Public Class istifadecilerDataTable

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istifadecilerRow
            Get
                Return CType(Me.Rows(index),istifadecilerRow)
            End Get
        End Property

        Public Event istifadecilerRowChanging As istifadecilerRowChangeEventHandler
        Public Event istifadecilerRowChanged As istifadecilerRowChangeEventHandler
        Public Event istifadecilerRowDeleting As istifadecilerRowChangeEventHandler
        Public Event istifadecilerRowDeleted As istifadecilerRowChangeEventHandler

        Public Overloads Sub AddistifadecilerRow(ByVal row As istifadecilerRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As istifadecilerRow
            Return CType(Me.Rows.Find(New Object() {id}),istifadecilerRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istifadecilerDataTable = CType(MyBase.Clone,istifadecilerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istifadecilerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnistifadeci = MyBase.Columns("istifadeci")
            Me.columnparol = MyBase.Columns("parol")
            Me.columnadsoyad = MyBase.Columns("adsoyad")
            Me.columnqeydtarix = MyBase.Columns("qeydtarix")
            Me.columnaktiv = MyBase.Columns("aktiv")
            Me.columnpinkod = MyBase.Columns("pinkod")
            Me.columnidambar = MyBase.Columns("idambar")
            Me.columnidkassa = MyBase.Columns("idkassa")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnistifadeci = New Global.System.Data.DataColumn("istifadeci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistifadeci)
            Me.columnparol = New Global.System.Data.DataColumn("parol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparol)
            Me.columnadsoyad = New Global.System.Data.DataColumn("adsoyad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadsoyad)
            Me.columnqeydtarix = New Global.System.Data.DataColumn("qeydtarix", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydtarix)
            Me.columnaktiv = New Global.System.Data.DataColumn("aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktiv)
            Me.columnpinkod = New Global.System.Data.DataColumn("pinkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpinkod)
            Me.columnidambar = New Global.System.Data.DataColumn("idambar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidambar)
            Me.columnidkassa = New Global.System.Data.DataColumn("idkassa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkassa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewistifadecilerRow() As istifadecilerRow
            Return CType(Me.NewRow,istifadecilerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istifadecilerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istifadecilerRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istifadecilerRowChanged(Me, New istifadecilerRowChangeEvent(CType(e.Row,istifadecilerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istifadecilerRowChanging(Me, New istifadecilerRowChangeEvent(CType(e.Row,istifadecilerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istifadecilerRowDeleted(Me, New istifadecilerRowChangeEvent(CType(e.Row,istifadecilerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istifadecilerRowDeleting(Me, New istifadecilerRowChangeEvent(CType(e.Row,istifadecilerRow), e.Action))
        End Sub

        Public Sub RemoveistifadecilerRow(ByVal row As istifadecilerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class sirketDataTable
        Inherits Global.System.Data.TypedTableBase(Of sirketRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnsirketad As Global.System.Data.DataColumn
        Private columnunvan As Global.System.Data.DataColumn
        Private columntel1 As Global.System.Data.DataColumn
        Private columntel2 As Global.System.Data.DataColumn
        Private columnselahiyetli As Global.System.Data.DataColumn
        Private columnvoen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "sirket"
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

        Public ReadOnly Property sirketadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsirketad
            End Get
        End Property

        Public ReadOnly Property unvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan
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

        Public ReadOnly Property selahiyetliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnselahiyetli
            End Get
        End Property

        Public ReadOnly Property voenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As sirketRow
            Get
                Return CType(Me.Rows(index),sirketRow)
            End Get
        End Property

        Public Event sirketRowChanging As sirketRowChangeEventHandler
        Public Event sirketRowChanged As sirketRowChangeEventHandler
        Public Event sirketRowDeleting As sirketRowChangeEventHandler
        Public Event sirketRowDeleted As sirketRowChangeEventHandler

        Public Overloads Sub AddsirketRow(ByVal row As sirketRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As sirketRow
            Return CType(Me.Rows.Find(New Object() {id}),sirketRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sirketDataTable = CType(MyBase.Clone,sirketDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sirketDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnsirketad = MyBase.Columns("sirketad")
            Me.columnunvan = MyBase.Columns("unvan")
            Me.columntel1 = MyBase.Columns("tel1")
            Me.columntel2 = MyBase.Columns("tel2")
            Me.columnselahiyetli = MyBase.Columns("selahiyetli")
            Me.columnvoen = MyBase.Columns("voen")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnsirketad = New Global.System.Data.DataColumn("sirketad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsirketad)
            Me.columnunvan = New Global.System.Data.DataColumn("unvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan)
            Me.columntel1 = New Global.System.Data.DataColumn("tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel1)
            Me.columntel2 = New Global.System.Data.DataColumn("tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel2)
            Me.columnselahiyetli = New Global.System.Data.DataColumn("selahiyetli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselahiyetli)
            Me.columnvoen = New Global.System.Data.DataColumn("voen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewsirketRow() As sirketRow
            Return CType(Me.NewRow,sirketRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sirketRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sirketRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sirketRowChanged(Me, New sirketRowChangeEvent(CType(e.Row,sirketRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sirketRowChanging(Me, New sirketRowChangeEvent(CType(e.Row,sirketRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sirketRowDeleted(Me, New sirketRowChangeEvent(CType(e.Row,sirketRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sirketRowDeleting(Me, New sirketRowChangeEvent(CType(e.Row,sirketRow), e.Action))
        End Sub

        Public Sub RemovesirketRow(ByVal row As sirketRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AyarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AyarRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnstokkod As Global.System.Data.DataColumn
        Private columnean13 As Global.System.Data.DataColumn
        Private columnean8 As Global.System.Data.DataColumn
        Private columnkgdepartament As Global.System.Data.DataColumn
        Private columneddepartament As Global.System.Data.DataColumn
        Private columnsabitedv As Global.System.Data.DataColumn
        Private columnplu As Global.System.Data.DataColumn
        Private columnalisno As Global.System.Data.DataColumn
        Private columnalisqaytar As Global.System.Data.DataColumn
        Private columnsatisno As Global.System.Data.DataColumn
        Private columnsatisqaytar As Global.System.Data.DataColumn
        Private columnmedaxilno As Global.System.Data.DataColumn
        Private columnmexaricno As Global.System.Data.DataColumn
        Private columncarikodno As Global.System.Data.DataColumn
        Private columnperakendetoplama As Global.System.Data.DataColumn
        Private columnperakendeqebzno As Global.System.Data.DataColumn
        Private columnceldsatis As Global.System.Data.DataColumn
        Private columnceldsatisqaytar As Global.System.Data.DataColumn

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
        Public Event AyarRowChanged As AyarRowChangeEventHandler
        Public Event AyarRowDeleting As AyarRowChangeEventHandler
        Public Event AyarRowDeleted As AyarRowChangeEventHandler

        Public Overloads Sub AddAyarRow(ByVal row As AyarRow)
            MyBase.Rows.Add(row)
        End Sub

        Public Function FindByid(ByVal id As Integer) As AyarRow
            Return CType(Me.Rows.Find(New Object() {id}),AyarRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AyarDataTable = CType(MyBase.Clone,AyarDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AyarDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnstokkod = MyBase.Columns("stokkod")
            Me.columnean13 = MyBase.Columns("ean13")
            Me.columnean8 = MyBase.Columns("ean8")
            Me.columnkgdepartament = MyBase.Columns("kgdepartament")
            Me.columneddepartament = MyBase.Columns("eddepartament")
            Me.columnsabitedv = MyBase.Columns("sabitedv")
            Me.columnplu = MyBase.Columns("plu")
            Me.columnalisno = MyBase.Columns("alisno")
            Me.columnalisqaytar = MyBase.Columns("alisqaytar")
            Me.columnsatisno = MyBase.Columns("satisno")
            Me.columnsatisqaytar = MyBase.Columns("satisqaytar")
            Me.columnmedaxilno = MyBase.Columns("medaxilno")
            Me.columnmexaricno = MyBase.Columns("mexaricno")
            Me.columncarikodno = MyBase.Columns("carikodno")
            Me.columnperakendetoplama = MyBase.Columns("perakendetoplama")
            Me.columnperakendeqebzno = MyBase.Columns("perakendeqebzno")
            Me.columnceldsatis = MyBase.Columns("celdsatis")
            Me.columnceldsatisqaytar = MyBase.Columns("celdsatisqaytar")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnstokkod = New Global.System.Data.DataColumn("stokkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstokkod)
            Me.columnean13 = New Global.System.Data.DataColumn("ean13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean13)
            Me.columnean8 = New Global.System.Data.DataColumn("ean8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnean8)
            Me.columnkgdepartament = New Global.System.Data.DataColumn("kgdepartament", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkgdepartament)
            Me.columneddepartament = New Global.System.Data.DataColumn("eddepartament", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneddepartament)
            Me.columnsabitedv = New Global.System.Data.DataColumn("sabitedv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsabitedv)
            Me.columnplu = New Global.System.Data.DataColumn("plu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplu)
            Me.columnalisno = New Global.System.Data.DataColumn("alisno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalisno)
            Me.columnalisqaytar = New Global.System.Data.DataColumn("alisqaytar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalisqaytar)
            Me.columnsatisno = New Global.System.Data.DataColumn("satisno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatisno)
            Me.columnsatisqaytar = New Global.System.Data.DataColumn("satisqaytar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatisqaytar)
            Me.columnmedaxilno = New Global.System.Data.DataColumn("medaxilno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedaxilno)
            Me.columnmexaricno = New Global.System.Data.DataColumn("mexaricno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmexaricno)
            Me.columncarikodno = New Global.System.Data.DataColumn("carikodno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarikodno)
            Me.columnperakendetoplama = New Global.System.Data.DataColumn("perakendetoplama", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperakendetoplama)
            Me.columnperakendeqebzno = New Global.System.Data.DataColumn("perakendeqebzno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperakendeqebzno)
            Me.columnceldsatis = New Global.System.Data.DataColumn("celdsatis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceldsatis)
            Me.columnceldsatisqaytar = New Global.System.Data.DataColumn("celdsatisqaytar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnceldsatisqaytar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
        End Sub

        Public Function NewAyarRow() As AyarRow
            Return CType(Me.NewRow,AyarRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AyarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AyarRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AyarRowChanged(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AyarRowChanging(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AyarRowDeleted(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AyarRowDeleting(Me, New AyarRowChangeEvent(CType(e.Row,AyarRow), e.Action))
        End Sub

        Public Sub RemoveAyarRow(ByVal row As AyarRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class selahiyetlerRow
        Inherits Global.System.Data.DataRow

        Private tableselahiyetler As selahiyetlerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableselahiyetler = CType(Me.Table,selahiyetlerDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.idColumn) = value
            End Set
        End Property

        Public Property idistifadeci() As Integer
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.idistifadeciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idistifadeci' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.idistifadeciColumn) = value
            End Set
        End Property

        Public Property carilerekran() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.carilerekranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carilerekran' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.carilerekranColumn) = value
            End Set
        End Property

        Public Property mehsulekran() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.mehsulekranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mehsulekran' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.mehsulekranColumn) = value
            End Set
        End Property

        Public Property kassaekran() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.kassaekranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kassaekran' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.kassaekranColumn) = value
            End Set
        End Property

        Public Property psatis() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.psatisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'psatis' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.psatisColumn) = value
            End Set
        End Property

        Public Property psimtina() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.psimtinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'psimtina' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.psimtinaColumn) = value
            End Set
        End Property

        Public Property pendirim() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pendirimColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pendirim' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pendirimColumn) = value
            End Set
        End Property

        Public Property puserler() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.puserlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'puserler' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.puserlerColumn) = value
            End Set
        End Property

        Public Property piade() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.piadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piade' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.piadeColumn) = value
            End Set
        End Property

        Public Property pmiqdardeyis() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pmiqdardeyisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pmiqdardeyis' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pmiqdardeyisColumn) = value
            End Set
        End Property

        Public Property pqiymetdeyis() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pqiymetdeyisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pqiymetdeyis' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pqiymetdeyisColumn) = value
            End Set
        End Property

        Public Property pazaltma() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pazaltmaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pazaltma' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pazaltmaColumn) = value
            End Set
        End Property

        Public Property pcariyesatis() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pcariyesatisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcariyesatis' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pcariyesatisColumn) = value
            End Set
        End Property

        Public Property pkassarapor() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pkassaraporColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pkassarapor' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pkassaraporColumn) = value
            End Set
        End Property

        Public Property pbonusodeme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pbonusodemeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pbonusodeme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pbonusodemeColumn) = value
            End Set
        End Property

        Public Property nbxreport() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.nbxreportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nbxreport' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.nbxreportColumn) = value
            End Set
        End Property

        Public Property psparametre() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.psparametreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'psparametre' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.psparametreColumn) = value
            End Set
        End Property

        Public Property pqiymetgor() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pqiymetgorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pqiymetgor' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pqiymetgorColumn) = value
            End Set
        End Property

        Public Property pqiymetgorqaliq() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.pqiymetgorqaliqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pqiymetgorqaliq' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.pqiymetgorqaliqColumn) = value
            End Set
        End Property

        Public Property deporaporgorme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.deporaporgormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deporaporgorme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.deporaporgormeColumn) = value
            End Set
        End Property

        Public Property deposatissilme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.deposatissilmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposatissilme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.deposatissilmeColumn) = value
            End Set
        End Property

        Public Property depoalissilme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.depoalissilmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depoalissilme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.depoalissilmeColumn) = value
            End Set
        End Property

        Public Property depoistifadecigorme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.depoistifadecigormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depoistifadecigorme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.depoistifadecigormeColumn) = value
            End Set
        End Property

        Public Property depomiqdarduzelis() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.depomiqdarduzelisColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depomiqdarduzelis' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.depomiqdarduzelisColumn) = value
            End Set
        End Property

        Public Property palisqiymet() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.palisqiymetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'palisqiymet' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.palisqiymetColumn) = value
            End Set
        End Property

        Public Property deposatislargorme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.deposatislargormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposatislargorme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.deposatislargormeColumn) = value
            End Set
        End Property

        Public Property depokassagorme() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.depokassagormeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depokassagorme' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.depokassagormeColumn) = value
            End Set
        End Property

        Public Property esassehfe() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.esassehfeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esassehfe' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.esassehfeColumn) = value
            End Set
        End Property

        Public Property alislar() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.alislarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alislar' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.alislarColumn) = value
            End Set
        End Property

        Public Property cariler() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.carilerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cariler' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.carilerColumn) = value
            End Set
        End Property

        Public Property tarixce() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableselahiyetler.tarixceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tarixce' in table 'selahiyetler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableselahiyetler.tarixceColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tableselahiyetler.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidistifadeciNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.idistifadeciColumn)
        End Function

        Public Sub SetidistifadeciNull()
            Me(Me.tableselahiyetler.idistifadeciColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscarilerekranNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.carilerekranColumn)
        End Function

        Public Sub SetcarilerekranNull()
            Me(Me.tableselahiyetler.carilerekranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsmehsulekranNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.mehsulekranColumn)
        End Function

        Public Sub SetmehsulekranNull()
            Me(Me.tableselahiyetler.mehsulekranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IskassaekranNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.kassaekranColumn)
        End Function

        Public Sub SetkassaekranNull()
            Me(Me.tableselahiyetler.kassaekranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspsatisNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.psatisColumn)
        End Function

        Public Sub SetpsatisNull()
            Me(Me.tableselahiyetler.psatisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspsimtinaNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.psimtinaColumn)
        End Function

        Public Sub SetpsimtinaNull()
            Me(Me.tableselahiyetler.psimtinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspendirimNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pendirimColumn)
        End Function

        Public Sub SetpendirimNull()
            Me(Me.tableselahiyetler.pendirimColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspuserlerNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.puserlerColumn)
        End Function

        Public Sub SetpuserlerNull()
            Me(Me.tableselahiyetler.puserlerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspiadeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.piadeColumn)
        End Function

        Public Sub SetpiadeNull()
            Me(Me.tableselahiyetler.piadeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspmiqdardeyisNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pmiqdardeyisColumn)
        End Function

        Public Sub SetpmiqdardeyisNull()
            Me(Me.tableselahiyetler.pmiqdardeyisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspqiymetdeyisNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pqiymetdeyisColumn)
        End Function

        Public Sub SetpqiymetdeyisNull()
            Me(Me.tableselahiyetler.pqiymetdeyisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspazaltmaNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pazaltmaColumn)
        End Function

        Public Sub SetpazaltmaNull()
            Me(Me.tableselahiyetler.pazaltmaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspcariyesatisNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pcariyesatisColumn)
        End Function

        Public Sub SetpcariyesatisNull()
            Me(Me.tableselahiyetler.pcariyesatisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspkassaraporNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pkassaraporColumn)
        End Function

        Public Sub SetpkassaraporNull()
            Me(Me.tableselahiyetler.pkassaraporColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspbonusodemeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pbonusodemeColumn)
        End Function

        Public Sub SetpbonusodemeNull()
            Me(Me.tableselahiyetler.pbonusodemeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsnbxreportNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.nbxreportColumn)
        End Function

        Public Sub SetnbxreportNull()
            Me(Me.tableselahiyetler.nbxreportColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspsparametreNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.psparametreColumn)
        End Function

        Public Sub SetpsparametreNull()
            Me(Me.tableselahiyetler.psparametreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspqiymetgorNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pqiymetgorColumn)
        End Function

        Public Sub SetpqiymetgorNull()
            Me(Me.tableselahiyetler.pqiymetgorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspqiymetgorqaliqNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.pqiymetgorqaliqColumn)
        End Function

        Public Sub SetpqiymetgorqaliqNull()
            Me(Me.tableselahiyetler.pqiymetgorqaliqColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdeporaporgormeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.deporaporgormeColumn)
        End Function

        Public Sub SetdeporaporgormeNull()
            Me(Me.tableselahiyetler.deporaporgormeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdeposatissilmeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.deposatissilmeColumn)
        End Function

        Public Sub SetdeposatissilmeNull()
            Me(Me.tableselahiyetler.deposatissilmeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdepoalissilmeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.depoalissilmeColumn)
        End Function

        Public Sub SetdepoalissilmeNull()
            Me(Me.tableselahiyetler.depoalissilmeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdepoistifadecigormeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.depoistifadecigormeColumn)
        End Function

        Public Sub SetdepoistifadecigormeNull()
            Me(Me.tableselahiyetler.depoistifadecigormeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdepomiqdarduzelisNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.depomiqdarduzelisColumn)
        End Function

        Public Sub SetdepomiqdarduzelisNull()
            Me(Me.tableselahiyetler.depomiqdarduzelisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspalisqiymetNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.palisqiymetColumn)
        End Function

        Public Sub SetpalisqiymetNull()
            Me(Me.tableselahiyetler.palisqiymetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdeposatislargormeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.deposatislargormeColumn)
        End Function

        Public Sub SetdeposatislargormeNull()
            Me(Me.tableselahiyetler.deposatislargormeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsdepokassagormeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.depokassagormeColumn)
        End Function

        Public Sub SetdepokassagormeNull()
            Me(Me.tableselahiyetler.depokassagormeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsesassehfeNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.esassehfeColumn)
        End Function

        Public Sub SetesassehfeNull()
            Me(Me.tableselahiyetler.esassehfeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsalislarNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.alislarColumn)
        End Function

        Public Sub SetalislarNull()
            Me(Me.tableselahiyetler.alislarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IscarilerNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.carilerColumn)
        End Function

        Public Sub SetcarilerNull()
            Me(Me.tableselahiyetler.carilerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IstarixceNull() As Boolean
            Return Me.IsNull(Me.tableselahiyetler.tarixceColumn)
        End Function

        Public Sub SettarixceNull()
            Me(Me.tableselahiyetler.tarixceColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istifadecilerRow
        Inherits Global.System.Data.DataRow

        Private tableistifadeciler As istifadecilerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistifadeciler = CType(Me.Table,istifadecilerDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.idColumn) = value
            End Set
        End Property

        Public Property istifadeci() As String
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.istifadeciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istifadeci' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.istifadeciColumn) = value
            End Set
        End Property

        Public Property parol() As String
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.parolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parol' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.parolColumn) = value
            End Set
        End Property

        Public Property adsoyad() As String
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.adsoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adsoyad' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.adsoyadColumn) = value
            End Set
        End Property

        Public Property qeydtarix() As Date
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.qeydtarixColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qeydtarix' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.qeydtarixColumn) = value
            End Set
        End Property

        Public Property aktiv() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.aktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktiv' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.aktivColumn) = value
            End Set
        End Property

        Public Property pinkod() As String
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.pinkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pinkod' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.pinkodColumn) = value
            End Set
        End Property

        Public Property idambar() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.idambarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idambar' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.idambarColumn) = value
            End Set
        End Property

        Public Property idkassa() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistifadeciler.idkassaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idkassa' in table 'istifadeciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistifadeciler.idkassaColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tableistifadeciler.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsistifadeciNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.istifadeciColumn)
        End Function

        Public Sub SetistifadeciNull()
            Me(Me.tableistifadeciler.istifadeciColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsparolNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.parolColumn)
        End Function

        Public Sub SetparolNull()
            Me(Me.tableistifadeciler.parolColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsadsoyadNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.adsoyadColumn)
        End Function

        Public Sub SetadsoyadNull()
            Me(Me.tableistifadeciler.adsoyadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsqeydtarixNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.qeydtarixColumn)
        End Function

        Public Sub SetqeydtarixNull()
            Me(Me.tableistifadeciler.qeydtarixColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsaktivNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.aktivColumn)
        End Function

        Public Sub SetaktivNull()
            Me(Me.tableistifadeciler.aktivColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IspinkodNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.pinkodColumn)
        End Function

        Public Sub SetpinkodNull()
            Me(Me.tableistifadeciler.pinkodColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidambarNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.idambarColumn)
        End Function

        Public Sub SetidambarNull()
            Me(Me.tableistifadeciler.idambarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsidkassaNull() As Boolean
            Return Me.IsNull(Me.tableistifadeciler.idkassaColumn)
        End Function

        Public Sub SetidkassaNull()
            Me(Me.tableistifadeciler.idkassaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class sirketRow
        Inherits Global.System.Data.DataRow

        Private tablesirket As sirketDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesirket = CType(Me.Table,sirketDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Try
                    Return CType(Me(Me.tablesirket.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.idColumn) = value
            End Set
        End Property

        Public Property sirketad() As String
            Get
                Try
                    Return CType(Me(Me.tablesirket.sirketadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sirketad' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.sirketadColumn) = value
            End Set
        End Property

        Public Property unvan() As String
            Get
                Try
                    Return CType(Me(Me.tablesirket.unvanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unvan' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.unvanColumn) = value
            End Set
        End Property

        Public Property tel1() As String
            Get
                Try
                    Return CType(Me(Me.tablesirket.tel1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel1' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.tel1Column) = value
            End Set
        End Property

        Public Property tel2() As String
            Get
                Try
                    Return CType(Me(Me.tablesirket.tel2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel2' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.tel2Column) = value
            End Set
        End Property

        Public Property selahiyetli() As String
            Get
                Try
                    Return CType(Me(Me.tablesirket.selahiyetliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'selahiyetli' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.selahiyetliColumn) = value
            End Set
        End Property

        Public Property voen() As String
            Get
                Try
                    Return CType(Me(Me.tablesirket.voenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'voen' in table 'sirket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesirket.voenColumn) = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablesirket.idColumn)
        End Function

        Public Sub SetidNull()
            Me(Me.tablesirket.idColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IssirketadNull() As Boolean
            Return Me.IsNull(Me.tablesirket.sirketadColumn)
        End Function

        Public Sub SetsirketadNull()
            Me(Me.tablesirket.sirketadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsunvanNull() As Boolean
            Return Me.IsNull(Me.tablesirket.unvanColumn)
        End Function

        Public Sub SetunvanNull()
            Me(Me.tablesirket.unvanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istel1Null() As Boolean
            Return Me.IsNull(Me.tablesirket.tel1Column)
        End Function

        Public Sub Settel1Null()
            Me(Me.tablesirket.tel1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Istel2Null() As Boolean
            Return Me.IsNull(Me.tablesirket.tel2Column)
        End Function

        Public Sub Settel2Null()
            Me(Me.tablesirket.tel2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsselahiyetliNull() As Boolean
            Return Me.IsNull(Me.tablesirket.selahiyetliColumn)
        End Function

        Public Sub SetselahiyetliNull()
            Me(Me.tablesirket.selahiyetliColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsvoenNull() As Boolean
            Return Me.IsNull(Me.tablesirket.voenColumn)
        End Function

        Public Sub SetvoenNull()
            Me(Me.tablesirket.voenColumn) = Global.System.Convert.DBNull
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

    End Class

    Public Delegate Sub selahiyetlerRowChangeEventHandler(ByVal sender As Object, ByVal e As selahiyetlerRowChangeEvent)

    Public Class selahiyetlerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As selahiyetlerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As selahiyetlerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As selahiyetlerRow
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

    Public Delegate Sub istifadecilerRowChangeEventHandler(ByVal sender As Object, ByVal e As istifadecilerRowChangeEvent)

    Public Class istifadecilerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istifadecilerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istifadecilerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istifadecilerRow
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

    Public Delegate Sub sirketRowChangeEventHandler(ByVal sender As Object, ByVal e As sirketRowChangeEvent)

    Public Class sirketRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sirketRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As sirketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As sirketRow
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

End Class
