Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DbsetReports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DbsetReports
    Inherits Global.System.Data.DataSet
    
    Private tablepQaime_satis_hesabat As pQaime_satis_hesabatDataTable
    
    Private tablepQaime_Satici_Toplam As pQaime_Satici_ToplamDataTable
    
    Private tablepSatisRapor_en_cok_satan As pSatisRapor_en_cok_satanDataTable
    
    Private tablepQaime_satis_hesabat_istifadeci As pQaime_satis_hesabat_istifadeciDataTable
    
    Private tablesatis_qaytarilan_mehsullar_Raporu As satis_qaytarilan_mehsullar_RaporuDataTable
    
    Private tablepSatilanmehsullar As pSatilanmehsullarDataTable
    
    Private tablepqaimesaticisatillanmehsullar As pqaimesaticisatillanmehsullarDataTable
    
    Private tablepsaticisatilanmehsullar As psaticisatilanmehsullarDataTable
    
    Private tablesatici_satilan_toplamli As satici_satilan_toplamliDataTable
    
    Private tableTbsatis As TbsatisDataTable
    
    Private tableTbpartnyor As TbpartnyorDataTable
    
    Private tableTbxercler As TbxerclerDataTable
    
    Private tableTbkassa As TbkassaDataTable
    
    Private tableTbalis As TbalisDataTable
    
    Private tableTbmalqaliq As TbmalqaliqDataTable
    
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
            If (Not (ds.Tables("pQaime_satis_hesabat")) Is Nothing) Then
                MyBase.Tables.Add(New pQaime_satis_hesabatDataTable(ds.Tables("pQaime_satis_hesabat")))
            End If
            If (Not (ds.Tables("pQaime_Satici_Toplam")) Is Nothing) Then
                MyBase.Tables.Add(New pQaime_Satici_ToplamDataTable(ds.Tables("pQaime_Satici_Toplam")))
            End If
            If (Not (ds.Tables("pSatisRapor_en_cok_satan")) Is Nothing) Then
                MyBase.Tables.Add(New pSatisRapor_en_cok_satanDataTable(ds.Tables("pSatisRapor_en_cok_satan")))
            End If
            If (Not (ds.Tables("pQaime_satis_hesabat_istifadeci")) Is Nothing) Then
                MyBase.Tables.Add(New pQaime_satis_hesabat_istifadeciDataTable(ds.Tables("pQaime_satis_hesabat_istifadeci")))
            End If
            If (Not (ds.Tables("satis_qaytarilan_mehsullar_Raporu")) Is Nothing) Then
                MyBase.Tables.Add(New satis_qaytarilan_mehsullar_RaporuDataTable(ds.Tables("satis_qaytarilan_mehsullar_Raporu")))
            End If
            If (Not (ds.Tables("pSatilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New pSatilanmehsullarDataTable(ds.Tables("pSatilanmehsullar")))
            End If
            If (Not (ds.Tables("pqaimesaticisatillanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New pqaimesaticisatillanmehsullarDataTable(ds.Tables("pqaimesaticisatillanmehsullar")))
            End If
            If (Not (ds.Tables("psaticisatilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New psaticisatilanmehsullarDataTable(ds.Tables("psaticisatilanmehsullar")))
            End If
            If (Not (ds.Tables("satici_satilan_toplamli")) Is Nothing) Then
                MyBase.Tables.Add(New satici_satilan_toplamliDataTable(ds.Tables("satici_satilan_toplamli")))
            End If
            If (Not (ds.Tables("Tbsatis")) Is Nothing) Then
                MyBase.Tables.Add(New TbsatisDataTable(ds.Tables("Tbsatis")))
            End If
            If (Not (ds.Tables("Tbpartnyor")) Is Nothing) Then
                MyBase.Tables.Add(New TbpartnyorDataTable(ds.Tables("Tbpartnyor")))
            End If
            If (Not (ds.Tables("Tbxercler")) Is Nothing) Then
                MyBase.Tables.Add(New TbxerclerDataTable(ds.Tables("Tbxercler")))
            End If
            If (Not (ds.Tables("Tbkassa")) Is Nothing) Then
                MyBase.Tables.Add(New TbkassaDataTable(ds.Tables("Tbkassa")))
            End If
            If (Not (ds.Tables("Tbalis")) Is Nothing) Then
                MyBase.Tables.Add(New TbalisDataTable(ds.Tables("Tbalis")))
            End If
            If (Not (ds.Tables("Tbmalqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New TbmalqaliqDataTable(ds.Tables("Tbmalqaliq")))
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
    Public ReadOnly Property pQaime_satis_hesabat() As pQaime_satis_hesabatDataTable
        Get
            Return Me.tablepQaime_satis_hesabat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pQaime_Satici_Toplam() As pQaime_Satici_ToplamDataTable
        Get
            Return Me.tablepQaime_Satici_Toplam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pSatisRapor_en_cok_satan() As pSatisRapor_en_cok_satanDataTable
        Get
            Return Me.tablepSatisRapor_en_cok_satan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pQaime_satis_hesabat_istifadeci() As pQaime_satis_hesabat_istifadeciDataTable
        Get
            Return Me.tablepQaime_satis_hesabat_istifadeci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property satis_qaytarilan_mehsullar_Raporu() As satis_qaytarilan_mehsullar_RaporuDataTable
        Get
            Return Me.tablesatis_qaytarilan_mehsullar_Raporu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pSatilanmehsullar() As pSatilanmehsullarDataTable
        Get
            Return Me.tablepSatilanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pqaimesaticisatillanmehsullar() As pqaimesaticisatillanmehsullarDataTable
        Get
            Return Me.tablepqaimesaticisatillanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property psaticisatilanmehsullar() As psaticisatilanmehsullarDataTable
        Get
            Return Me.tablepsaticisatilanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property satici_satilan_toplamli() As satici_satilan_toplamliDataTable
        Get
            Return Me.tablesatici_satilan_toplamli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbsatis() As TbsatisDataTable
        Get
            Return Me.tableTbsatis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbpartnyor() As TbpartnyorDataTable
        Get
            Return Me.tableTbpartnyor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbxercler() As TbxerclerDataTable
        Get
            Return Me.tableTbxercler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbkassa() As TbkassaDataTable
        Get
            Return Me.tableTbkassa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbalis() As TbalisDataTable
        Get
            Return Me.tableTbalis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tbmalqaliq() As TbmalqaliqDataTable
        Get
            Return Me.tableTbmalqaliq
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
        Dim cln As DbsetReports = CType(MyBase.Clone,DbsetReports)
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
            If (Not (ds.Tables("pQaime_satis_hesabat")) Is Nothing) Then
                MyBase.Tables.Add(New pQaime_satis_hesabatDataTable(ds.Tables("pQaime_satis_hesabat")))
            End If
            If (Not (ds.Tables("pQaime_Satici_Toplam")) Is Nothing) Then
                MyBase.Tables.Add(New pQaime_Satici_ToplamDataTable(ds.Tables("pQaime_Satici_Toplam")))
            End If
            If (Not (ds.Tables("pSatisRapor_en_cok_satan")) Is Nothing) Then
                MyBase.Tables.Add(New pSatisRapor_en_cok_satanDataTable(ds.Tables("pSatisRapor_en_cok_satan")))
            End If
            If (Not (ds.Tables("pQaime_satis_hesabat_istifadeci")) Is Nothing) Then
                MyBase.Tables.Add(New pQaime_satis_hesabat_istifadeciDataTable(ds.Tables("pQaime_satis_hesabat_istifadeci")))
            End If
            If (Not (ds.Tables("satis_qaytarilan_mehsullar_Raporu")) Is Nothing) Then
                MyBase.Tables.Add(New satis_qaytarilan_mehsullar_RaporuDataTable(ds.Tables("satis_qaytarilan_mehsullar_Raporu")))
            End If
            If (Not (ds.Tables("pSatilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New pSatilanmehsullarDataTable(ds.Tables("pSatilanmehsullar")))
            End If
            If (Not (ds.Tables("pqaimesaticisatillanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New pqaimesaticisatillanmehsullarDataTable(ds.Tables("pqaimesaticisatillanmehsullar")))
            End If
            If (Not (ds.Tables("psaticisatilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New psaticisatilanmehsullarDataTable(ds.Tables("psaticisatilanmehsullar")))
            End If
            If (Not (ds.Tables("satici_satilan_toplamli")) Is Nothing) Then
                MyBase.Tables.Add(New satici_satilan_toplamliDataTable(ds.Tables("satici_satilan_toplamli")))
            End If
            If (Not (ds.Tables("Tbsatis")) Is Nothing) Then
                MyBase.Tables.Add(New TbsatisDataTable(ds.Tables("Tbsatis")))
            End If
            If (Not (ds.Tables("Tbpartnyor")) Is Nothing) Then
                MyBase.Tables.Add(New TbpartnyorDataTable(ds.Tables("Tbpartnyor")))
            End If
            If (Not (ds.Tables("Tbxercler")) Is Nothing) Then
                MyBase.Tables.Add(New TbxerclerDataTable(ds.Tables("Tbxercler")))
            End If
            If (Not (ds.Tables("Tbkassa")) Is Nothing) Then
                MyBase.Tables.Add(New TbkassaDataTable(ds.Tables("Tbkassa")))
            End If
            If (Not (ds.Tables("Tbalis")) Is Nothing) Then
                MyBase.Tables.Add(New TbalisDataTable(ds.Tables("Tbalis")))
            End If
            If (Not (ds.Tables("Tbmalqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New TbmalqaliqDataTable(ds.Tables("Tbmalqaliq")))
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
        Me.tablepQaime_satis_hesabat = CType(MyBase.Tables("pQaime_satis_hesabat"),pQaime_satis_hesabatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepQaime_satis_hesabat) Is Nothing) Then
                Me.tablepQaime_satis_hesabat.InitVars
            End If
        End If
        Me.tablepQaime_Satici_Toplam = CType(MyBase.Tables("pQaime_Satici_Toplam"),pQaime_Satici_ToplamDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepQaime_Satici_Toplam) Is Nothing) Then
                Me.tablepQaime_Satici_Toplam.InitVars
            End If
        End If
        Me.tablepSatisRapor_en_cok_satan = CType(MyBase.Tables("pSatisRapor_en_cok_satan"),pSatisRapor_en_cok_satanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepSatisRapor_en_cok_satan) Is Nothing) Then
                Me.tablepSatisRapor_en_cok_satan.InitVars
            End If
        End If
        Me.tablepQaime_satis_hesabat_istifadeci = CType(MyBase.Tables("pQaime_satis_hesabat_istifadeci"),pQaime_satis_hesabat_istifadeciDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepQaime_satis_hesabat_istifadeci) Is Nothing) Then
                Me.tablepQaime_satis_hesabat_istifadeci.InitVars
            End If
        End If
        Me.tablesatis_qaytarilan_mehsullar_Raporu = CType(MyBase.Tables("satis_qaytarilan_mehsullar_Raporu"),satis_qaytarilan_mehsullar_RaporuDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesatis_qaytarilan_mehsullar_Raporu) Is Nothing) Then
                Me.tablesatis_qaytarilan_mehsullar_Raporu.InitVars
            End If
        End If
        Me.tablepSatilanmehsullar = CType(MyBase.Tables("pSatilanmehsullar"),pSatilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepSatilanmehsullar) Is Nothing) Then
                Me.tablepSatilanmehsullar.InitVars
            End If
        End If
        Me.tablepqaimesaticisatillanmehsullar = CType(MyBase.Tables("pqaimesaticisatillanmehsullar"),pqaimesaticisatillanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepqaimesaticisatillanmehsullar) Is Nothing) Then
                Me.tablepqaimesaticisatillanmehsullar.InitVars
            End If
        End If
        Me.tablepsaticisatilanmehsullar = CType(MyBase.Tables("psaticisatilanmehsullar"),psaticisatilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepsaticisatilanmehsullar) Is Nothing) Then
                Me.tablepsaticisatilanmehsullar.InitVars
            End If
        End If
        Me.tablesatici_satilan_toplamli = CType(MyBase.Tables("satici_satilan_toplamli"),satici_satilan_toplamliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesatici_satilan_toplamli) Is Nothing) Then
                Me.tablesatici_satilan_toplamli.InitVars
            End If
        End If
        Me.tableTbsatis = CType(MyBase.Tables("Tbsatis"),TbsatisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbsatis) Is Nothing) Then
                Me.tableTbsatis.InitVars
            End If
        End If
        Me.tableTbpartnyor = CType(MyBase.Tables("Tbpartnyor"),TbpartnyorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbpartnyor) Is Nothing) Then
                Me.tableTbpartnyor.InitVars
            End If
        End If
        Me.tableTbxercler = CType(MyBase.Tables("Tbxercler"),TbxerclerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbxercler) Is Nothing) Then
                Me.tableTbxercler.InitVars
            End If
        End If
        Me.tableTbkassa = CType(MyBase.Tables("Tbkassa"),TbkassaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbkassa) Is Nothing) Then
                Me.tableTbkassa.InitVars
            End If
        End If
        Me.tableTbalis = CType(MyBase.Tables("Tbalis"),TbalisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbalis) Is Nothing) Then
                Me.tableTbalis.InitVars
            End If
        End If
        Me.tableTbmalqaliq = CType(MyBase.Tables("Tbmalqaliq"),TbmalqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTbmalqaliq) Is Nothing) Then
                Me.tableTbmalqaliq.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DbsetReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DbsetReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepQaime_satis_hesabat = New pQaime_satis_hesabatDataTable()
        MyBase.Tables.Add(Me.tablepQaime_satis_hesabat)
        Me.tablepQaime_Satici_Toplam = New pQaime_Satici_ToplamDataTable()
        MyBase.Tables.Add(Me.tablepQaime_Satici_Toplam)
        Me.tablepSatisRapor_en_cok_satan = New pSatisRapor_en_cok_satanDataTable()
        MyBase.Tables.Add(Me.tablepSatisRapor_en_cok_satan)
        Me.tablepQaime_satis_hesabat_istifadeci = New pQaime_satis_hesabat_istifadeciDataTable()
        MyBase.Tables.Add(Me.tablepQaime_satis_hesabat_istifadeci)
        Me.tablesatis_qaytarilan_mehsullar_Raporu = New satis_qaytarilan_mehsullar_RaporuDataTable()
        MyBase.Tables.Add(Me.tablesatis_qaytarilan_mehsullar_Raporu)
        Me.tablepSatilanmehsullar = New pSatilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tablepSatilanmehsullar)
        Me.tablepqaimesaticisatillanmehsullar = New pqaimesaticisatillanmehsullarDataTable()
        MyBase.Tables.Add(Me.tablepqaimesaticisatillanmehsullar)
        Me.tablepsaticisatilanmehsullar = New psaticisatilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tablepsaticisatilanmehsullar)
        Me.tablesatici_satilan_toplamli = New satici_satilan_toplamliDataTable()
        MyBase.Tables.Add(Me.tablesatici_satilan_toplamli)
        Me.tableTbsatis = New TbsatisDataTable()
        MyBase.Tables.Add(Me.tableTbsatis)
        Me.tableTbpartnyor = New TbpartnyorDataTable()
        MyBase.Tables.Add(Me.tableTbpartnyor)
        Me.tableTbxercler = New TbxerclerDataTable()
        MyBase.Tables.Add(Me.tableTbxercler)
        Me.tableTbkassa = New TbkassaDataTable()
        MyBase.Tables.Add(Me.tableTbkassa)
        Me.tableTbalis = New TbalisDataTable()
        MyBase.Tables.Add(Me.tableTbalis)
        Me.tableTbmalqaliq = New TbmalqaliqDataTable()
        MyBase.Tables.Add(Me.tableTbmalqaliq)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepQaime_satis_hesabat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepQaime_Satici_Toplam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepSatisRapor_en_cok_satan() As Boolean
        Return false
    End Function
    
End Class
