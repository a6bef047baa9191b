Option Strict Off
Option Explicit On

Partial Public Class setambarqaliq
    Inherits Global.System.Data.DataSet
    
    Partial Public Class usp_MehsulQaliq_ListeleDataTable
        Inherits Global.System.Data.TypedTableBase(Of usp_MehsulQaliq_ListeleRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event usp_MehsulQaliq_ListeleRowChanged As usp_MehsulQaliq_ListeleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event usp_MehsulQaliq_ListeleRowDeleting As usp_MehsulQaliq_ListeleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event usp_MehsulQaliq_ListeleRowDeleted As usp_MehsulQaliq_ListeleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addusp_MehsulQaliq_ListeleRow(ByVal row As usp_MehsulQaliq_ListeleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addusp_MehsulQaliq_ListeleRow( _
                    ByVal mehsul As String,  _
                    ByVal qaliq As Decimal,  _
                    ByVal kod As String,  _
                    ByVal barkod As String,  _
                    ByVal aqiymet As Decimal,  _
                    ByVal sqiymet As Decimal,  _
                    ByVal edv As Decimal,  _
                    ByVal marka As String,  _
                    ByVal model As String,  _
                    ByVal olcu As String,  _
                    ByVal kateqoriyad As String,  _
                    ByVal qrubad As String,  _
                    ByVal cariad As String,  _
                    ByVal aktiv As Boolean,  _
                    ByVal giris As Decimal,  _
                    ByVal cixis As Decimal,  _
                    ByVal Alis_olunub As Decimal,  _
                    ByVal Alinan_qaytarilib As Decimal,  _
                    ByVal Satis_olunub As Decimal,  _
                    ByVal Satis_qaytarilib As Decimal,  _
                    ByVal Qaimesiz_giris As Decimal,  _
                    ByVal Qaimesiz_cixis As Decimal,  _
                    ByVal AlisMaliyeti As Decimal,  _
                    ByVal SatisGeliri As Decimal,  _
                    ByVal SonAlisQiymeti As Decimal,  _
                    ByVal SonSatisQiymeti As Decimal,  _
                    ByVal BrutMenfeet As Decimal,  _
                    ByVal QalanAlisMaliyeti As Decimal,  _
                    ByVal icsay As Decimal,  _
                    ByVal sqiymet2 As Decimal) As usp_MehsulQaliq_ListeleRow
            Dim rowusp_MehsulQaliq_ListeleRow As usp_MehsulQaliq_ListeleRow = CType(Me.NewRow,usp_MehsulQaliq_ListeleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, mehsul, qaliq, kod, barkod, aqiymet, sqiymet, edv, marka, model, olcu, kateqoriyad, qrubad, cariad, aktiv, giris, cixis, Alis_olunub, Alinan_qaytarilib, Satis_olunub, Satis_qaytarilib, Qaimesiz_giris, Qaimesiz_cixis, AlisMaliyeti, SatisGeliri, SonAlisQiymeti, SonSatisQiymeti, BrutMenfeet, QalanAlisMaliyeti, icsay, sqiymet2}
            rowusp_MehsulQaliq_ListeleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowusp_MehsulQaliq_ListeleRow)
            Return rowusp_MehsulQaliq_ListeleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As usp_MehsulQaliq_ListeleRow
            Return CType(Me.Rows.Find(New Object() {id}),usp_MehsulQaliq_ListeleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As usp_MehsulQaliq_ListeleDataTable = CType(MyBase.Clone,usp_MehsulQaliq_ListeleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New usp_MehsulQaliq_ListeleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmehsul = MyBase.Columns("mehsul")
            Me.columnqaliq = MyBase.Columns("qaliq")
            Me.columnkod = MyBase.Columns("kod")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnaqiymet = MyBase.Columns("aqiymet")
            Me.columnsqiymet = MyBase.Columns("sqiymet")
            Me.columnedv = MyBase.Columns("edv")
            Me.columnmarka = MyBase.Columns("marka")
            Me.columnmodel = MyBase.Columns("model")
            Me.columnolcu = MyBase.Columns("olcu")
            Me.columnkateqoriyad = MyBase.Columns("kateqoriyad")
            Me.columnqrubad = MyBase.Columns("qrubad")
            Me.columncariad = MyBase.Columns("cariad")
            Me.columnaktiv = MyBase.Columns("aktiv")
            Me.columngiris = MyBase.Columns("giris")
            Me.columncixis = MyBase.Columns("cixis")
            Me.columnAlis_olunub = MyBase.Columns("Alis olunub")
            Me.columnAlinan_qaytarilib = MyBase.Columns("Alinan qaytarilib")
            Me.columnSatis_olunub = MyBase.Columns("Satis olunub")
            Me.columnSatis_qaytarilib = MyBase.Columns("Satis qaytarilib")
            Me.columnQaimesiz_giris = MyBase.Columns("Qaimesiz giris")
            Me.columnQaimesiz_cixis = MyBase.Columns("Qaimesiz cixis")
            Me.columnAlisMaliyeti = MyBase.Columns("AlisMaliyeti")
            Me.columnSatisGeliri = MyBase.Columns("SatisGeliri")
            Me.columnSonAlisQiymeti = MyBase.Columns("SonAlisQiymeti")
            Me.columnSonSatisQiymeti = MyBase.Columns("SonSatisQiymeti")
            Me.columnBrutMenfeet = MyBase.Columns("BrutMenfeet")
            Me.columnQalanAlisMaliyeti = MyBase.Columns("QalanAlisMaliyeti")
            Me.columnicsay = MyBase.Columns("icsay")
            Me.columnsqiymet2 = MyBase.Columns("sqiymet2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmehsul = New Global.System.Data.DataColumn("mehsul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsul)
            Me.columnqaliq = New Global.System.Data.DataColumn("qaliq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliq)
            Me.columnkod = New Global.System.Data.DataColumn("kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnaqiymet = New Global.System.Data.DataColumn("aqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaqiymet)
            Me.columnsqiymet = New Global.System.Data.DataColumn("sqiymet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqiymet)
            Me.columnedv = New Global.System.Data.DataColumn("edv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedv)
            Me.columnmarka = New Global.System.Data.DataColumn("marka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarka)
            Me.columnmodel = New Global.System.Data.DataColumn("model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel)
            Me.columnolcu = New Global.System.Data.DataColumn("olcu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnolcu)
            Me.columnkateqoriyad = New Global.System.Data.DataColumn("kateqoriyad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkateqoriyad)
            Me.columnqrubad = New Global.System.Data.DataColumn("qrubad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqrubad)
            Me.columncariad = New Global.System.Data.DataColumn("cariad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariad)
            Me.columnaktiv = New Global.System.Data.DataColumn("aktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaktiv)
            Me.columngiris = New Global.System.Data.DataColumn("giris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngiris)
            Me.columncixis = New Global.System.Data.DataColumn("cixis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncixis)
            Me.columnAlis_olunub = New Global.System.Data.DataColumn("Alis olunub", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlis_olunub)
            Me.columnAlinan_qaytarilib = New Global.System.Data.DataColumn("Alinan qaytarilib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlinan_qaytarilib)
            Me.columnSatis_olunub = New Global.System.Data.DataColumn("Satis olunub", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatis_olunub)
            Me.columnSatis_qaytarilib = New Global.System.Data.DataColumn("Satis qaytarilib", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatis_qaytarilib)
            Me.columnQaimesiz_giris = New Global.System.Data.DataColumn("Qaimesiz giris", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQaimesiz_giris)
            Me.columnQaimesiz_cixis = New Global.System.Data.DataColumn("Qaimesiz cixis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQaimesiz_cixis)
            Me.columnAlisMaliyeti = New Global.System.Data.DataColumn("AlisMaliyeti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisMaliyeti)
            Me.columnSatisGeliri = New Global.System.Data.DataColumn("SatisGeliri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisGeliri)
            Me.columnSonAlisQiymeti = New Global.System.Data.DataColumn("SonAlisQiymeti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonAlisQiymeti)
            Me.columnSonSatisQiymeti = New Global.System.Data.DataColumn("SonSatisQiymeti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonSatisQiymeti)
            Me.columnBrutMenfeet = New Global.System.Data.DataColumn("BrutMenfeet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrutMenfeet)
            Me.columnQalanAlisMaliyeti = New Global.System.Data.DataColumn("QalanAlisMaliyeti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQalanAlisMaliyeti)
            Me.columnicsay = New Global.System.Data.DataColumn("icsay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicsay)
            Me.columnsqiymet2 = New Global.System.Data.DataColumn("sqiymet2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsqiymet2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnmehsul.MaxLength = 200
            Me.columnqaliq.ReadOnly = true
            Me.columnkod.MaxLength = 50
            Me.columnbarkod.MaxLength = 100
            Me.columnmarka.MaxLength = 50
            Me.columnmodel.MaxLength = 50
            Me.columnolcu.MaxLength = 200
            Me.columnkateqoriyad.MaxLength = 200
            Me.columnqrubad.MaxLength = 100
            Me.columncariad.MaxLength = 150
            Me.columngiris.ReadOnly = true
            Me.columncixis.ReadOnly = true
            Me.columnAlis_olunub.ReadOnly = true
            Me.columnAlinan_qaytarilib.ReadOnly = true
            Me.columnSatis_olunub.ReadOnly = true
            Me.columnSatis_qaytarilib.ReadOnly = true
            Me.columnQaimesiz_giris.ReadOnly = true
            Me.columnQaimesiz_cixis.ReadOnly = true
            Me.columnAlisMaliyeti.ReadOnly = true
            Me.columnSatisGeliri.ReadOnly = true
            Me.columnSonAlisQiymeti.ReadOnly = true
            Me.columnSonSatisQiymeti.ReadOnly = true
            Me.columnBrutMenfeet.ReadOnly = true
            Me.columnQalanAlisMaliyeti.ReadOnly = true
            Me.columnsqiymet2.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newusp_MehsulQaliq_ListeleRow() As usp_MehsulQaliq_ListeleRow
            Return CType(Me.NewRow,usp_MehsulQaliq_ListeleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New usp_MehsulQaliq_ListeleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(usp_MehsulQaliq_ListeleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.usp_MehsulQaliq_ListeleRowChangedEvent) Is Nothing) Then
                RaiseEvent usp_MehsulQaliq_ListeleRowChanged(Me, New usp_MehsulQaliq_ListeleRowChangeEvent(CType(e.Row,usp_MehsulQaliq_ListeleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.usp_MehsulQaliq_ListeleRowChangingEvent) Is Nothing) Then
                RaiseEvent usp_MehsulQaliq_ListeleRowChanging(Me, New usp_MehsulQaliq_ListeleRowChangeEvent(CType(e.Row,usp_MehsulQaliq_ListeleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.usp_MehsulQaliq_ListeleRowDeletedEvent) Is Nothing) Then
                RaiseEvent usp_MehsulQaliq_ListeleRowDeleted(Me, New usp_MehsulQaliq_ListeleRowChangeEvent(CType(e.Row,usp_MehsulQaliq_ListeleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.usp_MehsulQaliq_ListeleRowDeletingEvent) Is Nothing) Then
                RaiseEvent usp_MehsulQaliq_ListeleRowDeleting(Me, New usp_MehsulQaliq_ListeleRowChangeEvent(CType(e.Row,usp_MehsulQaliq_ListeleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removeusp_MehsulQaliq_ListeleRow(ByVal row As usp_MehsulQaliq_ListeleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setambarqaliq = New setambarqaliq()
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
            attribute2.FixedValue = "usp_MehsulQaliq_ListeleDataTable"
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
