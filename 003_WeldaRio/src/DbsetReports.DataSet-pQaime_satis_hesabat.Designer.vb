Option Strict Off
Option Explicit On

Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepQaime_satis_hesabat_istifadeci() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesatis_qaytarilan_mehsullar_Raporu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepSatilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepqaimesaticisatillanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepsaticisatilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesatici_satilan_toplamli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTbsatis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTbpartnyor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTbxercler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTbkassa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTbalis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTbmalqaliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DbsetReports = New DbsetReports()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pQaime_satis_hesabatDataTable
        Inherits Global.System.Data.TypedTableBase(Of pQaime_satis_hesabatRow)
        
        Private columnMebleg_Toplam As Global.System.Data.DataColumn
        
        Private columnEndirim_Toplam As Global.System.Data.DataColumn
        
        Private columnEDV_Toplam As Global.System.Data.DataColumn
        
        Private columnYekunMeblag_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_Mebleg_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_Endirim_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_EDV_Toplam As Global.System.Data.DataColumn
        
        Private columnIade_YekunMeblag_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Mebleg_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Kart_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Nagd_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Bonus_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_Endirim_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_EDV_Toplam As Global.System.Data.DataColumn
        
        Private columnNet_YekunMebleg_Toplam As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pQaime_satis_hesabat"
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
        Public ReadOnly Property Mebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMebleg_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Endirim_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndirim_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDV_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDV_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property YekunMeblag_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYekunMeblag_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_Mebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_Mebleg_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_Endirim_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_Endirim_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_EDV_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_EDV_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Iade_YekunMeblag_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIade_YekunMeblag_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Mebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Mebleg_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Kart_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Kart_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Nagd_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Nagd_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Bonus_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Bonus_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_Endirim_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_Endirim_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_EDV_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_EDV_Toplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Net_YekunMebleg_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNet_YekunMebleg_Toplam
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pQaime_satis_hesabatRow
            Get
                Return CType(Me.Rows(index),pQaime_satis_hesabatRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabatRowChanging As pQaime_satis_hesabatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabatRowChanged As pQaime_satis_hesabatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabatRowDeleting As pQaime_satis_hesabatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pQaime_satis_hesabatRowDeleted As pQaime_satis_hesabatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpQaime_satis_hesabatRow(ByVal row As pQaime_satis_hesabatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpQaime_satis_hesabatRow(ByVal Mebleg_Toplam As Decimal, ByVal Endirim_Toplam As Decimal, ByVal EDV_Toplam As Decimal, ByVal YekunMeblag_Toplam As Decimal, ByVal Iade_Mebleg_Toplam As Decimal, ByVal Iade_Endirim_Toplam As Decimal, ByVal Iade_EDV_Toplam As Decimal, ByVal Iade_YekunMeblag_Toplam As Decimal, ByVal Net_Mebleg_Toplam As Decimal, ByVal Net_Kart_Toplam As Decimal, ByVal Net_Nagd_Toplam As Decimal, ByVal Net_Bonus_Toplam As Decimal, ByVal Net_Endirim_Toplam As Decimal, ByVal Net_EDV_Toplam As Decimal, ByVal Net_YekunMebleg_Toplam As Decimal) As pQaime_satis_hesabatRow
            Dim rowpQaime_satis_hesabatRow As pQaime_satis_hesabatRow = CType(Me.NewRow,pQaime_satis_hesabatRow)
            Dim columnValuesArray() As Object = New Object() {Mebleg_Toplam, Endirim_Toplam, EDV_Toplam, YekunMeblag_Toplam, Iade_Mebleg_Toplam, Iade_Endirim_Toplam, Iade_EDV_Toplam, Iade_YekunMeblag_Toplam, Net_Mebleg_Toplam, Net_Kart_Toplam, Net_Nagd_Toplam, Net_Bonus_Toplam, Net_Endirim_Toplam, Net_EDV_Toplam, Net_YekunMebleg_Toplam}
            rowpQaime_satis_hesabatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpQaime_satis_hesabatRow)
            Return rowpQaime_satis_hesabatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pQaime_satis_hesabatDataTable = CType(MyBase.Clone,pQaime_satis_hesabatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pQaime_satis_hesabatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
    End Class
    
End Class
