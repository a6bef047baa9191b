Partial Public Class setsatis_raporlar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SatisqebzgunDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatisqebzgunRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatisqebzgunRowDeleting As SatisqebzgunRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatisqebzgunRowDeleted As SatisqebzgunRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSatisqebzgunRow(ByVal row As SatisqebzgunRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSatisqebzgunRow( _
                    ByVal tarix1 As Date,  _
                    ByVal Mebleg_Toplam As Decimal,  _
                    ByVal Endirim_Toplam As Decimal,  _
                    ByVal EDV_Toplam As Decimal,  _
                    ByVal YekunMeblag_Toplam As Decimal,  _
                    ByVal Iade_Mebleg_Toplam As Decimal,  _
                    ByVal Iade_Endirim_Toplam As Decimal,  _
                    ByVal Iade_EDV_Toplam As Decimal,  _
                    ByVal Iade_YekunMeblag_Toplam As Decimal,  _
                    ByVal Net_Mebleg_Toplam As Decimal,  _
                    ByVal Net_Kart_Toplam As Decimal,  _
                    ByVal Net_Nagd_Toplam As Decimal,  _
                    ByVal Net_Bonus_Toplam As Decimal,  _
                    ByVal Net_Endirim_Toplam As Decimal,  _
                    ByVal Net_EDV_Toplam As Decimal,  _
                    ByVal Net_YekunMebleg_Toplam As Decimal) As SatisqebzgunRow
            Dim rowSatisqebzgunRow As SatisqebzgunRow = CType(Me.NewRow,SatisqebzgunRow)
            Dim columnValuesArray() As Object = New Object() {tarix1, Mebleg_Toplam, Endirim_Toplam, EDV_Toplam, YekunMeblag_Toplam, Iade_Mebleg_Toplam, Iade_Endirim_Toplam, Iade_EDV_Toplam, Iade_YekunMeblag_Toplam, Net_Mebleg_Toplam, Net_Kart_Toplam, Net_Nagd_Toplam, Net_Bonus_Toplam, Net_Endirim_Toplam, Net_EDV_Toplam, Net_YekunMebleg_Toplam}
            rowSatisqebzgunRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSatisqebzgunRow)
            Return rowSatisqebzgunRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SatisqebzgunDataTable = CType(MyBase.Clone,SatisqebzgunDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SatisqebzgunDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntarix1 = MyBase.Columns("tarix1")
            Me.columnMebleg_Toplam = MyBase.Columns("Mebleg Toplam")
            Me.columnEndirim_Toplam = MyBase.Columns("Endirim Toplam")
            Me.columnEDV_Toplam = MyBase.Columns("EDV Toplam")
            Me.columnYekunMeblag_Toplam = MyBase.Columns("YekunMeblag Toplam")
            Me.columnIade_Mebleg_Toplam = MyBase.Columns("Iade Mebleg Toplam")
            Me.columnIade_Endirim_Toplam = MyBase.Columns("Iade Endirim Toplam")
            Me.columnIade_EDV_Toplam = MyBase.Columns("Iade EDV Toplam")
            Me.columnIade_YekunMeblag_Toplam = MyBase.Columns("Iade YekunMeblag Toplam")
            Me.columnNet_Mebleg_Toplam = MyBase.Columns("Net Mebleg Toplam")
            Me.columnNet_Kart_Toplam = MyBase.Columns("Net Kart Toplam")
            Me.columnNet_Nagd_Toplam = MyBase.Columns("Net Nagd Toplam")
            Me.columnNet_Bonus_Toplam = MyBase.Columns("Net Bonus Toplam")
            Me.columnNet_Endirim_Toplam = MyBase.Columns("Net Endirim Toplam")
            Me.columnNet_EDV_Toplam = MyBase.Columns("Net EDV Toplam")
            Me.columnNet_YekunMebleg_Toplam = MyBase.Columns("Net YekunMebleg Toplam")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columntarix1 = New Global.System.Data.DataColumn("tarix1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntarix1)
            Me.columnMebleg_Toplam = New Global.System.Data.DataColumn("Mebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMebleg_Toplam)
            Me.columnEndirim_Toplam = New Global.System.Data.DataColumn("Endirim Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndirim_Toplam)
            Me.columnEDV_Toplam = New Global.System.Data.DataColumn("EDV Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDV_Toplam)
            Me.columnYekunMeblag_Toplam = New Global.System.Data.DataColumn("YekunMeblag Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYekunMeblag_Toplam)
            Me.columnIade_Mebleg_Toplam = New Global.System.Data.DataColumn("Iade Mebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_Mebleg_Toplam)
            Me.columnIade_Endirim_Toplam = New Global.System.Data.DataColumn("Iade Endirim Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_Endirim_Toplam)
            Me.columnIade_EDV_Toplam = New Global.System.Data.DataColumn("Iade EDV Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_EDV_Toplam)
            Me.columnIade_YekunMeblag_Toplam = New Global.System.Data.DataColumn("Iade YekunMeblag Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIade_YekunMeblag_Toplam)
            Me.columnNet_Mebleg_Toplam = New Global.System.Data.DataColumn("Net Mebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Mebleg_Toplam)
            Me.columnNet_Kart_Toplam = New Global.System.Data.DataColumn("Net Kart Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Kart_Toplam)
            Me.columnNet_Nagd_Toplam = New Global.System.Data.DataColumn("Net Nagd Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Nagd_Toplam)
            Me.columnNet_Bonus_Toplam = New Global.System.Data.DataColumn("Net Bonus Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Bonus_Toplam)
            Me.columnNet_Endirim_Toplam = New Global.System.Data.DataColumn("Net Endirim Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Endirim_Toplam)
            Me.columnNet_EDV_Toplam = New Global.System.Data.DataColumn("Net EDV Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_EDV_Toplam)
            Me.columnNet_YekunMebleg_Toplam = New Global.System.Data.DataColumn("Net YekunMebleg Toplam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_YekunMebleg_Toplam)
            Me.columnMebleg_Toplam.ReadOnly = true
            Me.columnEndirim_Toplam.ReadOnly = true
            Me.columnEDV_Toplam.ReadOnly = true
            Me.columnYekunMeblag_Toplam.ReadOnly = true
            Me.columnIade_Mebleg_Toplam.ReadOnly = true
            Me.columnIade_Endirim_Toplam.ReadOnly = true
            Me.columnIade_EDV_Toplam.ReadOnly = true
            Me.columnIade_YekunMeblag_Toplam.ReadOnly = true
            Me.columnNet_Mebleg_Toplam.ReadOnly = true
            Me.columnNet_Kart_Toplam.ReadOnly = true
            Me.columnNet_Nagd_Toplam.ReadOnly = true
            Me.columnNet_Bonus_Toplam.ReadOnly = true
            Me.columnNet_Endirim_Toplam.ReadOnly = true
            Me.columnNet_EDV_Toplam.ReadOnly = true
            Me.columnNet_YekunMebleg_Toplam.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSatisqebzgunRow() As SatisqebzgunRow
            Return CType(Me.NewRow,SatisqebzgunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SatisqebzgunRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SatisqebzgunRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SatisqebzgunRowChangedEvent) Is Nothing) Then
                RaiseEvent SatisqebzgunRowChanged(Me, New SatisqebzgunRowChangeEvent(CType(e.Row,SatisqebzgunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SatisqebzgunRowChangingEvent) Is Nothing) Then
                RaiseEvent SatisqebzgunRowChanging(Me, New SatisqebzgunRowChangeEvent(CType(e.Row,SatisqebzgunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SatisqebzgunRowDeletedEvent) Is Nothing) Then
                RaiseEvent SatisqebzgunRowDeleted(Me, New SatisqebzgunRowChangeEvent(CType(e.Row,SatisqebzgunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SatisqebzgunRowDeletingEvent) Is Nothing) Then
                RaiseEvent SatisqebzgunRowDeleting(Me, New SatisqebzgunRowChangeEvent(CType(e.Row,SatisqebzgunRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSatisqebzgunRow(ByVal row As SatisqebzgunRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As setsatis_raporlar = New setsatis_raporlar()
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
            attribute2.FixedValue = "SatisqebzgunDataTable"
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
    Partial Public Class pSatisRaporu_Aylik_TabloDataTable
        Inherits Global.System.Data.TypedTableBase(Of pSatisRaporu_Aylik_TabloRow)
        
        Private columnyil As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnSatış_Tutarı As Global.System.Data.DataColumn
        
        Private _columnKar_Zarar As Global.System.Data.DataColumn
        
        Private columnKar_Zarar_Yuzde As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pSatisRaporu_Aylik_Tablo"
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
        Public ReadOnly Property yilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Satış_TutarıColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatış_Tutarı
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Kar_ZararColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKar_Zarar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Kar_Zarar_YuzdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKar_Zarar_Yuzde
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pSatisRaporu_Aylik_TabloRow
            Get
                Return CType(Me.Rows(index),pSatisRaporu_Aylik_TabloRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pSatisRaporu_Aylik_TabloRowChanging As pSatisRaporu_Aylik_TabloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pSatisRaporu_Aylik_TabloRowChanged As pSatisRaporu_Aylik_TabloRowChangeEventHandler
        
    End Class
    
End Class
