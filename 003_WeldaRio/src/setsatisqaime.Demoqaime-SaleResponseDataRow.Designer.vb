Partial Public Class setsatisqaime
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DemoqaimeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DemoqaimeRow)
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DemoqaimeRow
            Get
                Return CType(Me.Rows(index),DemoqaimeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDemoqaimeRow(ByVal row As DemoqaimeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDemoqaimeRow( _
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
                    ByVal bonusfaiz As Decimal) As DemoqaimeRow
            Dim rowDemoqaimeRow As DemoqaimeRow = CType(Me.NewRow,DemoqaimeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idqaimetip, idqaime, idcari, idistifadeci, idkassa, idkart, idodenistip, idambar, tarix1, tarix2, saat, nomre, qaimeno, mebleg, endirim, endirimfaiz, edvtoplam, yekunmebleg, qaimegorunenmenbleg, odendi, qaytarildi, documentid, documentnumber, shiftdocumentnumber, shortdocumentid, nagdodeme, kreditodeme, bonusodeme, qeydler, barkod, idbonustip, idemekdas, bonusbarkod, bonusfaiz}
            rowDemoqaimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDemoqaimeRow)
            Return rowDemoqaimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As DemoqaimeRow
            Return CType(Me.Rows.Find(New Object() {id}),DemoqaimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DemoqaimeDataTable = CType(MyBase.Clone,DemoqaimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DemoqaimeDataTable()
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidqaimetip = New Global.System.Data.DataColumn("idqaimetip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaimetip)
            Me.columnidqaime = New Global.System.Data.DataColumn("idqaime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidqaime)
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
            Me.columnqaimeno = New Global.System.Data.DataColumn("qaimeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimeno)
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
            Me.columnqaimegorunenmenbleg = New Global.System.Data.DataColumn("qaimegorunenmenbleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaimegorunenmenbleg)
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
            Me.columnqeydler = New Global.System.Data.DataColumn("qeydler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqeydler)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnidbonustip = New Global.System.Data.DataColumn("idbonustip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbonustip)
            Me.columnidemekdas = New Global.System.Data.DataColumn("idemekdas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidemekdas)
            Me.columnbonusbarkod = New Global.System.Data.DataColumn("bonusbarkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonusbarkod)
            Me.columnbonusfaiz = New Global.System.Data.DataColumn("bonusfaiz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonusfaiz)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnidqaimetip.DefaultValue = CType(0,Integer)
            Me.columnidqaime.DefaultValue = CType(0,Integer)
            Me.columnidcari.DefaultValue = CType(0,Integer)
            Me.columnidistifadeci.DefaultValue = CType(0,Integer)
            Me.columnidkassa.DefaultValue = CType(0,Integer)
            Me.columnidkart.DefaultValue = CType(0,Integer)
            Me.columnidodenistip.DefaultValue = CType(0,Integer)
            Me.columnidambar.DefaultValue = CType(0,Integer)
            Me.columnnomre.MaxLength = 50
            Me.columnqaimeno.MaxLength = 50
            Me.columnmebleg.DefaultValue = CType(0D,Decimal)
            Me.columnendirim.DefaultValue = CType(0D,Decimal)
            Me.columnendirimfaiz.DefaultValue = CType(0D,Decimal)
            Me.columnedvtoplam.DefaultValue = CType(0D,Decimal)
            Me.columnyekunmebleg.DefaultValue = CType(0D,Decimal)
            Me.columnqaimegorunenmenbleg.DefaultValue = CType(0D,Decimal)
            Me.columnodendi.DefaultValue = CType(0D,Decimal)
            Me.columnqaytarildi.DefaultValue = CType(0D,Decimal)
            Me.columndocumentid.MaxLength = 200
            Me.columnshortdocumentid.MaxLength = 250
            Me.columnnagdodeme.DefaultValue = CType(0D,Decimal)
            Me.columnkreditodeme.DefaultValue = CType(0D,Decimal)
            Me.columnbonusodeme.DefaultValue = CType(0D,Decimal)
            Me.columnqeydler.MaxLength = 255
            Me.columnbarkod.MaxLength = 50
            Me.columnidbonustip.DefaultValue = CType(0,Integer)
            Me.columnidemekdas.DefaultValue = CType(0,Integer)
            Me.columnbonusbarkod.DefaultValue = CType("0",String)
            Me.columnbonusbarkod.MaxLength = 50
            Me.columnbonusfaiz.DefaultValue = CType(0D,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDemoqaimeRow() As DemoqaimeRow
            Return CType(Me.NewRow,DemoqaimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DemoqaimeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DemoqaimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DemoqaimeRowChanged(Me, New DemoqaimeRowChangeEvent(CType(e.Row,DemoqaimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DemoqaimeRowChanging(Me, New DemoqaimeRowChangeEvent(CType(e.Row,DemoqaimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DemoqaimeRowDeleted(Me, New DemoqaimeRowChangeEvent(CType(e.Row,DemoqaimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DemoqaimeRowDeleting(Me, New DemoqaimeRowChangeEvent(CType(e.Row,DemoqaimeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDemoqaimeRow(ByVal row As DemoqaimeRow)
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
            attribute2.FixedValue = "DemoqaimeDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SaleResponseDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSaleResponseData As SaleResponseDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaleResponseData = CType(Me.Table,SaleResponseDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CInt(Me(Me.tableSaleResponseData.idColumn))
            End Get
            Set
                Me(Me.tableSaleResponseData.idColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
