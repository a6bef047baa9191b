'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("setalis"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class setalis
    Inherits Global.System.Data.DataSet
    
    Private tablecariler As carilerDataTable
    
    Private tableambarlar As ambarlarDataTable
    
    Private tablemehsulaxtar As mehsulaxtarDataTable
    
    Private tablemehsul As mehsulDataTable
    
    Private tablemalhereket As malhereketDataTable
    
    Private tableAyar As AyarDataTable
    
    Private tableAlissiyahi As AlissiyahiDataTable
    
    Private tableistifadeciler As istifadecilerDataTable
    
    Private tablehereketler As hereketlerDataTable
    
    Private tableYuruyenbakiye As YuruyenbakiyeDataTable
    
    Private tableQaimeler As QaimelerDataTable
    
    Private tablemehsulolcu As mehsulolcuDataTable
    
    Private tableCarisiyahi As CarisiyahiDataTable
    
    Private relationFK_Qaimeler_cariler As Global.System.Data.DataRelation
    
    Private relationFK_Qaimeler_cariler1 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("cariler")) Is Nothing) Then
                MyBase.Tables.Add(New carilerDataTable(ds.Tables("cariler")))
            End If
            If (Not (ds.Tables("ambarlar")) Is Nothing) Then
                MyBase.Tables.Add(New ambarlarDataTable(ds.Tables("ambarlar")))
            End If
            If (Not (ds.Tables("mehsulaxtar")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtarDataTable(ds.Tables("mehsulaxtar")))
            End If
            If (Not (ds.Tables("mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulDataTable(ds.Tables("mehsul")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("Ayar")) Is Nothing) Then
                MyBase.Tables.Add(New AyarDataTable(ds.Tables("Ayar")))
            End If
            If (Not (ds.Tables("Alissiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New AlissiyahiDataTable(ds.Tables("Alissiyahi")))
            End If
            If (Not (ds.Tables("istifadeciler")) Is Nothing) Then
                MyBase.Tables.Add(New istifadecilerDataTable(ds.Tables("istifadeciler")))
            End If
            If (Not (ds.Tables("hereketler")) Is Nothing) Then
                MyBase.Tables.Add(New hereketlerDataTable(ds.Tables("hereketler")))
            End If
            If (Not (ds.Tables("Yuruyenbakiye")) Is Nothing) Then
                MyBase.Tables.Add(New YuruyenbakiyeDataTable(ds.Tables("Yuruyenbakiye")))
            End If
            If (Not (ds.Tables("Qaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New QaimelerDataTable(ds.Tables("Qaimeler")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("Carisiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New CarisiyahiDataTable(ds.Tables("Carisiyahi")))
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
    Public ReadOnly Property cariler() As carilerDataTable
        Get
            Return Me.tablecariler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ambarlar() As ambarlarDataTable
        Get
            Return Me.tableambarlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulaxtar() As mehsulaxtarDataTable
        Get
            Return Me.tablemehsulaxtar
        End Get
    End Property
    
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
    Public ReadOnly Property malhereket() As malhereketDataTable
        Get
            Return Me.tablemalhereket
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
    Public ReadOnly Property Alissiyahi() As AlissiyahiDataTable
        Get
            Return Me.tableAlissiyahi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istifadeciler() As istifadecilerDataTable
        Get
            Return Me.tableistifadeciler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hereketler() As hereketlerDataTable
        Get
            Return Me.tablehereketler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Yuruyenbakiye() As YuruyenbakiyeDataTable
        Get
            Return Me.tableYuruyenbakiye
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qaimeler() As QaimelerDataTable
        Get
            Return Me.tableQaimeler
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
    Public ReadOnly Property Carisiyahi() As CarisiyahiDataTable
        Get
            Return Me.tableCarisiyahi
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
        Dim cln As setalis = CType(MyBase.Clone,setalis)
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
            If (Not (ds.Tables("cariler")) Is Nothing) Then
                MyBase.Tables.Add(New carilerDataTable(ds.Tables("cariler")))
            End If
            If (Not (ds.Tables("ambarlar")) Is Nothing) Then
                MyBase.Tables.Add(New ambarlarDataTable(ds.Tables("ambarlar")))
            End If
            If (Not (ds.Tables("mehsulaxtar")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtarDataTable(ds.Tables("mehsulaxtar")))
            End If
            If (Not (ds.Tables("mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulDataTable(ds.Tables("mehsul")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("Ayar")) Is Nothing) Then
                MyBase.Tables.Add(New AyarDataTable(ds.Tables("Ayar")))
            End If
            If (Not (ds.Tables("Alissiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New AlissiyahiDataTable(ds.Tables("Alissiyahi")))
            End If
            If (Not (ds.Tables("istifadeciler")) Is Nothing) Then
                MyBase.Tables.Add(New istifadecilerDataTable(ds.Tables("istifadeciler")))
            End If
            If (Not (ds.Tables("hereketler")) Is Nothing) Then
                MyBase.Tables.Add(New hereketlerDataTable(ds.Tables("hereketler")))
            End If
            If (Not (ds.Tables("Yuruyenbakiye")) Is Nothing) Then
                MyBase.Tables.Add(New YuruyenbakiyeDataTable(ds.Tables("Yuruyenbakiye")))
            End If
            If (Not (ds.Tables("Qaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New QaimelerDataTable(ds.Tables("Qaimeler")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("Carisiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New CarisiyahiDataTable(ds.Tables("Carisiyahi")))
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
        Me.tablecariler = CType(MyBase.Tables("cariler"),carilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecariler) Is Nothing) Then
                Me.tablecariler.InitVars
            End If
        End If
        Me.tableambarlar = CType(MyBase.Tables("ambarlar"),ambarlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableambarlar) Is Nothing) Then
                Me.tableambarlar.InitVars
            End If
        End If
        Me.tablemehsulaxtar = CType(MyBase.Tables("mehsulaxtar"),mehsulaxtarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulaxtar) Is Nothing) Then
                Me.tablemehsulaxtar.InitVars
            End If
        End If
        Me.tablemehsul = CType(MyBase.Tables("mehsul"),mehsulDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsul) Is Nothing) Then
                Me.tablemehsul.InitVars
            End If
        End If
        Me.tablemalhereket = CType(MyBase.Tables("malhereket"),malhereketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemalhereket) Is Nothing) Then
                Me.tablemalhereket.InitVars
            End If
        End If
        Me.tableAyar = CType(MyBase.Tables("Ayar"),AyarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyar) Is Nothing) Then
                Me.tableAyar.InitVars
            End If
        End If
        Me.tableAlissiyahi = CType(MyBase.Tables("Alissiyahi"),AlissiyahiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlissiyahi) Is Nothing) Then
                Me.tableAlissiyahi.InitVars
            End If
        End If
        Me.tableistifadeciler = CType(MyBase.Tables("istifadeciler"),istifadecilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableistifadeciler) Is Nothing) Then
                Me.tableistifadeciler.InitVars
            End If
        End If
        Me.tablehereketler = CType(MyBase.Tables("hereketler"),hereketlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehereketler) Is Nothing) Then
                Me.tablehereketler.InitVars
            End If
        End If
        Me.tableYuruyenbakiye = CType(MyBase.Tables("Yuruyenbakiye"),YuruyenbakiyeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYuruyenbakiye) Is Nothing) Then
                Me.tableYuruyenbakiye.InitVars
            End If
        End If
        Me.tableQaimeler = CType(MyBase.Tables("Qaimeler"),QaimelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQaimeler) Is Nothing) Then
                Me.tableQaimeler.InitVars
            End If
        End If
        Me.tablemehsulolcu = CType(MyBase.Tables("mehsulolcu"),mehsulolcuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemehsulolcu) Is Nothing) Then
                Me.tablemehsulolcu.InitVars
            End If
        End If
        Me.tableCarisiyahi = CType(MyBase.Tables("Carisiyahi"),CarisiyahiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarisiyahi) Is Nothing) Then
                Me.tableCarisiyahi.InitVars
            End If
        End If
        Me.relationFK_Qaimeler_cariler = Me.Relations("FK_Qaimeler_cariler")
        Me.relationFK_Qaimeler_cariler1 = Me.Relations("FK_Qaimeler_cariler1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "setalis"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/setalis.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecariler = New carilerDataTable()
        MyBase.Tables.Add(Me.tablecariler)
        Me.tableambarlar = New ambarlarDataTable()
        MyBase.Tables.Add(Me.tableambarlar)
        Me.tablemehsulaxtar = New mehsulaxtarDataTable()
        MyBase.Tables.Add(Me.tablemehsulaxtar)
        Me.tablemehsul = New mehsulDataTable()
        MyBase.Tables.Add(Me.tablemehsul)
        Me.tablemalhereket = New malhereketDataTable()
        MyBase.Tables.Add(Me.tablemalhereket)
        Me.tableAyar = New AyarDataTable()
        MyBase.Tables.Add(Me.tableAyar)
        Me.tableAlissiyahi = New AlissiyahiDataTable()
        MyBase.Tables.Add(Me.tableAlissiyahi)
        Me.tableistifadeciler = New istifadecilerDataTable()
        MyBase.Tables.Add(Me.tableistifadeciler)
        Me.tablehereketler = New hereketlerDataTable()
        MyBase.Tables.Add(Me.tablehereketler)
        Me.tableYuruyenbakiye = New YuruyenbakiyeDataTable()
        MyBase.Tables.Add(Me.tableYuruyenbakiye)
        Me.tableQaimeler = New QaimelerDataTable()
        MyBase.Tables.Add(Me.tableQaimeler)
        Me.tablemehsulolcu = New mehsulolcuDataTable()
        MyBase.Tables.Add(Me.tablemehsulolcu)
        Me.tableCarisiyahi = New CarisiyahiDataTable()
        MyBase.Tables.Add(Me.tableCarisiyahi)
        Me.relationFK_Qaimeler_cariler = New Global.System.Data.DataRelation("FK_Qaimeler_cariler", New Global.System.Data.DataColumn() {Me.tablecariler.idColumn}, New Global.System.Data.DataColumn() {Me.tableQaimeler.idcariColumn}, false)
        Me.Relations.Add(Me.relationFK_Qaimeler_cariler)
        Me.relationFK_Qaimeler_cariler1 = New Global.System.Data.DataRelation("FK_Qaimeler_cariler1", New Global.System.Data.DataColumn() {Me.tableCarisiyahi.idColumn}, New Global.System.Data.DataColumn() {Me.tableQaimeler.idcariColumn}, false)
        Me.Relations.Add(Me.relationFK_Qaimeler_cariler1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializecariler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeambarlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulaxtar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsul() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemalhereket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAyar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlissiyahi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeistifadeciler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializehereketler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeYuruyenbakiye() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQaimeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializemehsulolcu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCarisiyahi() As Boolean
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
        Dim ds As setalis = New setalis()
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
