Option Strict Off
Option Explicit On

Partial Public Class qaimeqaytar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QaimelerDataTable
        Inherits Global.System.Data.TypedTableBase(Of QaimelerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idqaimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaime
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
        Public Overloads Function AddQaimelerRow(ByVal idqaimetip As Integer, ByVal idcari As Integer, ByVal idistifadeci As Integer, ByVal idkassa As Integer, ByVal idkart As Integer, ByVal idodenistip As Integer, ByVal idambar As Integer, ByVal tarix1 As Date, ByVal tarix2 As Date, ByVal saat As Date, ByVal nomre As String, ByVal mebleg As Decimal, ByVal endirim As Decimal, ByVal endirimfaiz As Decimal, ByVal edvtoplam As Decimal, ByVal yekunmebleg As Decimal, ByVal odendi As Decimal, ByVal qaytarildi As Decimal, ByVal qaimeno As String, ByVal qaimegorunenmenbleg As Decimal, ByVal documentid As String, ByVal documentnumber As Decimal, ByVal shiftdocumentnumber As Decimal, ByVal shortdocumentid As String, ByVal nagdodeme As Decimal, ByVal kreditodeme As Decimal, ByVal bonusodeme As Decimal, ByVal kassaad As String, ByVal barkod As String, ByVal idqaime As Integer, ByVal idbonustip As Integer) As QaimelerRow
            Dim rowQaimelerRow As QaimelerRow = CType(Me.NewRow,QaimelerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idqaimetip, idcari, idistifadeci, idkassa, idkart, idodenistip, idambar, tarix1, tarix2, saat, nomre, mebleg, endirim, endirimfaiz, edvtoplam, yekunmebleg, odendi, qaytarildi, qaimeno, qaimegorunenmenbleg, documentid, documentnumber, shiftdocumentnumber, shortdocumentid, nagdodeme, kreditodeme, bonusodeme, kassaad, barkod, idqaime, idbonustip}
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
            Me.columnmebleg = MyBase.Columns("mebleg")
            Me.columnendirim = MyBase.Columns("endirim")
            Me.columnendirimfaiz = MyBase.Columns("endirimfaiz")
            Me.columnedvtoplam = MyBase.Columns("edvtoplam")
            Me.columnyekunmebleg = MyBase.Columns("yekunmebleg")
            Me.columnodendi = MyBase.Columns("odendi")
            Me.columnqaytarildi = MyBase.Columns("qaytarildi")
            Me.columnqaimeno = MyBase.Columns("qaimeno")
            Me.columnqaimegorunenmenbleg = MyBase.Columns("qaimegorunenmenbleg")
            Me.columndocumentid = MyBase.Columns("documentid")
            Me.columndocumentnumber = MyBase.Columns("documentnumber")
            Me.columnshiftdocumentnumber = MyBase.Columns("shiftdocumentnumber")
            Me.columnshortdocumentid = MyBase.Columns("shortdocumentid")
            Me.columnnagdodeme = MyBase.Columns("nagdodeme")
            Me.columnkreditodeme = MyBase.Columns("kreditodeme")
            Me.columnbonusodeme = MyBase.Columns("bonusodeme")
            Me.columnkassaad = MyBase.Columns("kassaad")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnidqaime = MyBase.Columns("idqaime")
            Me.columnidbonustip = MyBase.Columns("idbonustip")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidqaimetip = New Global.System.Data.DataColumn("idqaimetip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaimetip)
            Me.columnidcari = New Global.System.Data.DataColumn("idcari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcari)
            Me.columnidistifadeci = New Global.System.Data.DataColumn("idistifadeci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidistifadeci)
            Me.columnidkassa = New Global.System.Data.DataColumn("idkassa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkassa)
            Me.columnidkart = New Global.System.Data.DataColumn("idkart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkart)
            Me.columnidodenistip = New Global.System.Data.DataColumn("idodenistip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidodenistip)
            Me.columnidambar = New Global.System.Data.DataColumn("idambar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidambar)
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columntarix2 = New Global.System.Data.DataColumn("tarix2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix2)
            Me.columnsaat = New Global.System.Data.DataColumn("saat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaat)
            Me.columnnomre = New Global.System.Data.DataColumn("nomre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomre)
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
            Me.columnqaimeno = New Global.System.Data.DataColumn("qaimeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimeno)
            Me.columnqaimegorunenmenbleg = New Global.System.Data.DataColumn("qaimegorunenmenbleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimegorunenmenbleg)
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
            Me.columnkassaad = New Global.System.Data.DataColumn("kassaad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassaad)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnidqaime = New Global.System.Data.DataColumn("idqaime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaime)
            Me.columnidbonustip = New Global.System.Data.DataColumn("idbonustip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbonustip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnidcari.DefaultValue = CType(0,Integer)
            Me.columnidistifadeci.DefaultValue = CType(0,Integer)
            Me.columnidkassa.DefaultValue = CType(0,Integer)
            Me.columnidkart.DefaultValue = CType(0,Integer)
            Me.columnnomre.MaxLength = 50
            Me.columnqaimeno.MaxLength = 50
            Me.columndocumentid.MaxLength = 200
            Me.columnshortdocumentid.MaxLength = 250
            Me.columnkassaad.MaxLength = 50
            Me.columnbarkod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQaimelerRow() As QaimelerRow
            Return CType(Me.NewRow,QaimelerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QaimelerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QaimelerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QaimelerRowChangedEvent) Is Nothing) Then
                RaiseEvent QaimelerRowChanged(Me, New QaimelerRowChangeEvent(CType(e.Row,QaimelerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QaimelerRowChangingEvent) Is Nothing) Then
                RaiseEvent QaimelerRowChanging(Me, New QaimelerRowChangeEvent(CType(e.Row,QaimelerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QaimelerRowDeletedEvent) Is Nothing) Then
                RaiseEvent QaimelerRowDeleted(Me, New QaimelerRowChangeEvent(CType(e.Row,QaimelerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QaimelerRowDeletingEvent) Is Nothing) Then
                RaiseEvent QaimelerRowDeleting(Me, New QaimelerRowChangeEvent(CType(e.Row,QaimelerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQaimelerRow(ByVal row As QaimelerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As qaimeqaytar = New qaimeqaytar()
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
            attribute2.FixedValue = "QaimelerDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class malhereketDataTable
        Inherits Global.System.Data.TypedTableBase(Of malhereketRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnidservis As Global.System.Data.DataColumn
        
        Private columnidqaime As Global.System.Data.DataColumn
        
        Private columnidcari As Global.System.Data.DataColumn
        
        Private columnidambar As Global.System.Data.DataColumn
        
        Private columnidmal As Global.System.Data.DataColumn
        
        Private columntarix1 As Global.System.Data.DataColumn
        
        Private columntarix2 As Global.System.Data.DataColumn
        
        Private columnsaat As Global.System.Data.DataColumn
        
        Private columngiren As Global.System.Data.DataColumn
        
        Private columncixan As Global.System.Data.DataColumn
        
        Private columngirenqiymet As Global.System.Data.DataColumn
        
        Private columncixanqiymet As Global.System.Data.DataColumn
        
        Private columnendirimfaiz As Global.System.Data.DataColumn
        
        Private columnendirimmebleg As Global.System.Data.DataColumn
        
        Private columnedv As Global.System.Data.DataColumn
        
        Private columnidistifadeci As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columntest As Global.System.Data.DataColumn
        
        Private columnmiqdar As Global.System.Data.DataColumn
        
        Private columnqiymet As Global.System.Data.DataColumn
        
        Private columnmehsulad As Global.System.Data.DataColumn
        
        Private columnnomre As Global.System.Data.DataColumn
        
        Private columnficsalalisqiymet As Global.System.Data.DataColumn
        
        Private columnficsalstatus As Global.System.Data.DataColumn
        
        Private columnficsalodemestatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "malhereket"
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
        Public ReadOnly Property idservisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidservis
            End Get
        End Property
        
    End Class
    
End Class
