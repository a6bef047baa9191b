Partial Public Class Set_Hesabat
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TbsatisDataTable
        Inherits Global.System.Data.TypedTableBase(Of TbsatisRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TbsatisRowChanged As TbsatisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TbsatisRowDeleting As TbsatisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TbsatisRowDeleted As TbsatisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTbsatisRow(ByVal row As TbsatisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTbsatisRow(ByVal Yekun_Satis As Decimal, ByVal Toplam_Nag_Satis As Decimal, ByVal Toplam_Kart_Satis As Decimal, ByVal Toplam_Bonus_Satis As Decimal, ByVal Toplam_Sair_Xercler As Decimal, ByVal Toplam_Alis As Decimal, ByVal Toplam_Alis_Qaytarma As Decimal, ByVal Odenilmeyen_Mebleg As Decimal, ByVal Partnyorlardan_Medaxil As Decimal, ByVal Partnyorlara_Odenis As Decimal, ByVal Kassa_Toplam_Nagd As Decimal, ByVal Kassa_Toplam_Kart As Decimal, ByVal Toplam_Satis As Decimal, ByVal Toplam_Satis_Qaytarma As Decimal) As TbsatisRow
            Dim rowTbsatisRow As TbsatisRow = CType(Me.NewRow,TbsatisRow)
            Dim columnValuesArray() As Object = New Object() {Yekun_Satis, Toplam_Nag_Satis, Toplam_Kart_Satis, Toplam_Bonus_Satis, Toplam_Sair_Xercler, Toplam_Alis, Toplam_Alis_Qaytarma, Odenilmeyen_Mebleg, Partnyorlardan_Medaxil, Partnyorlara_Odenis, Kassa_Toplam_Nagd, Kassa_Toplam_Kart, Toplam_Satis, Toplam_Satis_Qaytarma}
            rowTbsatisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTbsatisRow)
            Return rowTbsatisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TbsatisDataTable = CType(MyBase.Clone,TbsatisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TbsatisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYekun_Satis = MyBase.Columns("Yekun_Satis")
            Me.columnToplam_Nag_Satis = MyBase.Columns("Toplam_Nag_Satis")
            Me.columnToplam_Kart_Satis = MyBase.Columns("Toplam_Kart_Satis")
            Me.columnToplam_Bonus_Satis = MyBase.Columns("Toplam_Bonus_Satis")
            Me.columnToplam_Sair_Xercler = MyBase.Columns("Toplam_Sair_Xercler")
            Me.columnToplam_Alis = MyBase.Columns("Toplam_Alis")
            Me.columnToplam_Alis_Qaytarma = MyBase.Columns("Toplam_Alis_Qaytarma")
            Me.columnOdenilmeyen_Mebleg = MyBase.Columns("Odenilmeyen_Mebleg")
            Me.columnPartnyorlardan_Medaxil = MyBase.Columns("Partnyorlardan_Medaxil")
            Me.columnPartnyorlara_Odenis = MyBase.Columns("Partnyorlara_Odenis")
            Me.columnKassa_Toplam_Nagd = MyBase.Columns("Kassa_Toplam_Nagd")
            Me.columnKassa_Toplam_Kart = MyBase.Columns("Kassa_Toplam_Kart")
            Me.columnToplam_Satis = MyBase.Columns("Toplam_Satis")
            Me.columnToplam_Satis_Qaytarma = MyBase.Columns("Toplam_Satis_Qaytarma")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYekun_Satis = New Global.System.Data.DataColumn("Yekun_Satis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYekun_Satis)
            Me.columnToplam_Nag_Satis = New Global.System.Data.DataColumn("Toplam_Nag_Satis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Nag_Satis)
            Me.columnToplam_Kart_Satis = New Global.System.Data.DataColumn("Toplam_Kart_Satis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Kart_Satis)
            Me.columnToplam_Bonus_Satis = New Global.System.Data.DataColumn("Toplam_Bonus_Satis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Bonus_Satis)
            Me.columnToplam_Sair_Xercler = New Global.System.Data.DataColumn("Toplam_Sair_Xercler", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Sair_Xercler)
            Me.columnToplam_Alis = New Global.System.Data.DataColumn("Toplam_Alis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Alis)
            Me.columnToplam_Alis_Qaytarma = New Global.System.Data.DataColumn("Toplam_Alis_Qaytarma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Alis_Qaytarma)
            Me.columnOdenilmeyen_Mebleg = New Global.System.Data.DataColumn("Odenilmeyen_Mebleg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdenilmeyen_Mebleg)
            Me.columnPartnyorlardan_Medaxil = New Global.System.Data.DataColumn("Partnyorlardan_Medaxil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnyorlardan_Medaxil)
            Me.columnPartnyorlara_Odenis = New Global.System.Data.DataColumn("Partnyorlara_Odenis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnyorlara_Odenis)
            Me.columnKassa_Toplam_Nagd = New Global.System.Data.DataColumn("Kassa_Toplam_Nagd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKassa_Toplam_Nagd)
            Me.columnKassa_Toplam_Kart = New Global.System.Data.DataColumn("Kassa_Toplam_Kart", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKassa_Toplam_Kart)
            Me.columnToplam_Satis = New Global.System.Data.DataColumn("Toplam_Satis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Satis)
            Me.columnToplam_Satis_Qaytarma = New Global.System.Data.DataColumn("Toplam_Satis_Qaytarma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplam_Satis_Qaytarma)
            Me.columnYekun_Satis.ReadOnly = true
            Me.columnToplam_Nag_Satis.ReadOnly = true
            Me.columnToplam_Kart_Satis.ReadOnly = true
            Me.columnToplam_Bonus_Satis.ReadOnly = true
            Me.columnToplam_Sair_Xercler.ReadOnly = true
            Me.columnToplam_Alis.ReadOnly = true
            Me.columnToplam_Alis_Qaytarma.ReadOnly = true
            Me.columnOdenilmeyen_Mebleg.ReadOnly = true
            Me.columnPartnyorlardan_Medaxil.ReadOnly = true
            Me.columnPartnyorlara_Odenis.ReadOnly = true
            Me.columnKassa_Toplam_Nagd.ReadOnly = true
            Me.columnKassa_Toplam_Kart.ReadOnly = true
            Me.columnToplam_Satis.ReadOnly = true
            Me.columnToplam_Satis_Qaytarma.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTbsatisRow() As TbsatisRow
            Return CType(Me.NewRow,TbsatisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TbsatisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TbsatisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TbsatisRowChangedEvent) Is Nothing) Then
                RaiseEvent TbsatisRowChanged(Me, New TbsatisRowChangeEvent(CType(e.Row,TbsatisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TbsatisRowChangingEvent) Is Nothing) Then
                RaiseEvent TbsatisRowChanging(Me, New TbsatisRowChangeEvent(CType(e.Row,TbsatisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TbsatisRowDeletedEvent) Is Nothing) Then
                RaiseEvent TbsatisRowDeleted(Me, New TbsatisRowChangeEvent(CType(e.Row,TbsatisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TbsatisRowDeletingEvent) Is Nothing) Then
                RaiseEvent TbsatisRowDeleting(Me, New TbsatisRowChangeEvent(CType(e.Row,TbsatisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTbsatisRow(ByVal row As TbsatisRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Set_Hesabat = New Set_Hesabat()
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
            attribute2.FixedValue = "TbsatisDataTable"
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
    Partial Public Class TbpartnyorDataTable
        Inherits Global.System.Data.TypedTableBase(Of TbpartnyorRow)
        
        Private columncariad As Global.System.Data.DataColumn
        
        Private columnmedaxil As Global.System.Data.DataColumn
        
        Private columnmexaric As Global.System.Data.DataColumn
        
        Private columnodemetip As Global.System.Data.DataColumn
        
        Private columntarix1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tbpartnyor"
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
        Public ReadOnly Property cariadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncariad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property medaxilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedaxil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mexaricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmexaric
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property odemetipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnodemetip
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TbpartnyorRow
            Get
                Return CType(Me.Rows(index),TbpartnyorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TbpartnyorRowChanging As TbpartnyorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TbpartnyorRowChanged As TbpartnyorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TbpartnyorRowDeleting As TbpartnyorRowChangeEventHandler
        
    End Class
    
End Class
