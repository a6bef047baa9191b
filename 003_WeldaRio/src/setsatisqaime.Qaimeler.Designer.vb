Option Strict Off
Option Explicit On

Partial Public Class setsatisqaime
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QaimelerDataTable
        Inherits Global.System.Data.TypedTableBase(Of QaimelerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idkartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idodenistipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidodenistip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idambarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidambar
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
        Public ReadOnly Property nomreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaimenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaimeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property meblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmebleg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property endirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendirim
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
        Public ReadOnly Property edvtoplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedvtoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property yekunmeblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyekunmebleg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaimegorunenmenblegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaimegorunenmenbleg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property odendiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodendi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaytarildiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaytarildi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property documentidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumentid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property documentnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumentnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shiftdocumentnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshiftdocumentnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shortdocumentidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshortdocumentid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nagdodemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnagdodeme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property kreditodemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkreditodeme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bonusodemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonusodeme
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
        Public ReadOnly Property barkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idbonustipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbonustip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idemekdasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidemekdas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bonusbarkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonusbarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bonusfaizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonusfaiz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fiscalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiscalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fiscalNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiscalNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property rrnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property authColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnauth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property card_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncard_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property checkNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheckNum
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
        Public ReadOnly Property kreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkredit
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As QaimelerRow
            Get
                Return CType(Me.Rows(index),QaimelerRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQaimelerRow(ByVal row As QaimelerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQaimelerRow( _
                    ByVal idqaimetip As Integer,  _
                    ByVal idqaime As Integer,  _
                    ByVal idcari As Integer,  _
                    ByVal idistifadeci As Integer,  _
                    ByVal idkassa As Integer,  _
                    ByVal idkart As Integer,  _
                    ByVal idodenistip As Integer,  _
                    ByVal idambar As Integer,  _
                    ByVal tarix1 As Date,  _
                    ByVal tarix2 As Date,  _
                    ByVal saat As Date,  _
                    ByVal nomre As String,  _
                    ByVal qaimeno As String,  _
                    ByVal mebleg As Decimal,  _
                    ByVal endirim As Decimal,  _
                    ByVal endirimfaiz As Decimal,  _
                    ByVal edvtoplam As Decimal,  _
                    ByVal yekunmebleg As Decimal,  _
                    ByVal qaimegorunenmenbleg As Decimal,  _
                    ByVal odendi As Decimal,  _
                    ByVal qaytarildi As Decimal,  _
                    ByVal documentid As String,  _
                    ByVal documentnumber As Decimal,  _
                    ByVal shiftdocumentnumber As Decimal,  _
                    ByVal shortdocumentid As String,  _
                    ByVal nagdodeme As Decimal,  _
                    ByVal kreditodeme As Decimal,  _
                    ByVal bonusodeme As Decimal,  _
                    ByVal qeydler As String,  _
                    ByVal barkod As String,  _
                    ByVal idbonustip As Integer,  _
                    ByVal idemekdas As Integer,  _
                    ByVal bonusbarkod As String,  _
                    ByVal bonusfaiz As Decimal,  _
                    ByVal fiscalID As String,  _
                    ByVal fiscalNum As String,  _
                    ByVal rrn As String,  _
                    ByVal auth As String,  _
                    ByVal card_num As String,  _
                    ByVal checkNum As String,  _
                    ByVal Workperiodid As Integer,  _
                    ByVal kredit As Decimal) As QaimelerRow
            Dim rowQaimelerRow As QaimelerRow = CType(Me.NewRow,QaimelerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idqaimetip, idqaime, idcari, idistifadeci, idkassa, idkart, idodenistip, idambar, tarix1, tarix2, saat, nomre, qaimeno, mebleg, endirim, endirimfaiz, edvtoplam, yekunmebleg, qaimegorunenmenbleg, odendi, qaytarildi, documentid, documentnumber, shiftdocumentnumber, shortdocumentid, nagdodeme, kreditodeme, bonusodeme, qeydler, barkod, idbonustip, idemekdas, bonusbarkod, bonusfaiz, fiscalID, fiscalNum, rrn, auth, card_num, checkNum, Workperiodid, kredit}
            rowQaimelerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQaimelerRow)
            Return rowQaimelerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As QaimelerRow
            Return CType(Me.Rows.Find(New Object() {id}),QaimelerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QaimelerDataTable = CType(MyBase.Clone,QaimelerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QaimelerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidqaimetip = MyBase.Columns("idqaimetip")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnidcari = MyBase.Columns("idcari")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columnidkassa = MyBase.Columns("idkassa")
            Me.columnidkart = MyBase.Columns("idkart")
            Me.columnidodenistip = MyBase.Columns("idodenistip")
            Me.columnidambar = MyBase.Columns("idambar")
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columntarix2 = MyBase.Columns("tarix2")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnqaimeno = MyBase.Columns("qaimeno")
            Me.columnmebleg = MyBase.Columns("mebleg")
            Me.columnendirim = MyBase.Columns("endirim")
            Me.columnendirimfaiz = MyBase.Columns("endirimfaiz")
            Me.columnedvtoplam = MyBase.Columns("edvtoplam")
            Me.columnyekunmebleg = MyBase.Columns("yekunmebleg")
            Me.columnqaimegorunenmenbleg = MyBase.Columns("qaimegorunenmenbleg")
            Me.columnodendi = MyBase.Columns("odendi")
            Me.columnqaytarildi = MyBase.Columns("qaytarildi")
            Me.columndocumentid = MyBase.Columns("documentid")
            Me.columndocumentnumber = MyBase.Columns("documentnumber")
            Me.columnshiftdocumentnumber = MyBase.Columns("shiftdocumentnumber")
            Me.columnshortdocumentid = MyBase.Columns("shortdocumentid")
            Me.columnnagdodeme = MyBase.Columns("nagdodeme")
            Me.columnkreditodeme = MyBase.Columns("kreditodeme")
            Me.columnbonusodeme = MyBase.Columns("bonusodeme")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnidbonustip = MyBase.Columns("idbonustip")
            Me.columnidemekdas = MyBase.Columns("idemekdas")
            Me.columnbonusbarkod = MyBase.Columns("bonusbarkod")
            Me.columnbonusfaiz = MyBase.Columns("bonusfaiz")
            Me.columnfiscalID = MyBase.Columns("fiscalID")
            Me.columnfiscalNum = MyBase.Columns("fiscalNum")
            Me.columnrrn = MyBase.Columns("rrn")
            Me.columnauth = MyBase.Columns("auth")
            Me.columncard_num = MyBase.Columns("card_num")
            Me.columncheckNum = MyBase.Columns("checkNum")
            Me.columnWorkperiodid = MyBase.Columns("Workperiodid")
            Me.columnkredit = MyBase.Columns("kredit")
        End Sub
        
    End Class
    
End Class
