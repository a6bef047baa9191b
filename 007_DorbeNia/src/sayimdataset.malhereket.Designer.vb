Option Strict Off
Option Explicit On

Partial Public Class sayimdataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class malhereketDataTable
        Inherits Global.System.Data.TypedTableBase(Of malhereketRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tarix1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntarix1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tarix2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntarix2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property girenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngiren
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cixanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncixan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property menfetqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmenfetqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property girenqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngirenqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cixanqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncixanqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property endrimsonracixanqiymetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendrimsonracixanqiymet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property satisqiymetiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsatisqiymeti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property endirimfaizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendirimfaiz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property endirimmeblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendirimmebleg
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
        Public ReadOnly Property edvmeblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedvmebleg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idistifadeciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidistifadeci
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
        Public ReadOnly Property miqdarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiqdar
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
        Public ReadOnly Property mehsuladColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmehsulad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nomreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qeydlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqeydler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property itemqodetypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemqodetype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property itemquantytpyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitemquantytpye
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
        Public ReadOnly Property silinmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsilinme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idkassasilinmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkassasilinme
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
        Public ReadOnly Property sayimqaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsayimqaliq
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
        Public ReadOnly Property kodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkod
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WorkperiodidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkperiodid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property evvelkiqaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevvelkiqaliq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As malhereketRow
            Get
                Return CType(Me.Rows(index),malhereketRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddmalhereketRow(ByVal row As malhereketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddmalhereketRow(ByVal idservis As Integer, ByVal idqaime As Integer, ByVal idqaimetipi As Integer, ByVal idcari As Integer, ByVal idambar As Integer, ByVal idmal As Integer, ByVal tarix1 As Date, ByVal tarix2 As Date, ByVal saat As Date, ByVal giren As Decimal, ByVal cixan As Decimal, ByVal menfetqiymet As Decimal, ByVal girenqiymet As Decimal, ByVal cixanqiymet As Decimal, ByVal endrimsonracixanqiymet As Decimal, ByVal satisqiymeti As Decimal, ByVal endirimfaiz As Decimal, ByVal endirimmebleg As Decimal, ByVal edv As Decimal, ByVal edvmebleg As Decimal, ByVal idistifadeci As Integer, ByVal barkod As String, ByVal miqdar As Decimal, ByVal qiymet As Decimal, ByVal mehsulad As String, ByVal nomre As String, ByVal qeydler As String, ByVal itemqodetype As Decimal, ByVal itemquantytpye As Decimal, ByVal idolcu As Integer, ByVal silinme As Decimal, ByVal idkassasilinme As Decimal, ByVal vattype As Decimal, ByVal idsatici As Integer, ByVal satici As String, ByVal setirtoplam As Decimal, ByVal iadesetirtoplam As Decimal, ByVal sayimqaliq As Decimal, ByVal icsay As Decimal, ByVal kod As String, ByVal sqiymet2 As Decimal, ByVal Workperiodid As Integer, ByVal evvelkiqaliq As Decimal) As malhereketRow
            Dim rowmalhereketRow As malhereketRow = CType(Me.NewRow,malhereketRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idservis, idqaime, idqaimetipi, idcari, idambar, idmal, tarix1, tarix2, saat, giren, cixan, menfetqiymet, girenqiymet, cixanqiymet, endrimsonracixanqiymet, satisqiymeti, endirimfaiz, endirimmebleg, edv, edvmebleg, idistifadeci, barkod, miqdar, qiymet, mehsulad, nomre, qeydler, itemqodetype, itemquantytpye, idolcu, silinme, idkassasilinme, vattype, idsatici, satici, setirtoplam, iadesetirtoplam, sayimqaliq, icsay, kod, sqiymet2, Workperiodid, evvelkiqaliq}
            rowmalhereketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmalhereketRow)
            Return rowmalhereketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As malhereketRow
            Return CType(Me.Rows.Find(New Object() {id}),malhereketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As malhereketDataTable = CType(MyBase.Clone,malhereketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New malhereketDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidservis = MyBase.Columns("idservis")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnidqaimetipi = MyBase.Columns("idqaimetipi")
            Me.columnidcari = MyBase.Columns("idcari")
            Me.columnidambar = MyBase.Columns("idambar")
            Me.columnidmal = MyBase.Columns("idmal")
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columntarix2 = MyBase.Columns("tarix2")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columngiren = MyBase.Columns("giren")
            Me.columncixan = MyBase.Columns("cixan")
            Me.columnmenfetqiymet = MyBase.Columns("menfetqiymet")
            Me.columngirenqiymet = MyBase.Columns("girenqiymet")
            Me.columncixanqiymet = MyBase.Columns("cixanqiymet")
            Me.columnendrimsonracixanqiymet = MyBase.Columns("endrimsonracixanqiymet")
            Me.columnsatisqiymeti = MyBase.Columns("satisqiymeti")
            Me.columnendirimfaiz = MyBase.Columns("endirimfaiz")
            Me.columnendirimmebleg = MyBase.Columns("endirimmebleg")
            Me.columnedv = MyBase.Columns("edv")
            Me.columnedvmebleg = MyBase.Columns("edvmebleg")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnmiqdar = MyBase.Columns("miqdar")
            Me.columnqiymet = MyBase.Columns("qiymet")
            Me.columnmehsulad = MyBase.Columns("mehsulad")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnitemqodetype = MyBase.Columns("itemqodetype")
            Me.columnitemquantytpye = MyBase.Columns("itemquantytpye")
            Me.columnidolcu = MyBase.Columns("idolcu")
            Me.columnsilinme = MyBase.Columns("silinme")
            Me.columnidkassasilinme = MyBase.Columns("idkassasilinme")
            Me.columnvattype = MyBase.Columns("vattype")
            Me.columnidsatici = MyBase.Columns("idsatici")
            Me.columnsatici = MyBase.Columns("satici")
            Me.columnsetirtoplam = MyBase.Columns("setirtoplam")
            Me.columniadesetirtoplam = MyBase.Columns("iadesetirtoplam")
            Me.columnsayimqaliq = MyBase.Columns("sayimqaliq")
            Me.columnicsay = MyBase.Columns("icsay")
            Me.columnkod = MyBase.Columns("kod")
            Me.columnsqiymet2 = MyBase.Columns("sqiymet2")
            Me.columnWorkperiodid = MyBase.Columns("Workperiodid")
            Me.columnevvelkiqaliq = MyBase.Columns("evvelkiqaliq")
        End Sub
        
    End Class
    
End Class
