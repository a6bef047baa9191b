Partial Public Class setperakende
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PerakendegozleyenmallarDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerakendegozleyenmallarRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnidbasliq As Global.System.Data.DataColumn
        
        Private columnidmal As Global.System.Data.DataColumn
        
        Private columnqiymet As Global.System.Data.DataColumn
        
        Private columnmalad As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columnalisqiymet As Global.System.Data.DataColumn
        
        Private columnsatisqiymet As Global.System.Data.DataColumn
        
        Private columnmiqdar As Global.System.Data.DataColumn
        
        Private columnedv As Global.System.Data.DataColumn
        
        Private columnidolcu As Global.System.Data.DataColumn
        
        Private columnitemcodetype As Global.System.Data.DataColumn
        
        Private columnitemcuantytype As Global.System.Data.DataColumn
        
        Private columnperakendeqiymet As Global.System.Data.DataColumn
        
        Private columnicsay As Global.System.Data.DataColumn
        
        Private columnqaliq As Global.System.Data.DataColumn
        
        Private columnvattype As Global.System.Data.DataColumn
        
        Private columnkod As Global.System.Data.DataColumn
        
        Private columnidsatici As Global.System.Data.DataColumn
        
        Private columnsatici As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Perakendegozleyenmallar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idbasliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbasliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property maladColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmalad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property barkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alisqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalisqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property satisqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatisqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property miqdarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiqdar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property edvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idolcuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidolcu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property itemcodetypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemcodetype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property itemcuantytypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemcuantytype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property perakendeqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperakendeqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property icsayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicsay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vattypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvattype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idsaticiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidsatici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saticiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerakendegozleyenmallarRow
            Get
                Return CType(Me.Rows(index),PerakendegozleyenmallarRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendegozleyenmallarRowChanging As PerakendegozleyenmallarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendegozleyenmallarRowChanged As PerakendegozleyenmallarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendegozleyenmallarRowDeleting As PerakendegozleyenmallarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendegozleyenmallarRowDeleted As PerakendegozleyenmallarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPerakendegozleyenmallarRow(ByVal row As PerakendegozleyenmallarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPerakendegozleyenmallarRow(ByVal parentPegozlemebasliqRowByPegozlemebasliq_Perakendegozleyenmallar As PegozlemebasliqRow, ByVal idmal As Integer, ByVal qiymet As Decimal, ByVal malad As String, ByVal barkod As String, ByVal alisqiymet As Decimal, ByVal satisqiymet As Decimal, ByVal miqdar As String, ByVal edv As Decimal, ByVal idolcu As Integer, ByVal itemcodetype As Decimal, ByVal itemcuantytype As Decimal, ByVal perakendeqiymet As Decimal, ByVal icsay As Decimal, ByVal qaliq As Decimal, ByVal vattype As Decimal, ByVal kod As String, ByVal idsatici As Integer, ByVal satici As String) As PerakendegozleyenmallarRow
            Dim rowPerakendegozleyenmallarRow As PerakendegozleyenmallarRow = CType(Me.NewRow,PerakendegozleyenmallarRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, idmal, qiymet, malad, barkod, alisqiymet, satisqiymet, miqdar, edv, idolcu, itemcodetype, itemcuantytype, perakendeqiymet, icsay, qaliq, vattype, kod, idsatici, satici}
            If (Not (parentPegozlemebasliqRowByPegozlemebasliq_Perakendegozleyenmallar) Is Nothing) Then
                columnValuesArray(1) = parentPegozlemebasliqRowByPegozlemebasliq_Perakendegozleyenmallar(0)
            End If
            rowPerakendegozleyenmallarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerakendegozleyenmallarRow)
            Return rowPerakendegozleyenmallarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As PerakendegozleyenmallarRow
            Return CType(Me.Rows.Find(New Object() {id}),PerakendegozleyenmallarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerakendegozleyenmallarDataTable = CType(MyBase.Clone,PerakendegozleyenmallarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerakendegozleyenmallarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidbasliq = MyBase.Columns("idbasliq")
            Me.columnidmal = MyBase.Columns("idmal")
            Me.columnqiymet = MyBase.Columns("qiymet")
            Me.columnmalad = MyBase.Columns("malad")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnalisqiymet = MyBase.Columns("alisqiymet")
            Me.columnsatisqiymet = MyBase.Columns("satisqiymet")
            Me.columnmiqdar = MyBase.Columns("miqdar")
            Me.columnedv = MyBase.Columns("edv")
            Me.columnidolcu = MyBase.Columns("idolcu")
            Me.columnitemcodetype = MyBase.Columns("itemcodetype")
            Me.columnitemcuantytype = MyBase.Columns("itemcuantytype")
            Me.columnperakendeqiymet = MyBase.Columns("perakendeqiymet")
            Me.columnicsay = MyBase.Columns("icsay")
            Me.columnqaliq = MyBase.Columns("qaliq")
            Me.columnvattype = MyBase.Columns("vattype")
            Me.columnkod = MyBase.Columns("kod")
            Me.columnidsatici = MyBase.Columns("idsatici")
            Me.columnsatici = MyBase.Columns("satici")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidbasliq = New Global.System.Data.DataColumn("idbasliq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbasliq)
            Me.columnidmal = New Global.System.Data.DataColumn("idmal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmal)
            Me.columnqiymet = New Global.System.Data.DataColumn("qiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqiymet)
            Me.columnmalad = New Global.System.Data.DataColumn("malad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmalad)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnalisqiymet = New Global.System.Data.DataColumn("alisqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalisqiymet)
            Me.columnsatisqiymet = New Global.System.Data.DataColumn("satisqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatisqiymet)
            Me.columnmiqdar = New Global.System.Data.DataColumn("miqdar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiqdar)
            Me.columnedv = New Global.System.Data.DataColumn("edv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedv)
            Me.columnidolcu = New Global.System.Data.DataColumn("idolcu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidolcu)
            Me.columnitemcodetype = New Global.System.Data.DataColumn("itemcodetype", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcodetype)
            Me.columnitemcuantytype = New Global.System.Data.DataColumn("itemcuantytype", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemcuantytype)
            Me.columnperakendeqiymet = New Global.System.Data.DataColumn("perakendeqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperakendeqiymet)
            Me.columnicsay = New Global.System.Data.DataColumn("icsay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicsay)
            Me.columnqaliq = New Global.System.Data.DataColumn("qaliq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliq)
            Me.columnvattype = New Global.System.Data.DataColumn("vattype", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvattype)
            Me.columnkod = New Global.System.Data.DataColumn("kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod)
            Me.columnidsatici = New Global.System.Data.DataColumn("idsatici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidsatici)
            Me.columnsatici = New Global.System.Data.DataColumn("satici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatici)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnmalad.MaxLength = 250
            Me.columnbarkod.MaxLength = 50
            Me.columnmiqdar.MaxLength = 200
            Me.columnkod.MaxLength = 50
            Me.columnsatici.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPerakendegozleyenmallarRow() As PerakendegozleyenmallarRow
            Return CType(Me.NewRow,PerakendegozleyenmallarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerakendegozleyenmallarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerakendegozleyenmallarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerakendegozleyenmallarRowChanged(Me, New PerakendegozleyenmallarRowChangeEvent(CType(e.Row,PerakendegozleyenmallarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerakendegozleyenmallarRowChanging(Me, New PerakendegozleyenmallarRowChangeEvent(CType(e.Row,PerakendegozleyenmallarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerakendegozleyenmallarRowDeleted(Me, New PerakendegozleyenmallarRowChangeEvent(CType(e.Row,PerakendegozleyenmallarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerakendegozleyenmallarRowDeleting(Me, New PerakendegozleyenmallarRowChangeEvent(CType(e.Row,PerakendegozleyenmallarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePerakendegozleyenmallarRow(ByVal row As PerakendegozleyenmallarRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
