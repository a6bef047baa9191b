Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("sayimdataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class sayimdataset
    Inherits Global.System.Data.DataSet
    
    Private tablemehsul As mehsulDataTable
    
    Private tableQaimeler As QaimelerDataTable
    
    Private tablemalhereket As malhereketDataTable
    
    Private tablemehsulaxtar As mehsulaxtarDataTable
    
    Private tablemehsulolcu As mehsulolcuDataTable
    
    Private tableQaimetipler As QaimetiplerDataTable
    
    Private tableSayimlisti As SayimlistiDataTable
    
    Private tablesayilanmehsullar As sayilanmehsullarDataTable
    
    Private tablesayimhesabat As sayimhesabatDataTable
    
    Private tablesayilmiyanlar As sayilmiyanlarDataTable
    
    Private relationFK_Qaimeler_Qaimetipler As Global.System.Data.DataRelation
    
    Private relationFK_Qaimeler_Qaimetipler1 As Global.System.Data.DataRelation
    
    Private relationFK_Qaimeler_cariler As Global.System.Data.DataRelation
    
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
    Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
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
            If (Not (ds.Tables("Qaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New QaimelerDataTable(ds.Tables("Qaimeler")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("mehsulaxtar")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtarDataTable(ds.Tables("mehsulaxtar")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("Qaimetipler")) Is Nothing) Then
                MyBase.Tables.Add(New QaimetiplerDataTable(ds.Tables("Qaimetipler")))
            End If
            If (Not (ds.Tables("Sayimlisti")) Is Nothing) Then
                MyBase.Tables.Add(New SayimlistiDataTable(ds.Tables("Sayimlisti")))
            End If
            If (Not (ds.Tables("sayilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New sayilanmehsullarDataTable(ds.Tables("sayilanmehsullar")))
            End If
            If (Not (ds.Tables("sayimhesabat")) Is Nothing) Then
                MyBase.Tables.Add(New sayimhesabatDataTable(ds.Tables("sayimhesabat")))
            End If
            If (Not (ds.Tables("sayilmiyanlar")) Is Nothing) Then
                MyBase.Tables.Add(New sayilmiyanlarDataTable(ds.Tables("sayilmiyanlar")))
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
    Public ReadOnly Property mehsul As mehsulDataTable
        Get
            Return Me.tablemehsul
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qaimeler As QaimelerDataTable
        Get
            Return Me.tableQaimeler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property malhereket As malhereketDataTable
        Get
            Return Me.tablemalhereket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulaxtar As mehsulaxtarDataTable
        Get
            Return Me.tablemehsulaxtar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulolcu As mehsulolcuDataTable
        Get
            Return Me.tablemehsulolcu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qaimetipler As QaimetiplerDataTable
        Get
            Return Me.tableQaimetipler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sayimlisti As SayimlistiDataTable
        Get
            Return Me.tableSayimlisti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sayilanmehsullar As sayilanmehsullarDataTable
        Get
            Return Me.tablesayilanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sayimhesabat As sayimhesabatDataTable
        Get
            Return Me.tablesayimhesabat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sayilmiyanlar As sayilmiyanlarDataTable
        Get
            Return Me.tablesayilmiyanlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode As Global.System.Data.SchemaSerializationMode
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
    Public Shadows ReadOnly Property Tables As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As sayimdataset = CType(MyBase.Clone,sayimdataset)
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
    Protected Overrides Sub ReadXmlSerializable(reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulDataTable(ds.Tables("mehsul")))
            End If
            If (Not (ds.Tables("Qaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New QaimelerDataTable(ds.Tables("Qaimeler")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("mehsulaxtar")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtarDataTable(ds.Tables("mehsulaxtar")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("Qaimetipler")) Is Nothing) Then
                MyBase.Tables.Add(New QaimetiplerDataTable(ds.Tables("Qaimetipler")))
            End If
            If (Not (ds.Tables("Sayimlisti")) Is Nothing) Then
                MyBase.Tables.Add(New SayimlistiDataTable(ds.Tables("Sayimlisti")))
            End If
            If (Not (ds.Tables("sayilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New sayilanmehsullarDataTable(ds.Tables("sayilanmehsullar")))
            End If
            If (Not (ds.Tables("sayimhesabat")) Is Nothing) Then
                MyBase.Tables.Add(New sayimhesabatDataTable(ds.Tables("sayimhesabat")))
            End If
            If (Not (ds.Tables("sayilmiyanlar")) Is Nothing) Then
                MyBase.Tables.Add(New sayilmiyanlarDataTable(ds.Tables("sayilmiyanlar")))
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
    Friend Overloads Sub InitVars(initTable As Boolean)
        Me.tablemehsul = CType(MyBase.Tables("mehsul"),mehsulDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsul) Is Nothing) Then
                Me.tablemehsul.InitVars
            End If
        End If
        Me.tableQaimeler = CType(MyBase.Tables("Qaimeler"),QaimelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQaimeler) Is Nothing) Then
                Me.tableQaimeler.InitVars
            End If
        End If
        Me.tablemalhereket = CType(MyBase.Tables("malhereket"),malhereketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemalhereket) Is Nothing) Then
                Me.tablemalhereket.InitVars
            End If
        End If
        Me.tablemehsulaxtar = CType(MyBase.Tables("mehsulaxtar"),mehsulaxtarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulaxtar) Is Nothing) Then
                Me.tablemehsulaxtar.InitVars
            End If
        End If
        Me.tablemehsulolcu = CType(MyBase.Tables("mehsulolcu"),mehsulolcuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulolcu) Is Nothing) Then
                Me.tablemehsulolcu.InitVars
            End If
        End If
        Me.tableQaimetipler = CType(MyBase.Tables("Qaimetipler"),QaimetiplerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQaimetipler) Is Nothing) Then
                Me.tableQaimetipler.InitVars
            End If
        End If
        Me.tableSayimlisti = CType(MyBase.Tables("Sayimlisti"),SayimlistiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSayimlisti) Is Nothing) Then
                Me.tableSayimlisti.InitVars
            End If
        End If
        Me.tablesayilanmehsullar = CType(MyBase.Tables("sayilanmehsullar"),sayilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesayilanmehsullar) Is Nothing) Then
                Me.tablesayilanmehsullar.InitVars
            End If
        End If
        Me.tablesayimhesabat = CType(MyBase.Tables("sayimhesabat"),sayimhesabatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesayimhesabat) Is Nothing) Then
                Me.tablesayimhesabat.InitVars
            End If
        End If
        Me.tablesayilmiyanlar = CType(MyBase.Tables("sayilmiyanlar"),sayilmiyanlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesayilmiyanlar) Is Nothing) Then
                Me.tablesayilmiyanlar.InitVars
            End If
        End If
        Me.relationFK_Qaimeler_Qaimetipler = Me.Relations("FK_Qaimeler_Qaimetipler")
        Me.relationFK_Qaimeler_Qaimetipler1 = Me.Relations("FK_Qaimeler_Qaimetipler1")
        Me.relationFK_Qaimeler_cariler = Me.Relations("FK_Qaimeler_cariler")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "sayimdataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sayimdataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablemehsul = New mehsulDataTable()
        MyBase.Tables.Add(Me.tablemehsul)
        Me.tableQaimeler = New QaimelerDataTable()
        MyBase.Tables.Add(Me.tableQaimeler)
        Me.tablemalhereket = New malhereketDataTable()
        MyBase.Tables.Add(Me.tablemalhereket)
        Me.tablemehsulaxtar = New mehsulaxtarDataTable()
        MyBase.Tables.Add(Me.tablemehsulaxtar)
        Me.tablemehsulolcu = New mehsulolcuDataTable()
        MyBase.Tables.Add(Me.tablemehsulolcu)
        Me.tableQaimetipler = New QaimetiplerDataTable()
        MyBase.Tables.Add(Me.tableQaimetipler)
        Me.tableSayimlisti = New SayimlistiDataTable()
        MyBase.Tables.Add(Me.tableSayimlisti)
        Me.tablesayilanmehsullar = New sayilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tablesayilanmehsullar)
        Me.tablesayimhesabat = New sayimhesabatDataTable()
        MyBase.Tables.Add(Me.tablesayimhesabat)
        Me.tablesayilmiyanlar = New sayilmiyanlarDataTable()
        MyBase.Tables.Add(Me.tablesayilmiyanlar)
        Me.relationFK_Qaimeler_Qaimetipler = New Global.System.Data.DataRelation("FK_Qaimeler_Qaimetipler", New Global.System.Data.DataColumn() {Me.tableQaimetipler.idColumn}, New Global.System.Data.DataColumn() {Me.tableQaimeler.idqaimetipColumn}, false)
        Me.Relations.Add(Me.relationFK_Qaimeler_Qaimetipler)
        Me.relationFK_Qaimeler_Qaimetipler1 = New Global.System.Data.DataRelation("FK_Qaimeler_Qaimetipler1", New Global.System.Data.DataColumn() {Me.tableQaimetipler.idColumn}, New Global.System.Data.DataColumn() {Me.tableSayimlisti.idqaimetipColumn}, false)
        Me.Relations.Add(Me.relationFK_Qaimeler_Qaimetipler1)
        Me.relationFK_Qaimeler_cariler = New Global.System.Data.DataRelation("FK_Qaimeler_cariler", New Global.System.Data.DataColumn() {Me.tablesayilmiyanlar.idColumn}, New Global.System.Data.DataColumn() {Me.tableQaimeler.idcariColumn}, false)
        Me.Relations.Add(Me.relationFK_Qaimeler_cariler)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsul() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQaimeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemalhereket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulaxtar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulolcu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQaimetipler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSayimlisti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesayilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesayimhesabat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesayilmiyanlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(sender As Object, e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As sayimdataset = New sayimdataset()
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
    Partial Public Class mehsulDataTable
        Inherits Global.System.Data.TypedTableBase(Of mehsulRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "mehsul"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(table As Global.System.Data.DataTable)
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
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
