Option Strict Off
Option Explicit On

Partial Public Class setperakende
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PerakendemalhereketDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerakendemalhereketRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property icsayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicsay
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property setirtoplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsetirtoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iadesetirtoplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniadesetirtoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sqiymet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsqiymet2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerakendemalhereketRow
            Get
                Return CType(Me.Rows(index),PerakendemalhereketRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendemalhereketRowChanging As PerakendemalhereketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendemalhereketRowChanged As PerakendemalhereketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendemalhereketRowDeleting As PerakendemalhereketRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PerakendemalhereketRowDeleted As PerakendemalhereketRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPerakendemalhereketRow(ByVal row As PerakendemalhereketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPerakendemalhereketRow( _
                    ByVal idcari As Integer,  _
                    ByVal idambar As Integer,  _
                    ByVal idmal As Integer,  _
                    ByVal tarix1 As Date,  _
                    ByVal tarix2 As Date,  _
                    ByVal saat As Date,  _
                    ByVal giren As Decimal,  _
                    ByVal cixan As Decimal,  _
                    ByVal girenqiymet As Decimal,  _
                    ByVal cixanqiymet As Decimal,  _
                    ByVal endirimfaiz As Decimal,  _
                    ByVal edv As Decimal,  _
                    ByVal miqdar As Decimal,  _
                    ByVal Satisqiymet As Decimal,  _
                    ByVal idistifadeci As Integer,  _
                    ByVal nomre As String,  _
                    ByVal idqaime As Integer,  _
                    ByVal idqaimetipi As Integer,  _
                    ByVal endirimmebleg As Decimal,  _
                    ByVal edvmebleg As Decimal,  _
                    ByVal endrimsonracixanqiymet As Decimal,  _
                    ByVal itemqodetype As Decimal,  _
                    ByVal itemquantytpye As Decimal,  _
                    ByVal idolcu As Integer,  _
                    ByVal qiymet As Decimal,  _
                    ByVal barkod As String,  _
                    ByVal mehsulad As String,  _
                    ByVal silinme As Decimal,  _
                    ByVal idkassasilinme As Decimal,  _
                    ByVal qeydler As String,  _
                    ByVal menfetqiymet As Decimal,  _
                    ByVal icsay As Decimal,  _
                    ByVal kod As String,  _
                    ByVal qaliq As Decimal,  _
                    ByVal vattype As Decimal,  _
                    ByVal idsatici As Integer,  _
                    ByVal satici As String,  _
                    ByVal setirtoplam As Decimal,  _
                    ByVal iadesetirtoplam As Decimal,  _
                    ByVal sqiymet2 As Decimal) As PerakendemalhereketRow
            Dim rowPerakendemalhereketRow As PerakendemalhereketRow = CType(Me.NewRow,PerakendemalhereketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idcari, idambar, idmal, tarix1, tarix2, saat, giren, cixan, girenqiymet, cixanqiymet, endirimfaiz, edv, miqdar, Satisqiymet, idistifadeci, nomre, idqaime, idqaimetipi, endirimmebleg, edvmebleg, endrimsonracixanqiymet, itemqodetype, itemquantytpye, idolcu, qiymet, barkod, mehsulad, silinme, idkassasilinme, qeydler, menfetqiymet, icsay, kod, qaliq, vattype, idsatici, satici, setirtoplam, iadesetirtoplam, sqiymet2}
            rowPerakendemalhereketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerakendemalhereketRow)
            Return rowPerakendemalhereketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As PerakendemalhereketRow
            Return CType(Me.Rows.Find(New Object() {id}),PerakendemalhereketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerakendemalhereketDataTable = CType(MyBase.Clone,PerakendemalhereketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerakendemalhereketDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidcari = MyBase.Columns("idcari")
            Me.columnidambar = MyBase.Columns("idambar")
            Me.columnidmal = MyBase.Columns("idmal")
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columntarix2 = MyBase.Columns("tarix2")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columngiren = MyBase.Columns("giren")
            Me.columncixan = MyBase.Columns("cixan")
            Me.columngirenqiymet = MyBase.Columns("girenqiymet")
            Me.columncixanqiymet = MyBase.Columns("cixanqiymet")
            Me.columnendirimfaiz = MyBase.Columns("endirimfaiz")
            Me.columnedv = MyBase.Columns("edv")
            Me.columnmiqdar = MyBase.Columns("miqdar")
            Me.columnSatisqiymet = MyBase.Columns("Satisqiymet")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnidqaimetipi = MyBase.Columns("idqaimetipi")
            Me.columnendirimmebleg = MyBase.Columns("endirimmebleg")
            Me.columnedvmebleg = MyBase.Columns("edvmebleg")
            Me.columnendrimsonracixanqiymet = MyBase.Columns("endrimsonracixanqiymet")
            Me.columnitemqodetype = MyBase.Columns("itemqodetype")
            Me.columnitemquantytpye = MyBase.Columns("itemquantytpye")
            Me.columnidolcu = MyBase.Columns("idolcu")
            Me.columnqiymet = MyBase.Columns("qiymet")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnmehsulad = MyBase.Columns("mehsulad")
            Me.columnsilinme = MyBase.Columns("silinme")
            Me.columnidkassasilinme = MyBase.Columns("idkassasilinme")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnmenfetqiymet = MyBase.Columns("menfetqiymet")
            Me.columnicsay = MyBase.Columns("icsay")
            Me.columnkod = MyBase.Columns("kod")
            Me.columnqaliq = MyBase.Columns("qaliq")
            Me.columnvattype = MyBase.Columns("vattype")
            Me.columnidsatici = MyBase.Columns("idsatici")
            Me.columnsatici = MyBase.Columns("satici")
            Me.columnsetirtoplam = MyBase.Columns("setirtoplam")
            Me.columniadesetirtoplam = MyBase.Columns("iadesetirtoplam")
            Me.columnsqiymet2 = MyBase.Columns("sqiymet2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidcari = New Global.System.Data.DataColumn("idcari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcari)
            Me.columnidambar = New Global.System.Data.DataColumn("idambar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidambar)
            Me.columnidmal = New Global.System.Data.DataColumn("idmal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmal)
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columntarix2 = New Global.System.Data.DataColumn("tarix2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix2)
            Me.columnsaat = New Global.System.Data.DataColumn("saat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaat)
            Me.columngiren = New Global.System.Data.DataColumn("giren", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngiren)
            Me.columncixan = New Global.System.Data.DataColumn("cixan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixan)
            Me.columngirenqiymet = New Global.System.Data.DataColumn("girenqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirenqiymet)
            Me.columncixanqiymet = New Global.System.Data.DataColumn("cixanqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixanqiymet)
            Me.columnendirimfaiz = New Global.System.Data.DataColumn("endirimfaiz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendirimfaiz)
            Me.columnedv = New Global.System.Data.DataColumn("edv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedv)
            Me.columnmiqdar = New Global.System.Data.DataColumn("miqdar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiqdar)
            Me.columnSatisqiymet = New Global.System.Data.DataColumn("Satisqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisqiymet)
            Me.columnidistifadeci = New Global.System.Data.DataColumn("idistifadeci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidistifadeci)
            Me.columnnomre = New Global.System.Data.DataColumn("nomre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomre)
            Me.columnidqaime = New Global.System.Data.DataColumn("idqaime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaime)
            Me.columnidqaimetipi = New Global.System.Data.DataColumn("idqaimetipi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaimetipi)
            Me.columnendirimmebleg = New Global.System.Data.DataColumn("endirimmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendirimmebleg)
            Me.columnedvmebleg = New Global.System.Data.DataColumn("edvmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedvmebleg)
            Me.columnendrimsonracixanqiymet = New Global.System.Data.DataColumn("endrimsonracixanqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendrimsonracixanqiymet)
            Me.columnitemqodetype = New Global.System.Data.DataColumn("itemqodetype", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemqodetype)
            Me.columnitemquantytpye = New Global.System.Data.DataColumn("itemquantytpye", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitemquantytpye)
            Me.columnidolcu = New Global.System.Data.DataColumn("idolcu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidolcu)
            Me.columnqiymet = New Global.System.Data.DataColumn("qiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqiymet)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnmehsulad = New Global.System.Data.DataColumn("mehsulad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsulad)
            Me.columnsilinme = New Global.System.Data.DataColumn("silinme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsilinme)
            Me.columnidkassasilinme = New Global.System.Data.DataColumn("idkassasilinme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkassasilinme)
            Me.columnqeydler = New Global.System.Data.DataColumn("qeydler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnmenfetqiymet = New Global.System.Data.DataColumn("menfetqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmenfetqiymet)
            Me.columnicsay = New Global.System.Data.DataColumn("icsay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicsay)
            Me.columnkod = New Global.System.Data.DataColumn("kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod)
            Me.columnqaliq = New Global.System.Data.DataColumn("qaliq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliq)
            Me.columnvattype = New Global.System.Data.DataColumn("vattype", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvattype)
            Me.columnidsatici = New Global.System.Data.DataColumn("idsatici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidsatici)
            Me.columnsatici = New Global.System.Data.DataColumn("satici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsatici)
            Me.columnsetirtoplam = New Global.System.Data.DataColumn("setirtoplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsetirtoplam)
            Me.columniadesetirtoplam = New Global.System.Data.DataColumn("iadesetirtoplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniadesetirtoplam)
            Me.columnsqiymet2 = New Global.System.Data.DataColumn("sqiymet2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqiymet2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnidcari.DefaultValue = CType(0,Integer)
            Me.columnidambar.DefaultValue = CType(0,Integer)
            Me.columnidmal.DefaultValue = CType(0,Integer)
            Me.columngiren.DefaultValue = CType(0,Decimal)
            Me.columncixan.DefaultValue = CType(0,Decimal)
            Me.columngirenqiymet.DefaultValue = CType(0,Decimal)
            Me.columncixanqiymet.DefaultValue = CType(0,Decimal)
            Me.columnendirimfaiz.DefaultValue = CType(0,Decimal)
            Me.columnedv.DefaultValue = CType(0,Decimal)
            Me.columnmiqdar.DefaultValue = CType(0,Decimal)
            Me.columnSatisqiymet.DefaultValue = CType(0,Decimal)
            Me.columnnomre.MaxLength = 50
            Me.columnidqaime.DefaultValue = CType(0,Integer)
            Me.columnidqaimetipi.DefaultValue = CType(0,Integer)
            Me.columnendirimmebleg.DefaultValue = CType(0,Decimal)
            Me.columnedvmebleg.DefaultValue = CType(0,Decimal)
            Me.columnendrimsonracixanqiymet.DefaultValue = CType(0,Decimal)
            Me.columnitemqodetype.DefaultValue = CType(0,Decimal)
            Me.columnitemquantytpye.DefaultValue = CType(0,Decimal)
            Me.columnidolcu.DefaultValue = CType(0,Integer)
            Me.columnqiymet.DefaultValue = CType(0,Decimal)
            Me.columnbarkod.MaxLength = 50
            Me.columnmehsulad.MaxLength = 150
            Me.columnsilinme.DefaultValue = CType(0,Decimal)
            Me.columnidkassasilinme.DefaultValue = CType(0,Decimal)
            Me.columnqeydler.MaxLength = 200
            Me.columnicsay.DefaultValue = CType(0,Decimal)
            Me.columnqaliq.DefaultValue = CType(0,Decimal)
            Me.columnvattype.DefaultValue = CType(0,Decimal)
            Me.columnidsatici.DefaultValue = CType(0,Integer)
            Me.columnsetirtoplam.DefaultValue = CType(0,Decimal)
            Me.columniadesetirtoplam.DefaultValue = CType(0,Decimal)
            Me.columnsqiymet2.AllowDBNull = false
            Me.columnsqiymet2.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPerakendemalhereketRow() As PerakendemalhereketRow
            Return CType(Me.NewRow,PerakendemalhereketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerakendemalhereketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerakendemalhereketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PerakendemalhereketRowChangedEvent) Is Nothing) Then
                RaiseEvent PerakendemalhereketRowChanged(Me, New PerakendemalhereketRowChangeEvent(CType(e.Row,PerakendemalhereketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PerakendemalhereketRowChangingEvent) Is Nothing) Then
                RaiseEvent PerakendemalhereketRowChanging(Me, New PerakendemalhereketRowChangeEvent(CType(e.Row,PerakendemalhereketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PerakendemalhereketRowDeletedEvent) Is Nothing) Then
                RaiseEvent PerakendemalhereketRowDeleted(Me, New PerakendemalhereketRowChangeEvent(CType(e.Row,PerakendemalhereketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PerakendemalhereketRowDeletingEvent) Is Nothing) Then
                RaiseEvent PerakendemalhereketRowDeleting(Me, New PerakendemalhereketRowChangeEvent(CType(e.Row,PerakendemalhereketRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePerakendemalhereketRow(ByVal row As PerakendemalhereketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
