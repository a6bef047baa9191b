Option Strict Off
Option Explicit On

Partial Public Class setsatisqaime
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QaimelerqaytarmaDataTable
        Inherits Global.System.Data.TypedTableBase(Of QaimelerqaytarmaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QaimelerqaytarmaRowDeleting As QaimelerqaytarmaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QaimelerqaytarmaRowDeleted As QaimelerqaytarmaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQaimelerqaytarmaRow(ByVal row As QaimelerqaytarmaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQaimelerqaytarmaRow( _
                    ByVal idqaimetip As Integer,  _
                    ByVal idcari As Integer,  _
                    ByVal idistifadeci As Integer,  _
                    ByVal idkassa As Integer,  _
                    ByVal idkart As Integer,  _
                    ByVal kartfaiz As Decimal,  _
                    ByVal idodenistip As Integer,  _
                    ByVal idambar As Integer,  _
                    ByVal tarix1 As Date,  _
                    ByVal tarix2 As Date,  _
                    ByVal saat As Date,  _
                    ByVal nomre As String,  _
                    ByVal mebleg As Decimal,  _
                    ByVal endirim As Decimal,  _
                    ByVal endirimfaiz As Decimal,  _
                    ByVal edvtoplam As Decimal,  _
                    ByVal yekunmebleg As Decimal,  _
                    ByVal odendi As Decimal,  _
                    ByVal qaytarildi As Decimal,  _
                    ByVal girenbonus As Decimal,  _
                    ByVal qaimeno As String,  _
                    ByVal iademebleg As Decimal,  _
                    ByVal qaimegorunenmenbleg As Decimal,  _
                    ByVal idkassaqebzucun As Integer,  _
                    ByVal girenmebleg As Decimal,  _
                    ByVal cixanmebleg As Decimal,  _
                    ByVal documentid As String,  _
                    ByVal documentnumber As Decimal,  _
                    ByVal shiftdocumentnumber As Decimal,  _
                    ByVal shortdocumentid As String,  _
                    ByVal nagdodeme As Decimal,  _
                    ByVal kreditodeme As Decimal,  _
                    ByVal bonusodeme As Decimal,  _
                    ByVal kassaad As String,  _
                    ByVal odemetip As String,  _
                    ByVal qaimetipi As String) As QaimelerqaytarmaRow
            Dim rowQaimelerqaytarmaRow As QaimelerqaytarmaRow = CType(Me.NewRow,QaimelerqaytarmaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idqaimetip, idcari, idistifadeci, idkassa, idkart, kartfaiz, idodenistip, idambar, tarix1, tarix2, saat, nomre, mebleg, endirim, endirimfaiz, edvtoplam, yekunmebleg, odendi, qaytarildi, girenbonus, qaimeno, iademebleg, qaimegorunenmenbleg, idkassaqebzucun, girenmebleg, cixanmebleg, documentid, documentnumber, shiftdocumentnumber, shortdocumentid, nagdodeme, kreditodeme, bonusodeme, kassaad, odemetip, qaimetipi}
            rowQaimelerqaytarmaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQaimelerqaytarmaRow)
            Return rowQaimelerqaytarmaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As QaimelerqaytarmaRow
            Return CType(Me.Rows.Find(New Object() {id}),QaimelerqaytarmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim dt As QaimelerqaytarmaDataTable = CType(MyBase.Clone,QaimelerqaytarmaDataTable)
            dt.InitVars
            Return dt
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QaimelerqaytarmaDataTable()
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
            Me.columnkartfaiz = MyBase.Columns("kartfaiz")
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
            Me.columngirenbonus = MyBase.Columns("girenbonus")
            Me.columnqaimeno = MyBase.Columns("qaimeno")
            Me.columniademebleg = MyBase.Columns("iademebleg")
            Me.columnqaimegorunenmenbleg = MyBase.Columns("qaimegorunenmenbleg")
            Me.columnidkassaqebzucun = MyBase.Columns("idkassaqebzucun")
            Me.columngirenmebleg = MyBase.Columns("girenmebleg")
            Me.columncixanmebleg = MyBase.Columns("cixanmebleg")
            Me.columndocumentid = MyBase.Columns("documentid")
            Me.columndocumentnumber = MyBase.Columns("documentnumber")
            Me.columnshiftdocumentnumber = MyBase.Columns("shiftdocumentnumber")
            Me.columnshortdocumentid = MyBase.Columns("shortdocumentid")
            Me.columnnagdodeme = MyBase.Columns("nagdodeme")
            Me.columnkreditodeme = MyBase.Columns("kreditodeme")
            Me.columnbonusodeme = MyBase.Columns("bonusodeme")
            Me.columnkassaad = MyBase.Columns("kassaad")
            Me.columnodemetip = MyBase.Columns("odemetip")
            Me.columnqaimetipi = MyBase.Columns("qaimetipi")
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
            Me.columnkartfaiz = New Global.System.Data.DataColumn("kartfaiz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkartfaiz)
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
            Me.columngirenbonus = New Global.System.Data.DataColumn("girenbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirenbonus)
            Me.columnqaimeno = New Global.System.Data.DataColumn("qaimeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimeno)
            Me.columniademebleg = New Global.System.Data.DataColumn("iademebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniademebleg)
            Me.columnqaimegorunenmenbleg = New Global.System.Data.DataColumn("qaimegorunenmenbleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimegorunenmenbleg)
            Me.columnidkassaqebzucun = New Global.System.Data.DataColumn("idkassaqebzucun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidkassaqebzucun)
            Me.columngirenmebleg = New Global.System.Data.DataColumn("girenmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngirenmebleg)
            Me.columncixanmebleg = New Global.System.Data.DataColumn("cixanmebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixanmebleg)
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
            Me.columnodemetip = New Global.System.Data.DataColumn("odemetip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodemetip)
            Me.columnqaimetipi = New Global.System.Data.DataColumn("qaimetipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimetipi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnnomre.MaxLength = 50
            Me.columnqaimeno.MaxLength = 50
            Me.columndocumentid.MaxLength = 200
            Me.columnshortdocumentid.MaxLength = 250
            Me.columnkassaad.MaxLength = 50
            Me.columnodemetip.MaxLength = 50
            Me.columnqaimetipi.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQaimelerqaytarmaRow() As QaimelerqaytarmaRow
            Return CType(Me.NewRow,QaimelerqaytarmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QaimelerqaytarmaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QaimelerqaytarmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QaimelerqaytarmaRowChangedEvent) Is Nothing) Then
                RaiseEvent QaimelerqaytarmaRowChanged(Me, New QaimelerqaytarmaRowChangeEvent(CType(e.Row,QaimelerqaytarmaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QaimelerqaytarmaRowChangingEvent) Is Nothing) Then
                RaiseEvent QaimelerqaytarmaRowChanging(Me, New QaimelerqaytarmaRowChangeEvent(CType(e.Row,QaimelerqaytarmaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QaimelerqaytarmaRowDeletedEvent) Is Nothing) Then
                RaiseEvent QaimelerqaytarmaRowDeleted(Me, New QaimelerqaytarmaRowChangeEvent(CType(e.Row,QaimelerqaytarmaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QaimelerqaytarmaRowDeletingEvent) Is Nothing) Then
                RaiseEvent QaimelerqaytarmaRowDeleting(Me, New QaimelerqaytarmaRowChangeEvent(CType(e.Row,QaimelerqaytarmaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQaimelerqaytarmaRow(ByVal row As QaimelerqaytarmaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setsatisqaime = New setsatisqaime()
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
            attribute2.FixedValue = "QaimelerqaytarmaDataTable"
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
    Partial Public Class QaimelerDataTable
        Inherits Global.System.Data.TypedTableBase(Of QaimelerRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnidqaimetip As Global.System.Data.DataColumn
        
        Private columnidqaime As Global.System.Data.DataColumn
        
        Private columnidcari As Global.System.Data.DataColumn
        
        Private columnidistifadeci As Global.System.Data.DataColumn
        
        Private columnidkassa As Global.System.Data.DataColumn
        
        Private columnidkart As Global.System.Data.DataColumn
        
        Private columnidodenistip As Global.System.Data.DataColumn
        
        Private columnidambar As Global.System.Data.DataColumn
        
        Private columntarix1 As Global.System.Data.DataColumn
        
        Private columntarix2 As Global.System.Data.DataColumn
        
        Private columnsaat As Global.System.Data.DataColumn
        
        Private columnnomre As Global.System.Data.DataColumn
        
        Private columnqaimeno As Global.System.Data.DataColumn
        
        Private columnmebleg As Global.System.Data.DataColumn
        
        Private columnendirim As Global.System.Data.DataColumn
        
        Private columnendirimfaiz As Global.System.Data.DataColumn
        
        Private columnedvtoplam As Global.System.Data.DataColumn
        
        Private columnyekunmebleg As Global.System.Data.DataColumn
        
        Private columnqaimegorunenmenbleg As Global.System.Data.DataColumn
        
        Private columnodendi As Global.System.Data.DataColumn
        
        Private columnqaytarildi As Global.System.Data.DataColumn
        
        Private columndocumentid As Global.System.Data.DataColumn
        
        Private columndocumentnumber As Global.System.Data.DataColumn
        
        Private columnshiftdocumentnumber As Global.System.Data.DataColumn
        
        Private columnshortdocumentid As Global.System.Data.DataColumn
        
        Private columnnagdodeme As Global.System.Data.DataColumn
        
        Private columnkreditodeme As Global.System.Data.DataColumn
        
        Private columnbonusodeme As Global.System.Data.DataColumn
        
        Private columnqeydler As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columnidbonustip As Global.System.Data.DataColumn
        
        Private columnidemekdas As Global.System.Data.DataColumn
        
        Private columnbonusbarkod As Global.System.Data.DataColumn
        
        Private columnbonusfaiz As Global.System.Data.DataColumn
        
        Private columnfiscalID As Global.System.Data.DataColumn
        
        Private columnfiscalNum As Global.System.Data.DataColumn
        
        Private columnrrn As Global.System.Data.DataColumn
        
        Private columnauth As Global.System.Data.DataColumn
        
        Private columncard_num As Global.System.Data.DataColumn
        
        Private columncheckNum As Global.System.Data.DataColumn
        
        Private columnWorkperiodid As Global.System.Data.DataColumn
        
        Private columnkredit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Qaimeler"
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
        Public ReadOnly Property idqaimetipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidqaimetip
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
        Public ReadOnly Property idcariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcari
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
        Public ReadOnly Property idkassaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidkassa
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QaimelerRowChanging As QaimelerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QaimelerRowChanged As QaimelerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QaimelerRowDeleting As QaimelerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QaimelerRowDeleted As QaimelerRowChangeEventHandler
        
    End Class
    
End Class
