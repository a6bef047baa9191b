Option Strict Off
Option Explicit On

'''<summary>
'''Provides strongly typed access to a dataset.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("set_zet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class set_zet
    Inherits Global.System.Data.DataSet
    
    Private tableSatilanmehsullar As SatilanmehsullarDataTable
    
    Private tableQaytarilanmehsullar As QaytarilanmehsullarDataTable
    
    Private tableSatisqebzgun As SatisqebzgunDataTable
    
    Private tableSatisqebzrapor As SatisqebzraporDataTable
    
    Private tableimtinasatislar As imtinasatislarDataTable
    
    Private tableSatisqebzgun1 As Satisqebzgun1DataTable
    
    Private tableSatilanmehsulsaytoplamli As SatilanmehsulsaytoplamliDataTable
    
    Private tableSatilanmehsullarsatici As SatilanmehsullarsaticiDataTable
    
    Private tableQaytarilanmehsulsatici As QaytarilanmehsulsaticiDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Satilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsullarDataTable(ds.Tables("Satilanmehsullar")))
            End If
            If (Not (ds.Tables("Qaytarilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New QaytarilanmehsullarDataTable(ds.Tables("Qaytarilanmehsullar")))
            End If
            If (Not (ds.Tables("Satisqebzgun")) Is Nothing) Then
                MyBase.Tables.Add(New SatisqebzgunDataTable(ds.Tables("Satisqebzgun")))
            End If
            If (Not (ds.Tables("Satisqebzrapor")) Is Nothing) Then
                MyBase.Tables.Add(New SatisqebzraporDataTable(ds.Tables("Satisqebzrapor")))
            End If
            If (Not (ds.Tables("imtinasatislar")) Is Nothing) Then
                MyBase.Tables.Add(New imtinasatislarDataTable(ds.Tables("imtinasatislar")))
            End If
            If (Not (ds.Tables("Satisqebzgun1")) Is Nothing) Then
                MyBase.Tables.Add(New Satisqebzgun1DataTable(ds.Tables("Satisqebzgun1")))
            End If
            If (Not (ds.Tables("Satilanmehsulsaytoplamli")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsulsaytoplamliDataTable(ds.Tables("Satilanmehsulsaytoplamli")))
            End If
            If (Not (ds.Tables("Satilanmehsullarsatici")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsullarsaticiDataTable(ds.Tables("Satilanmehsullarsatici")))
            End If
            If (Not (ds.Tables("Qaytarilanmehsulsatici")) Is Nothing) Then
                MyBase.Tables.Add(New QaytarilanmehsulsaticiDataTable(ds.Tables("Qaytarilanmehsulsatici")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satilanmehsullar() As SatilanmehsullarDataTable
        Get
            Return Me.tableSatilanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qaytarilanmehsullar() As QaytarilanmehsullarDataTable
        Get
            Return Me.tableQaytarilanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satisqebzgun() As SatisqebzgunDataTable
        Get
            Return Me.tableSatisqebzgun
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satisqebzrapor() As SatisqebzraporDataTable
        Get
            Return Me.tableSatisqebzrapor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property imtinasatislar() As imtinasatislarDataTable
        Get
            Return Me.tableimtinasatislar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satisqebzgun1() As Satisqebzgun1DataTable
        Get
            Return Me.tableSatisqebzgun1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satilanmehsulsaytoplamli() As SatilanmehsulsaytoplamliDataTable
        Get
            Return Me.tableSatilanmehsulsaytoplamli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satilanmehsullarsatici() As SatilanmehsullarsaticiDataTable
        Get
            Return Me.tableSatilanmehsullarsatici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qaytarilanmehsulsatici() As QaytarilanmehsulsaticiDataTable
        Get
            Return Me.tableQaytarilanmehsulsatici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As set_zet = CType(MyBase.Clone,set_zet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Satilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsullarDataTable(ds.Tables("Satilanmehsullar")))
            End If
            If (Not (ds.Tables("Qaytarilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New QaytarilanmehsullarDataTable(ds.Tables("Qaytarilanmehsullar")))
            End If
            If (Not (ds.Tables("Satisqebzgun")) Is Nothing) Then
                MyBase.Tables.Add(New SatisqebzgunDataTable(ds.Tables("Satisqebzgun")))
            End If
            If (Not (ds.Tables("Satisqebzrapor")) Is Nothing) Then
                MyBase.Tables.Add(New SatisqebzraporDataTable(ds.Tables("Satisqebzrapor")))
            End If
            If (Not (ds.Tables("imtinasatislar")) Is Nothing) Then
                MyBase.Tables.Add(New imtinasatislarDataTable(ds.Tables("imtinasatislar")))
            End If
            If (Not (ds.Tables("Satisqebzgun1")) Is Nothing) Then
                MyBase.Tables.Add(New Satisqebzgun1DataTable(ds.Tables("Satisqebzgun1")))
            End If
            If (Not (ds.Tables("Satilanmehsulsaytoplamli")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsulsaytoplamliDataTable(ds.Tables("Satilanmehsulsaytoplamli")))
            End If
            If (Not (ds.Tables("Satilanmehsullarsatici")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsullarsaticiDataTable(ds.Tables("Satilanmehsullarsatici")))
            End If
            If (Not (ds.Tables("Qaytarilanmehsulsatici")) Is Nothing) Then
                MyBase.Tables.Add(New QaytarilanmehsulsaticiDataTable(ds.Tables("Qaytarilanmehsulsatici")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSatilanmehsullar = CType(MyBase.Tables("Satilanmehsullar"),SatilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanmehsullar) Is Nothing) Then
                Me.tableSatilanmehsullar.InitVars
            End If
        End If
        Me.tableQaytarilanmehsullar = CType(MyBase.Tables("Qaytarilanmehsullar"),QaytarilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQaytarilanmehsullar) Is Nothing) Then
                Me.tableQaytarilanmehsullar.InitVars
            End If
        End If
        Me.tableSatisqebzgun = CType(MyBase.Tables("Satisqebzgun"),SatisqebzgunDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatisqebzgun) Is Nothing) Then
                Me.tableSatisqebzgun.InitVars
            End If
        End If
        Me.tableSatisqebzrapor = CType(MyBase.Tables("Satisqebzrapor"),SatisqebzraporDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatisqebzrapor) Is Nothing) Then
                Me.tableSatisqebzrapor.InitVars
            End If
        End If
        Me.tableimtinasatislar = CType(MyBase.Tables("imtinasatislar"),imtinasatislarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimtinasatislar) Is Nothing) Then
                Me.tableimtinasatislar.InitVars
            End If
        End If
        Me.tableSatisqebzgun1 = CType(MyBase.Tables("Satisqebzgun1"),Satisqebzgun1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatisqebzgun1) Is Nothing) Then
                Me.tableSatisqebzgun1.InitVars
            End If
        End If
        Me.tableSatilanmehsulsaytoplamli = CType(MyBase.Tables("Satilanmehsulsaytoplamli"),SatilanmehsulsaytoplamliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanmehsulsaytoplamli) Is Nothing) Then
                Me.tableSatilanmehsulsaytoplamli.InitVars
            End If
        End If
        Me.tableSatilanmehsullarsatici = CType(MyBase.Tables("Satilanmehsullarsatici"),SatilanmehsullarsaticiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanmehsullarsatici) Is Nothing) Then
                Me.tableSatilanmehsullarsatici.InitVars
            End If
        End If
        Me.tableQaytarilanmehsulsatici = CType(MyBase.Tables("Qaytarilanmehsulsatici"),QaytarilanmehsulsaticiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQaytarilanmehsulsatici) Is Nothing) Then
                Me.tableQaytarilanmehsulsatici.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "set_zet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/set_zet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSatilanmehsullar = New SatilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsullar)
        Me.tableQaytarilanmehsullar = New QaytarilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableQaytarilanmehsullar)
        Me.tableSatisqebzgun = New SatisqebzgunDataTable()
        MyBase.Tables.Add(Me.tableSatisqebzgun)
        Me.tableSatisqebzrapor = New SatisqebzraporDataTable()
        MyBase.Tables.Add(Me.tableSatisqebzrapor)
        Me.tableimtinasatislar = New imtinasatislarDataTable()
        MyBase.Tables.Add(Me.tableimtinasatislar)
        Me.tableSatisqebzgun1 = New Satisqebzgun1DataTable()
        MyBase.Tables.Add(Me.tableSatisqebzgun1)
        Me.tableSatilanmehsulsaytoplamli = New SatilanmehsulsaytoplamliDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsulsaytoplamli)
        Me.tableSatilanmehsullarsatici = New SatilanmehsullarsaticiDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsullarsatici)
        Me.tableQaytarilanmehsulsatici = New QaytarilanmehsulsaticiDataTable()
        MyBase.Tables.Add(Me.tableQaytarilanmehsulsatici)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQaytarilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatisqebzgun() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatisqebzrapor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeimtinasatislar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatisqebzgun1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatilanmehsulsaytoplamli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatilanmehsullarsatici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQaytarilanmehsulsatici() As Boolean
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
        Dim ds As set_zet = New set_zet()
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
    Partial Public Class SatilanmehsullarDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatilanmehsullarRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmehsul As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columnmalherekettip As Global.System.Data.DataColumn
        
        Private columntarix1 As Global.System.Data.DataColumn
        
        Private columnsaat As Global.System.Data.DataColumn
        
        Private columncixan As Global.System.Data.DataColumn
        
        Private columncixanqiymet As Global.System.Data.DataColumn
        
        Private columnendrimsonracixanqiymet As Global.System.Data.DataColumn
        
        Private columnendirimfaiz As Global.System.Data.DataColumn
        
        Private columnendirimmebleg As Global.System.Data.DataColumn
        
        Private columnedv As Global.System.Data.DataColumn
        
        Private columnedvmebleg As Global.System.Data.DataColumn
        
        Private columnkassaad As Global.System.Data.DataColumn
        
        Private columnqeydler As Global.System.Data.DataColumn
        
        Private columnnomre As Global.System.Data.DataColumn
        
        Private columnistifadeci As Global.System.Data.DataColumn
        
        Private columnidqaimetipi As Global.System.Data.DataColumn
        
        Private columnsatici As Global.System.Data.DataColumn
        
        Private columnidsatici As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Satilanmehsullar"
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
        Public ReadOnly Property mehsulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmehsul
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
        Public ReadOnly Property malherekettipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmalherekettip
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
        Public ReadOnly Property saatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaat
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatilanmehsullarRowChanging As SatilanmehsullarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatilanmehsullarRowChanged As SatilanmehsullarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatilanmehsullarRowDeleting As SatilanmehsullarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatilanmehsullarRowDeleted As SatilanmehsullarRowChangeEventHandler
        
    End Class
    
End Class
