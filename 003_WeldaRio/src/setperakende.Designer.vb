'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("setperakende"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class setperakende
    Inherits Global.System.Data.DataSet
    
    Private tableMehsul As MehsulDataTable
    
    Private tablePerakendecailer As PerakendecailerDataTable
    
    Private tablePerakendemalhereket As PerakendemalhereketDataTable
    
    Private tablemehsulaxtar As mehsulaxtarDataTable
    
    Private tablePegozlemebasliq As PegozlemebasliqDataTable
    
    Private tablePerakendegozleyenmallar As PerakendegozleyenmallarDataTable
    
    Private tableAyar As AyarDataTable
    
    Private tableSilinmeparol As SilinmeparolDataTable
    
    Private tableselahiyetler As selahiyetlerDataTable
    
    Private tableistifadeciler As istifadecilerDataTable
    
    Private tableambarlar As ambarlarDataTable
    
    Private tablekassalar As kassalarDataTable
    
    Private tableEmekdasliq As EmekdasliqDataTable
    
    Private tableQebznomre As QebznomreDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tablemehsulolcu As mehsulolcuDataTable
    
    Private tablehereketler As hereketlerDataTable
    
    Private tablecariler As carilerDataTable
    
    Private tablemehsulqaliq As mehsulqaliqDataTable
    
    Private tableSaticilar As SaticilarDataTable
    
    Private tableMehsul1 As Mehsul1DataTable
    
    Private tablemehsulaxtar1 As mehsulaxtar1DataTable
    
    Private relationPegozlemebasliq_Perakendegozleyenmallar As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New MehsulDataTable(ds.Tables("Mehsul")))
            End If
            If (Not (ds.Tables("Perakendecailer")) Is Nothing) Then
                MyBase.Tables.Add(New PerakendecailerDataTable(ds.Tables("Perakendecailer")))
            End If
            If (Not (ds.Tables("Perakendemalhereket")) Is Nothing) Then
                MyBase.Tables.Add(New PerakendemalhereketDataTable(ds.Tables("Perakendemalhereket")))
            End If
            If (Not (ds.Tables("mehsulaxtar")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtarDataTable(ds.Tables("mehsulaxtar")))
            End If
            If (Not (ds.Tables("Pegozlemebasliq")) Is Nothing) Then
                MyBase.Tables.Add(New PegozlemebasliqDataTable(ds.Tables("Pegozlemebasliq")))
            End If
            If (Not (ds.Tables("Perakendegozleyenmallar")) Is Nothing) Then
                MyBase.Tables.Add(New PerakendegozleyenmallarDataTable(ds.Tables("Perakendegozleyenmallar")))
            End If
            If (Not (ds.Tables("Ayar")) Is Nothing) Then
                MyBase.Tables.Add(New AyarDataTable(ds.Tables("Ayar")))
            End If
            If (Not (ds.Tables("Silinmeparol")) Is Nothing) Then
                MyBase.Tables.Add(New SilinmeparolDataTable(ds.Tables("Silinmeparol")))
            End If
            If (Not (ds.Tables("selahiyetler")) Is Nothing) Then
                MyBase.Tables.Add(New selahiyetlerDataTable(ds.Tables("selahiyetler")))
            End If
            If (Not (ds.Tables("istifadeciler")) Is Nothing) Then
                MyBase.Tables.Add(New istifadecilerDataTable(ds.Tables("istifadeciler")))
            End If
            If (Not (ds.Tables("ambarlar")) Is Nothing) Then
                MyBase.Tables.Add(New ambarlarDataTable(ds.Tables("ambarlar")))
            End If
            If (Not (ds.Tables("kassalar")) Is Nothing) Then
                MyBase.Tables.Add(New kassalarDataTable(ds.Tables("kassalar")))
            End If
            If (Not (ds.Tables("Emekdasliq")) Is Nothing) Then
                MyBase.Tables.Add(New EmekdasliqDataTable(ds.Tables("Emekdasliq")))
            End If
            If (Not (ds.Tables("Qebznomre")) Is Nothing) Then
                MyBase.Tables.Add(New QebznomreDataTable(ds.Tables("Qebznomre")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("hereketler")) Is Nothing) Then
                MyBase.Tables.Add(New hereketlerDataTable(ds.Tables("hereketler")))
            End If
            If (Not (ds.Tables("cariler")) Is Nothing) Then
                MyBase.Tables.Add(New carilerDataTable(ds.Tables("cariler")))
            End If
            If (Not (ds.Tables("mehsulqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulqaliqDataTable(ds.Tables("mehsulqaliq")))
            End If
            If (Not (ds.Tables("Saticilar")) Is Nothing) Then
                MyBase.Tables.Add(New SaticilarDataTable(ds.Tables("Saticilar")))
            End If
            If (Not (ds.Tables("Mehsul1")) Is Nothing) Then
                MyBase.Tables.Add(New Mehsul1DataTable(ds.Tables("Mehsul1")))
            End If
            If (Not (ds.Tables("mehsulaxtar1")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtar1DataTable(ds.Tables("mehsulaxtar1")))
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
    Public ReadOnly Property Mehsul() As MehsulDataTable
        Get
            Return Me.tableMehsul
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perakendecailer() As PerakendecailerDataTable
        Get
            Return Me.tablePerakendecailer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perakendemalhereket() As PerakendemalhereketDataTable
        Get
            Return Me.tablePerakendemalhereket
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
    Public ReadOnly Property Pegozlemebasliq() As PegozlemebasliqDataTable
        Get
            Return Me.tablePegozlemebasliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perakendegozleyenmallar() As PerakendegozleyenmallarDataTable
        Get
            Return Me.tablePerakendegozleyenmallar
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
    Public ReadOnly Property Silinmeparol() As SilinmeparolDataTable
        Get
            Return Me.tableSilinmeparol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property selahiyetler() As selahiyetlerDataTable
        Get
            Return Me.tableselahiyetler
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
    Public ReadOnly Property ambarlar() As ambarlarDataTable
        Get
            Return Me.tableambarlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kassalar() As kassalarDataTable
        Get
            Return Me.tablekassalar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Emekdasliq() As EmekdasliqDataTable
        Get
            Return Me.tableEmekdasliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qebznomre() As QebznomreDataTable
        Get
            Return Me.tableQebznomre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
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
    Public ReadOnly Property hereketler() As hereketlerDataTable
        Get
            Return Me.tablehereketler
        End Get
    End Property
    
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
    Public ReadOnly Property mehsulqaliq() As mehsulqaliqDataTable
        Get
            Return Me.tablemehsulqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Saticilar() As SaticilarDataTable
        Get
            Return Me.tableSaticilar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mehsul1() As Mehsul1DataTable
        Get
            Return Me.tableMehsul1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mehsulaxtar1() As mehsulaxtar1DataTable
        Get
            Return Me.tablemehsulaxtar1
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
        Dim cln As setperakende = CType(MyBase.Clone,setperakende)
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
            If (Not (ds.Tables("Mehsul")) Is Nothing) Then
                MyBase.Tables.Add(New MehsulDataTable(ds.Tables("Mehsul")))
            End If
            If (Not (ds.Tables("Perakendecailer")) Is Nothing) Then
                MyBase.Tables.Add(New PerakendecailerDataTable(ds.Tables("Perakendecailer")))
            End If
            If (Not (ds.Tables("Perakendemalhereket")) Is Nothing) Then
                MyBase.Tables.Add(New PerakendemalhereketDataTable(ds.Tables("Perakendemalhereket")))
            End If
            If (Not (ds.Tables("mehsulaxtar")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtarDataTable(ds.Tables("mehsulaxtar")))
            End If
            If (Not (ds.Tables("Pegozlemebasliq")) Is Nothing) Then
                MyBase.Tables.Add(New PegozlemebasliqDataTable(ds.Tables("Pegozlemebasliq")))
            End If
            If (Not (ds.Tables("Perakendegozleyenmallar")) Is Nothing) Then
                MyBase.Tables.Add(New PerakendegozleyenmallarDataTable(ds.Tables("Perakendegozleyenmallar")))
            End If
            If (Not (ds.Tables("Ayar")) Is Nothing) Then
                MyBase.Tables.Add(New AyarDataTable(ds.Tables("Ayar")))
            End If
            If (Not (ds.Tables("Silinmeparol")) Is Nothing) Then
                MyBase.Tables.Add(New SilinmeparolDataTable(ds.Tables("Silinmeparol")))
            End If
            If (Not (ds.Tables("selahiyetler")) Is Nothing) Then
                MyBase.Tables.Add(New selahiyetlerDataTable(ds.Tables("selahiyetler")))
            End If
            If (Not (ds.Tables("istifadeciler")) Is Nothing) Then
                MyBase.Tables.Add(New istifadecilerDataTable(ds.Tables("istifadeciler")))
            End If
            If (Not (ds.Tables("ambarlar")) Is Nothing) Then
                MyBase.Tables.Add(New ambarlarDataTable(ds.Tables("ambarlar")))
            End If
            If (Not (ds.Tables("kassalar")) Is Nothing) Then
                MyBase.Tables.Add(New kassalarDataTable(ds.Tables("kassalar")))
            End If
            If (Not (ds.Tables("Emekdasliq")) Is Nothing) Then
                MyBase.Tables.Add(New EmekdasliqDataTable(ds.Tables("Emekdasliq")))
            End If
            If (Not (ds.Tables("Qebznomre")) Is Nothing) Then
                MyBase.Tables.Add(New QebznomreDataTable(ds.Tables("Qebznomre")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("mehsulolcu")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulolcuDataTable(ds.Tables("mehsulolcu")))
            End If
            If (Not (ds.Tables("hereketler")) Is Nothing) Then
                MyBase.Tables.Add(New hereketlerDataTable(ds.Tables("hereketler")))
            End If
            If (Not (ds.Tables("cariler")) Is Nothing) Then
                MyBase.Tables.Add(New carilerDataTable(ds.Tables("cariler")))
            End If
            If (Not (ds.Tables("mehsulqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulqaliqDataTable(ds.Tables("mehsulqaliq")))
            End If
            If (Not (ds.Tables("Saticilar")) Is Nothing) Then
                MyBase.Tables.Add(New SaticilarDataTable(ds.Tables("Saticilar")))
            End If
            If (Not (ds.Tables("Mehsul1")) Is Nothing) Then
                MyBase.Tables.Add(New Mehsul1DataTable(ds.Tables("Mehsul1")))
            End If
            If (Not (ds.Tables("mehsulaxtar1")) Is Nothing) Then
                MyBase.Tables.Add(New mehsulaxtar1DataTable(ds.Tables("mehsulaxtar1")))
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
    
End Class
