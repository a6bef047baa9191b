'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("setmehsul"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class setmehsul
    Inherits Global.System.Data.DataSet
    
    Private tablemehsul As mehsulDataTable
    
    Private tablemehsulolcu As mehsulolcuDataTable
    
    Private tablemehsulkateqroiya As mehsulkateqroiyaDataTable
    
    Private tablemehsulqrub As mehsulqrubDataTable
    
    Private tableAyar As AyarDataTable
    
    Private tablemalhereket As malhereketDataTable
    
    Private tableMehsulsiyahi As MehsulsiyahiDataTable
    
    Private tablePassivmehsullar As PassivmehsullarDataTable
    
    Private tablemalhereket1 As malhereket1DataTable
    
    Private tableMehsultedarukcu As MehsultedarukcuDataTable
    
    Private tableBarkodlar As BarkodlarDataTable
    
    Private tablemehsulhistory As mehsulhistoryDataTable
    
    Private tableusp_MehsulPivotFull As usp_MehsulPivotFullDataTable
    
    Private relationmehsulqrub_mehsul As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulDataTable(ds.Tables("mehsul")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("mehsulkateqroiya")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulkateqroiyaDataTable(ds.Tables("mehsulkateqroiya")))
            End If
            If (Not (ds.Tables("mehsulqrub")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulqrubDataTable(ds.Tables("mehsulqrub")))
            End If
            If (Not (ds.Tables("Ayar")) Is Nothing) Then
                MyBase.Tables.Add(New AyarDataTable(ds.Tables("Ayar")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("Mehsulsiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New MehsulsiyahiDataTable(ds.Tables("Mehsulsiyahi")))
            End If
            If (Not (ds.Tables("Passivmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New PassivmehsullarDataTable(ds.Tables("Passivmehsullar")))
            End If
            If (Not (ds.Tables("malhereket1")) Is Nothing) Then
                MyBase.Tables.Add(New malhereket1DataTable(ds.Tables("malhereket1")))
            End If
            If (Not (ds.Tables("Mehsultedarukcu")) Is Nothing) Then
                MyBase.Tables.Add(New MehsultedarukcuDataTable(ds.Tables("Mehsultedarukcu")))
            End If
            If (Not (ds.Tables("Barkodlar")) Is Nothing) Then
                MyBase.Tables.Add(New BarkodlarDataTable(ds.Tables("Barkodlar")))
            End If
            If (Not (ds.Tables("mehsulhistory")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulhistoryDataTable(ds.Tables("mehsulhistory")))
            End If
            If (Not (ds.Tables("usp_MehsulPivotFull")) Is Nothing) Then
                MyBase.Tables.Add(New usp_MehsulPivotFullDataTable(ds.Tables("usp_MehsulPivotFull")))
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
    Public ReadOnly Property mehsul() As mehsulDataTable
        Get
            Return Me.tablemehsul
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulolcu() As mehsulolcuDataTable
        Get
            Return Me.tablemehsulolcu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulkateqroiya() As mehsulkateqroiyaDataTable
        Get
            Return Me.tablemehsulkateqroiya
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulqrub() As mehsulqrubDataTable
        Get
            Return Me.tablemehsulqrub
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ayar() As AyarDataTable
        Get
            Return Me.tableAyar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property malhereket() As malhereketDataTable
        Get
            Return Me.tablemalhereket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mehsulsiyahi() As MehsulsiyahiDataTable
        Get
            Return Me.tableMehsulsiyahi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Passivmehsullar() As PassivmehsullarDataTable
        Get
            Return Me.tablePassivmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property malhereket1() As malhereket1DataTable
        Get
            Return Me.tablemalhereket1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mehsultedarukcu() As MehsultedarukcuDataTable
        Get
            Return Me.tableMehsultedarukcu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Barkodlar() As BarkodlarDataTable
        Get
            Return Me.tableBarkodlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulhistory() As mehsulhistoryDataTable
        Get
            Return Me.tablemehsulhistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usp_MehsulPivotFull() As usp_MehsulPivotFullDataTable
        Get
            Return Me.tableusp_MehsulPivotFull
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
        Dim cln As setmehsul = CType(MyBase.Clone,setmehsul)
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
            If (Not (ds.Tables("mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulDataTable(ds.Tables("mehsul")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("mehsulkateqroiya")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulkateqroiyaDataTable(ds.Tables("mehsulkateqroiya")))
            End If
            If (Not (ds.Tables("mehsulqrub")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulqrubDataTable(ds.Tables("mehsulqrub")))
            End If
            If (Not (ds.Tables("Ayar")) Is Nothing) Then
                MyBase.Tables.Add(New AyarDataTable(ds.Tables("Ayar")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("Mehsulsiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New MehsulsiyahiDataTable(ds.Tables("Mehsulsiyahi")))
            End If
            If (Not (ds.Tables("Passivmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New PassivmehsullarDataTable(ds.Tables("Passivmehsullar")))
            End If
            If (Not (ds.Tables("malhereket1")) Is Nothing) Then
                MyBase.Tables.Add(New malhereket1DataTable(ds.Tables("malhereket1")))
            End If
            If (Not (ds.Tables("Mehsultedarukcu")) Is Nothing) Then
                MyBase.Tables.Add(New MehsultedarukcuDataTable(ds.Tables("Mehsultedarukcu")))
            End If
            If (Not (ds.Tables("Barkodlar")) Is Nothing) Then
                MyBase.Tables.Add(New BarkodlarDataTable(ds.Tables("Barkodlar")))
            End If
            If (Not (ds.Tables("mehsulhistory")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulhistoryDataTable(ds.Tables("mehsulhistory")))
            End If
            If (Not (ds.Tables("usp_MehsulPivotFull")) Is Nothing) Then
                MyBase.Tables.Add(New usp_MehsulPivotFullDataTable(ds.Tables("usp_MehsulPivotFull")))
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
        Me.tablemehsul = CType(MyBase.Tables("mehsul"),mehsulDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsul) Is Nothing) Then
                Me.tablemehsul.InitVars
            End If
        End If
        Me.tablemehsulolcu = CType(MyBase.Tables("mehsulolcu"),mehsulolcuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulolcu) Is Nothing) Then
                Me.tablemehsulolcu.InitVars
            End If
        End If
        Me.tablemehsulkateqroiya = CType(MyBase.Tables("mehsulkateqroiya"),mehsulkateqroiyaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulkateqroiya) Is Nothing) Then
                Me.tablemehsulkateqroiya.InitVars
            End If
        End If
        Me.tablemehsulqrub = CType(MyBase.Tables("mehsulqrub"),mehsulqrubDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulqrub) Is Nothing) Then
                Me.tablemehsulqrub.InitVars
            End If
        End If
        Me.tableAyar = CType(MyBase.Tables("Ayar"),AyarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyar) Is Nothing) Then
                Me.tableAyar.InitVars
            End If
        End If
        Me.tablemalhereket = CType(MyBase.Tables("malhereket"),malhereketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemalhereket) Is Nothing) Then
                Me.tablemalhereket.InitVars
            End If
        End If
        Me.tableMehsulsiyahi = CType(MyBase.Tables("Mehsulsiyahi"),MehsulsiyahiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMehsulsiyahi) Is Nothing) Then
                Me.tableMehsulsiyahi.InitVars
            End If
        End If
        Me.tablePassivmehsullar = CType(MyBase.Tables("Passivmehsullar"),PassivmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePassivmehsullar) Is Nothing) Then
                Me.tablePassivmehsullar.InitVars
            End If
        End If
        Me.tablemalhereket1 = CType(MyBase.Tables("malhereket1"),malhereket1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablemalhereket1) Is Nothing) Then
                Me.tablemalhereket1.InitVars
            End If
        End If
        Me.tableMehsultedarukcu = CType(MyBase.Tables("Mehsultedarukcu"),MehsultedarukcuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMehsultedarukcu) Is Nothing) Then
                Me.tableMehsultedarukcu.InitVars
            End If
        End If
        Me.tableBarkodlar = CType(MyBase.Tables("Barkodlar"),BarkodlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBarkodlar) Is Nothing) Then
                Me.tableBarkodlar.InitVars
            End If
        End If
        Me.tablemehsulhistory = CType(MyBase.Tables("mehsulhistory"),mehsulhistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulhistory) Is Nothing) Then
                Me.tablemehsulhistory.InitVars
            End If
        End If
        Me.tableusp_MehsulPivotFull = CType(MyBase.Tables("usp_MehsulPivotFull"),usp_MehsulPivotFullDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusp_MehsulPivotFull) Is Nothing) Then
                Me.tableusp_MehsulPivotFull.InitVars
            End If
        End If
        Me.relationmehsulqrub_mehsul = Me.Relations("mehsulqrub_mehsul")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "setmehsul"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/setmehsul.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemehsul = New mehsulDataTable()
        MyBase.Tables.Add(Me.tablemehsul)
        Me.tablemehsulolcu = New mehsulolcuDataTable()
        MyBase.Tables.Add(Me.tablemehsulolcu)
        Me.tablemehsulkateqroiya = New mehsulkateqroiyaDataTable()
        MyBase.Tables.Add(Me.tablemehsulkateqroiya)
        Me.tablemehsulqrub = New mehsulqrubDataTable()
        MyBase.Tables.Add(Me.tablemehsulqrub)
        Me.tableAyar = New AyarDataTable()
        MyBase.Tables.Add(Me.tableAyar)
        Me.tablemalhereket = New malhereketDataTable()
        MyBase.Tables.Add(Me.tablemalhereket)
        Me.tableMehsulsiyahi = New MehsulsiyahiDataTable()
        MyBase.Tables.Add(Me.tableMehsulsiyahi)
        Me.tablePassivmehsullar = New PassivmehsullarDataTable()
        MyBase.Tables.Add(Me.tablePassivmehsullar)
        Me.tablemalhereket1 = New malhereket1DataTable()
        MyBase.Tables.Add(Me.tablemalhereket1)
        Me.tableMehsultedarukcu = New MehsultedarukcuDataTable()
        MyBase.Tables.Add(Me.tableMehsultedarukcu)
        Me.tableBarkodlar = New BarkodlarDataTable()
        MyBase.Tables.Add(Me.tableBarkodlar)
        Me.tablemehsulhistory = New mehsulhistoryDataTable()
        MyBase.Tables.Add(Me.tablemehsulhistory)
        Me.tableusp_MehsulPivotFull = New usp_MehsulPivotFullDataTable()
        MyBase.Tables.Add(Me.tableusp_MehsulPivotFull)
        Me.relationmehsulqrub_mehsul = New Global.System.Data.DataRelation("mehsulqrub_mehsul", New Global.System.Data.DataColumn() {Me.tablemehsulqrub.idColumn}, New Global.System.Data.DataColumn() {Me.tablemehsul.idqrubColumn}, false)
        Me.Relations.Add(Me.relationmehsulqrub_mehsul)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsul() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulolcu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulkateqroiya() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulqrub() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAyar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemalhereket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMehsulsiyahi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePassivmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemalhereket1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMehsultedarukcu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBarkodlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulhistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeusp_MehsulPivotFull() As Boolean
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
        Dim ds As setmehsul = New setmehsul()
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
End Class
