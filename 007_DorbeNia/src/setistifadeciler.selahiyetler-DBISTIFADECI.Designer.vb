Partial Public Class setistifadeciler
    Inherits Global.System.Data.DataSet
    
    Partial Public Class selahiyetlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of selahiyetlerRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event selahiyetlerRowChanging As selahiyetlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event selahiyetlerRowChanged As selahiyetlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event selahiyetlerRowDeleting As selahiyetlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event selahiyetlerRowDeleted As selahiyetlerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddselahiyetlerRow(ByVal row As selahiyetlerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddselahiyetlerRow( _
                    ByVal idistifadeci As Integer,  _
                    ByVal carilerekran As Boolean,  _
                    ByVal mehsulekran As Boolean,  _
                    ByVal kassaekran As Boolean,  _
                    ByVal psatis As Boolean,  _
                    ByVal psimtina As Boolean,  _
                    ByVal pendirim As Boolean,  _
                    ByVal puserler As Boolean,  _
                    ByVal piade As Boolean,  _
                    ByVal pmiqdardeyis As Boolean,  _
                    ByVal pqiymetdeyis As Boolean,  _
                    ByVal pazaltma As Boolean,  _
                    ByVal pcariyesatis As Boolean,  _
                    ByVal pkassarapor As Boolean,  _
                    ByVal nbxreport As Boolean,  _
                    ByVal pqiymetgor As Boolean,  _
                    ByVal pqiymetgorqaliq As Boolean,  _
                    ByVal deporaporgorme As Boolean,  _
                    ByVal deposatissilme As Boolean,  _
                    ByVal depoalissilme As Boolean,  _
                    ByVal depoistifadecigorme As Boolean,  _
                    ByVal depomiqdarduzelis As Boolean,  _
                    ByVal deposatislargorme As Boolean,  _
                    ByVal depokassagorme As Boolean,  _
                    ByVal esassehfe As Boolean,  _
                    ByVal alislar As Boolean,  _
                    ByVal cariler As Boolean,  _
                    ByVal tarixce As Boolean,  _
                    ByVal kohnetarixmiqdar As Boolean,  _
                    ByVal pperakendeqaliq As Boolean,  _
                    ByVal mehsulgorme As Boolean,  _
                    ByVal qaliqhecyergorme As Boolean) As selahiyetlerRow
            Dim rowselahiyetlerRow As selahiyetlerRow = CType(Me.NewRow,selahiyetlerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idistifadeci, carilerekran, mehsulekran, kassaekran, psatis, psimtina, pendirim, puserler, piade, pmiqdardeyis, pqiymetdeyis, pazaltma, pcariyesatis, pkassarapor, nbxreport, pqiymetgor, pqiymetgorqaliq, deporaporgorme, deposatissilme, depoalissilme, depoistifadecigorme, depomiqdarduzelis, deposatislargorme, depokassagorme, esassehfe, alislar, cariler, tarixce, kohnetarixmiqdar, pperakendeqaliq, mehsulgorme, qaliqhecyergorme}
            rowselahiyetlerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowselahiyetlerRow)
            Return rowselahiyetlerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As selahiyetlerRow
            Return CType(Me.Rows.Find(New Object() {id}),selahiyetlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As selahiyetlerDataTable = CType(MyBase.Clone,selahiyetlerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New selahiyetlerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidistifadeci = MyBase.Columns("idistifadeci")
            Me.columncarilerekran = MyBase.Columns("carilerekran")
            Me.columnmehsulekran = MyBase.Columns("mehsulekran")
            Me.columnkassaekran = MyBase.Columns("kassaekran")
            Me.columnpsatis = MyBase.Columns("psatis")
            Me.columnpsimtina = MyBase.Columns("psimtina")
            Me.columnpendirim = MyBase.Columns("pendirim")
            Me.columnpuserler = MyBase.Columns("puserler")
            Me.columnpiade = MyBase.Columns("piade")
            Me.columnpmiqdardeyis = MyBase.Columns("pmiqdardeyis")
            Me.columnpqiymetdeyis = MyBase.Columns("pqiymetdeyis")
            Me.columnpazaltma = MyBase.Columns("pazaltma")
            Me.columnpcariyesatis = MyBase.Columns("pcariyesatis")
            Me.columnpkassarapor = MyBase.Columns("pkassarapor")
            Me.columnnbxreport = MyBase.Columns("nbxreport")
            Me.columnpqiymetgor = MyBase.Columns("pqiymetgor")
            Me.columnpqiymetgorqaliq = MyBase.Columns("pqiymetgorqaliq")
            Me.columndeporaporgorme = MyBase.Columns("deporaporgorme")
            Me.columndeposatissilme = MyBase.Columns("deposatissilme")
            Me.columndepoalissilme = MyBase.Columns("depoalissilme")
            Me.columndepoistifadecigorme = MyBase.Columns("depoistifadecigorme")
            Me.columndepomiqdarduzelis = MyBase.Columns("depomiqdarduzelis")
            Me.columndeposatislargorme = MyBase.Columns("deposatislargorme")
            Me.columndepokassagorme = MyBase.Columns("depokassagorme")
            Me.columnesassehfe = MyBase.Columns("esassehfe")
            Me.columnalislar = MyBase.Columns("alislar")
            Me.columncariler = MyBase.Columns("cariler")
            Me.columntarixce = MyBase.Columns("tarixce")
            Me.columnkohnetarixmiqdar = MyBase.Columns("kohnetarixmiqdar")
            Me.columnpperakendeqaliq = MyBase.Columns("pperakendeqaliq")
            Me.columnmehsulgorme = MyBase.Columns("mehsulgorme")
            Me.columnqaliqhecyergorme = MyBase.Columns("qaliqhecyergorme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidistifadeci = New Global.System.Data.DataColumn("idistifadeci", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidistifadeci)
            Me.columncarilerekran = New Global.System.Data.DataColumn("carilerekran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarilerekran)
            Me.columnmehsulekran = New Global.System.Data.DataColumn("mehsulekran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsulekran)
            Me.columnkassaekran = New Global.System.Data.DataColumn("kassaekran", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkassaekran)
            Me.columnpsatis = New Global.System.Data.DataColumn("psatis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpsatis)
            Me.columnpsimtina = New Global.System.Data.DataColumn("psimtina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpsimtina)
            Me.columnpendirim = New Global.System.Data.DataColumn("pendirim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpendirim)
            Me.columnpuserler = New Global.System.Data.DataColumn("puserler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpuserler)
            Me.columnpiade = New Global.System.Data.DataColumn("piade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiade)
            Me.columnpmiqdardeyis = New Global.System.Data.DataColumn("pmiqdardeyis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmiqdardeyis)
            Me.columnpqiymetdeyis = New Global.System.Data.DataColumn("pqiymetdeyis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpqiymetdeyis)
            Me.columnpazaltma = New Global.System.Data.DataColumn("pazaltma", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpazaltma)
            Me.columnpcariyesatis = New Global.System.Data.DataColumn("pcariyesatis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcariyesatis)
            Me.columnpkassarapor = New Global.System.Data.DataColumn("pkassarapor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpkassarapor)
            Me.columnnbxreport = New Global.System.Data.DataColumn("nbxreport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbxreport)
            Me.columnpqiymetgor = New Global.System.Data.DataColumn("pqiymetgor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpqiymetgor)
            Me.columnpqiymetgorqaliq = New Global.System.Data.DataColumn("pqiymetgorqaliq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpqiymetgorqaliq)
            Me.columndeporaporgorme = New Global.System.Data.DataColumn("deporaporgorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeporaporgorme)
            Me.columndeposatissilme = New Global.System.Data.DataColumn("deposatissilme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposatissilme)
            Me.columndepoalissilme = New Global.System.Data.DataColumn("depoalissilme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepoalissilme)
            Me.columndepoistifadecigorme = New Global.System.Data.DataColumn("depoistifadecigorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepoistifadecigorme)
            Me.columndepomiqdarduzelis = New Global.System.Data.DataColumn("depomiqdarduzelis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepomiqdarduzelis)
            Me.columndeposatislargorme = New Global.System.Data.DataColumn("deposatislargorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposatislargorme)
            Me.columndepokassagorme = New Global.System.Data.DataColumn("depokassagorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepokassagorme)
            Me.columnesassehfe = New Global.System.Data.DataColumn("esassehfe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnesassehfe)
            Me.columnalislar = New Global.System.Data.DataColumn("alislar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalislar)
            Me.columncariler = New Global.System.Data.DataColumn("cariler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncariler)
            Me.columntarixce = New Global.System.Data.DataColumn("tarixce", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarixce)
            Me.columnkohnetarixmiqdar = New Global.System.Data.DataColumn("kohnetarixmiqdar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkohnetarixmiqdar)
            Me.columnpperakendeqaliq = New Global.System.Data.DataColumn("pperakendeqaliq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpperakendeqaliq)
            Me.columnmehsulgorme = New Global.System.Data.DataColumn("mehsulgorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmehsulgorme)
            Me.columnqaliqhecyergorme = New Global.System.Data.DataColumn("qaliqhecyergorme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqaliqhecyergorme)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columncarilerekran.DefaultValue = CType(false,Boolean)
            Me.columnmehsulekran.DefaultValue = CType(false,Boolean)
            Me.columnkassaekran.DefaultValue = CType(false,Boolean)
            Me.columnpsatis.DefaultValue = CType(false,Boolean)
            Me.columnpsimtina.DefaultValue = CType(false,Boolean)
            Me.columnpendirim.DefaultValue = CType(false,Boolean)
            Me.columnpuserler.DefaultValue = CType(false,Boolean)
            Me.columnpiade.DefaultValue = CType(false,Boolean)
            Me.columnpmiqdardeyis.DefaultValue = CType(false,Boolean)
            Me.columnpqiymetdeyis.DefaultValue = CType(false,Boolean)
            Me.columnpazaltma.DefaultValue = CType(false,Boolean)
            Me.columnpcariyesatis.DefaultValue = CType(false,Boolean)
            Me.columnpkassarapor.DefaultValue = CType(false,Boolean)
            Me.columnnbxreport.DefaultValue = CType(false,Boolean)
            Me.columnpqiymetgor.DefaultValue = CType(false,Boolean)
            Me.columnpqiymetgorqaliq.DefaultValue = CType(false,Boolean)
            Me.columndeporaporgorme.DefaultValue = CType(false,Boolean)
            Me.columndeposatissilme.DefaultValue = CType(false,Boolean)
            Me.columndepoalissilme.DefaultValue = CType(false,Boolean)
            Me.columndepoistifadecigorme.DefaultValue = CType(false,Boolean)
            Me.columndepomiqdarduzelis.DefaultValue = CType(false,Boolean)
            Me.columndeposatislargorme.AllowDBNull = false
            Me.columndeposatislargorme.DefaultValue = CType(false,Boolean)
            Me.columndepokassagorme.AllowDBNull = false
            Me.columndepokassagorme.DefaultValue = CType(false,Boolean)
            Me.columnesassehfe.AllowDBNull = false
            Me.columnesassehfe.DefaultValue = CType(false,Boolean)
            Me.columnalislar.AllowDBNull = false
            Me.columnalislar.DefaultValue = CType(false,Boolean)
            Me.columncariler.AllowDBNull = false
            Me.columncariler.DefaultValue = CType(false,Boolean)
            Me.columntarixce.AllowDBNull = false
            Me.columntarixce.DefaultValue = CType(false,Boolean)
            Me.columnkohnetarixmiqdar.AllowDBNull = false
            Me.columnkohnetarixmiqdar.DefaultValue = CType(false,Boolean)
            Me.columnpperakendeqaliq.AllowDBNull = false
            Me.columnpperakendeqaliq.DefaultValue = CType(false,Boolean)
            Me.columnmehsulgorme.AllowDBNull = false
            Me.columnmehsulgorme.DefaultValue = CType(false,Boolean)
            Me.columnqaliqhecyergorme.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewselahiyetlerRow() As selahiyetlerRow
            Return CType(Me.NewRow,selahiyetlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New selahiyetlerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(selahiyetlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.selahiyetlerRowChangedEvent) Is Nothing) Then
                RaiseEvent selahiyetlerRowChanged(Me, New selahiyetlerRowChangeEvent(CType(e.Row,selahiyetlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.selahiyetlerRowChangingEvent) Is Nothing) Then
                RaiseEvent selahiyetlerRowChanging(Me, New selahiyetlerRowChangeEvent(CType(e.Row,selahiyetlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.selahiyetlerRowDeletedEvent) Is Nothing) Then
                RaiseEvent selahiyetlerRowDeleted(Me, New selahiyetlerRowChangeEvent(CType(e.Row,selahiyetlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.selahiyetlerRowDeletingEvent) Is Nothing) Then
                RaiseEvent selahiyetlerRowDeleting(Me, New selahiyetlerRowChangeEvent(CType(e.Row,selahiyetlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveselahiyetlerRow(ByVal row As selahiyetlerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setistifadeciler = New setistifadeciler()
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
            attribute2.FixedValue = "selahiyetlerDataTable"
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
        
        Public Sub EnsureOptionalPermissionColumns()
            OptionalPermissionCatalog.EnsureColumns(Me.Columns)
        End Sub
        
        Public Sub EnsureMobilePermissionColumns()
            EnsureOptionalPermissionColumns()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DBISTIFADECIDataTable
        Inherits Global.System.Data.TypedTableBase(Of DBISTIFADECIRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnistifadeci As Global.System.Data.DataColumn
        
        Private columnparol As Global.System.Data.DataColumn
        
        Private columnadsoyad As Global.System.Data.DataColumn
        
        Private columnqeydtarix As Global.System.Data.DataColumn
        
        Private columnaktiv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DBISTIFADECI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
