Option Strict Off
Option Explicit On

Partial Public Class setqebz
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Qebz_BasliqDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Qebz_BasliqRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idcariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idqaimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property adsoyadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadsoyad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntel1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntel2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property email1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idkartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkart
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qaliqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqaliq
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Qebz_BasliqRow
            Get
                Return CType(Me.Rows(index),_Qebz_BasliqRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_Qebz_BasliqRow(ByVal row As _Qebz_BasliqRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Qebz_BasliqRow( _
                    ByVal tarix1 As Date,  _
                    ByVal tarix2 As Date,  _
                    ByVal saat As Date,  _
                    ByVal nomre As String,  _
                    ByVal qaimeno As String,  _
                    ByVal qeydler As String,  _
                    ByVal cariad As String,  _
                    ByVal kassaad As String,  _
                    ByVal qaimetipi As String,  _
                    ByVal odemetip As String,  _
                    ByVal mebleg As Decimal,  _
                    ByVal endirim As Decimal,  _
                    ByVal endirimfaiz As Decimal,  _
                    ByVal edvtoplam As Decimal,  _
                    ByVal yekunmebleg As Decimal,  _
                    ByVal odendi As Decimal,  _
                    ByVal qaytarildi As Decimal,  _
                    ByVal documentid As String,  _
                    ByVal documentnumber As Decimal,  _
                    ByVal shiftdocumentnumber As Decimal,  _
                    ByVal shortdocumentid As String,  _
                    ByVal nagdodeme As Decimal,  _
                    ByVal kreditodeme As Decimal,  _
                    ByVal bonusodeme As Decimal,  _
                    ByVal barkod As String,  _
                    ByVal istifadeci As String,  _
                    ByVal idcari As Integer,  _
                    ByVal idqaime As Integer,  _
                    ByVal adsoyad As String,  _
                    ByVal firma As String,  _
                    ByVal tel1 As String,  _
                    ByVal tel2 As String,  _
                    ByVal email1 As String,  _
                    ByVal Expr1 As String,  _
                    ByVal idkart As Integer,  _
                    ByVal kredit As Decimal,  _
                    ByVal qaliq As Decimal) As _Qebz_BasliqRow
            Dim row_Qebz_BasliqRow As _Qebz_BasliqRow = CType(Me.NewRow,_Qebz_BasliqRow)
            Dim columnValuesArray() As Object = New Object() {tarix1, tarix2, saat, nomre, qaimeno, qeydler, cariad, kassaad, qaimetipi, odemetip, mebleg, endirim, endirimfaiz, edvtoplam, yekunmebleg, odendi, qaytarildi, documentid, documentnumber, shiftdocumentnumber, shortdocumentid, nagdodeme, kreditodeme, bonusodeme, barkod, istifadeci, Nothing, idcari, idqaime, adsoyad, firma, tel1, tel2, email1, Expr1, idkart, kredit, qaliq}
            row_Qebz_BasliqRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_Qebz_BasliqRow)
            Return row_Qebz_BasliqRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As _Qebz_BasliqRow
            Return CType(Me.Rows.Find(New Object() {id}),_Qebz_BasliqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _Qebz_BasliqDataTable = CType(MyBase.Clone,_Qebz_BasliqDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _Qebz_BasliqDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columntarix2 = MyBase.Columns("tarix2")
            Me.columnsaat = MyBase.Columns("saat")
            Me.columnnomre = MyBase.Columns("nomre")
            Me.columnqaimeno = MyBase.Columns("qaimeno")
            Me.columnqeydler = MyBase.Columns("qeydler")
            Me.columncariad = MyBase.Columns("cariad")
            Me.columnkassaad = MyBase.Columns("kassaad")
            Me.columnqaimetipi = MyBase.Columns("qaimetipi")
            Me.columnodemetip = MyBase.Columns("odemetip")
            Me.columnmebleg = MyBase.Columns("mebleg")
            Me.columnendirim = MyBase.Columns("endirim")
            Me.columnendirimfaiz = MyBase.Columns("endirimfaiz")
            Me.columnedvtoplam = MyBase.Columns("edvtoplam")
            Me.columnyekunmebleg = MyBase.Columns("yekunmebleg")
            Me.columnodendi = MyBase.Columns("odendi")
            Me.columnqaytarildi = MyBase.Columns("qaytarildi")
            Me.columndocumentid = MyBase.Columns("documentid")
            Me.columndocumentnumber = MyBase.Columns("documentnumber")
            Me.columnshiftdocumentnumber = MyBase.Columns("shiftdocumentnumber")
            Me.columnshortdocumentid = MyBase.Columns("shortdocumentid")
            Me.columnnagdodeme = MyBase.Columns("nagdodeme")
            Me.columnkreditodeme = MyBase.Columns("kreditodeme")
            Me.columnbonusodeme = MyBase.Columns("bonusodeme")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnistifadeci = MyBase.Columns("istifadeci")
            Me.columnid = MyBase.Columns("id")
            Me.columnidcari = MyBase.Columns("idcari")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnadsoyad = MyBase.Columns("adsoyad")
            Me.columnfirma = MyBase.Columns("firma")
            Me.columntel1 = MyBase.Columns("tel1")
            Me.columntel2 = MyBase.Columns("tel2")
            Me.columnemail1 = MyBase.Columns("email1")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnidkart = MyBase.Columns("idkart")
            Me.columnkredit = MyBase.Columns("kredit")
            Me.columnqaliq = MyBase.Columns("qaliq")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columncariad = New Global.System.Data.DataColumn("cariad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariad)
            Me.columnkassaad = New Global.System.Data.DataColumn("kassaad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassaad)
            Me.columnqaimetipi = New Global.System.Data.DataColumn("qaimetipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimetipi)
            Me.columnodemetip = New Global.System.Data.DataColumn("odemetip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodemetip)
            Me.columnmebleg = New Global.System.Data.DataColumn("mebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmebleg)
            Me.columnendirim = New Global.System.Data.DataColumn("endirim", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendirim)
            Me.columnendirimfaiz = New Global.System.Data.DataColumn("endirimfaiz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendirimfaiz)
            Me.columnedvtoplam = New Global.System.Data.DataColumn("edvtoplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedvtoplam)
            Me.columnyekunmebleg = New Global.System.Data.DataColumn("yekunmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyekunmebleg)
            Me.columnodendi = New Global.System.Data.DataColumn("odendi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodendi)
            Me.columnqaytarildi = New Global.System.Data.DataColumn("qaytarildi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaytarildi)
            Me.columndocumentid = New Global.System.Data.DataColumn("documentid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumentid)
            Me.columndocumentnumber = New Global.System.Data.DataColumn("documentnumber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumentnumber)
            Me.columnshiftdocumentnumber = New Global.System.Data.DataColumn("shiftdocumentnumber", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiftdocumentnumber)
            Me.columnshortdocumentid = New Global.System.Data.DataColumn("shortdocumentid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshortdocumentid)
            Me.columnnagdodeme = New Global.System.Data.DataColumn("nagdodeme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnagdodeme)
            Me.columnkreditodeme = New Global.System.Data.DataColumn("kreditodeme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkreditodeme)
            Me.columnbonusodeme = New Global.System.Data.DataColumn("bonusodeme", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonusodeme)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnistifadeci = New Global.System.Data.DataColumn("istifadeci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistifadeci)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidcari = New Global.System.Data.DataColumn("idcari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcari)
            Me.columnidqaime = New Global.System.Data.DataColumn("idqaime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaime)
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
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnidkart = New Global.System.Data.DataColumn("idkart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkart)
            Me.columnkredit = New Global.System.Data.DataColumn("kredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkredit)
            Me.columnqaliq = New Global.System.Data.DataColumn("qaliq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliq)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnnomre.MaxLength = 150
            Me.columnqaimeno.MaxLength = 150
            Me.columnqeydler.MaxLength = 250
            Me.columncariad.MaxLength = 150
            Me.columnkassaad.MaxLength = 50
            Me.columnqaimetipi.MaxLength = 100
            Me.columnodemetip.MaxLength = 50
            Me.columndocumentid.MaxLength = 200
            Me.columnshortdocumentid.MaxLength = 250
            Me.columnbarkod.MaxLength = 50
            Me.columnistifadeci.MaxLength = 100
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnadsoyad.MaxLength = 150
            Me.columnfirma.MaxLength = 150
            Me.columntel1.MaxLength = 50
            Me.columntel2.MaxLength = 50
            Me.columnemail1.MaxLength = 50
            Me.columnExpr1.MaxLength = 200
            Me.columnkredit.AllowDBNull = false
            Me.columnqaliq.ReadOnly = true
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableQebz_Basliq")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Qebz-Basliq")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Qebz_BasliqRow() As _Qebz_BasliqRow
            Return CType(Me.NewRow,_Qebz_BasliqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _Qebz_BasliqRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_Qebz_BasliqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _Qebz_BasliqRowChanged(Me, New _Qebz_BasliqRowChangeEvent(CType(e.Row,_Qebz_BasliqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _Qebz_BasliqRowChanging(Me, New _Qebz_BasliqRowChangeEvent(CType(e.Row,_Qebz_BasliqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _Qebz_BasliqRowDeleted(Me, New _Qebz_BasliqRowChangeEvent(CType(e.Row,_Qebz_BasliqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _Qebz_BasliqRowDeleting(Me, New _Qebz_BasliqRowChangeEvent(CType(e.Row,_Qebz_BasliqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Qebz_BasliqRow(ByVal row As _Qebz_BasliqRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setqebz = New setqebz()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Qebz_BasliqDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
