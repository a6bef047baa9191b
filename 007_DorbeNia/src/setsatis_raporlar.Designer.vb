'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("setsatis_raporlar"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class setsatis_raporlar
    Inherits Global.System.Data.DataSet
    
    Private tableSatilanmehsullar As SatilanmehsullarDataTable
    
    Private tableQrublar_satis_rapor As Qrublar_satis_raporDataTable
    
    Private tableSatisqebzrapor As SatisqebzraporDataTable
    
    Private tableQaytarilanmehsullar As QaytarilanmehsullarDataTable
    
    Private tableSatilanmehsulsaytoplamli As SatilanmehsulsaytoplamliDataTable
    
    Private tableSatilanumumitoplam As SatilanumumitoplamDataTable
    
    Private tableimtinasatislar As imtinasatislarDataTable
    
    Private tableqrubtest As qrubtestDataTable
    
    Private tableKateqoriyasatislar As KateqoriyasatislarDataTable
    
    Private tableAlisqaimeler As AlisqaimelerDataTable
    
    Private tableAlisqaytarmaqaimeler As AlisqaytarmaqaimelerDataTable
    
    Private tableAlinanmehsullar As AlinanmehsullarDataTable
    
    Private tableAlisdanqaytarilanmehsullar As AlisdanqaytarilanmehsullarDataTable
    
    Private tableFirmaalinanmehsullar As FirmaalinanmehsullarDataTable
    
    Private tableSatismenfeet As SatismenfeetDataTable
    
    Private tablePartnyorsiyahi As PartnyorsiyahiDataTable
    
    Private tableAlacaqliPartnyorlar As AlacaqliPartnyorlarDataTable
    
    Private tableBorcluiPartnyorlar As BorcluiPartnyorlarDataTable
    
    Private tableKassasairodemeler As KassasairodemelerDataTable
    
    Private tableMehsulqaliq As MehsulqaliqDataTable
    
    Private tableMehsuleksikler As MehsuleksiklerDataTable
    
    Private tablePartnyormalqaliq As PartnyormalqaliqDataTable
    
    Private tableQrublarmalqaliq As QrublarmalqaliqDataTable
    
    Private tableKateqoriyamalqaliq As KateqoriyamalqaliqDataTable
    
    Private tableTedaruckusatis As TedaruckusatisDataTable
    
    Private tablev_qaimeler As v_qaimelerDataTable
    
    Private tableFealiyetiolmuyanlar As FealiyetiolmuyanlarDataTable
    
    Private tableedvolmuyansatis As edvolmuyansatisDataTable
    
    Private tablesayimmehsul As sayimmehsulDataTable
    
    Private tableQayidanmenfeet As QayidanmenfeetDataTable
    
    Private tablecariyesatilanlar As cariyesatilanlarDataTable
    
    Private tablecariyesatisumumi As cariyesatisumumiDataTable
    
    Private tablecariyesatilanlarcaribazinda As cariyesatilanlarcaribazindaDataTable
    
    Private tableTedarukcumalqaliq As TedarukcumalqaliqDataTable
    
    Private tableodenistipleri As odenistipleriDataTable
    
    Private tablesaticilaruzresatis As saticilaruzresatisDataTable
    
    Private tableSatilanmehsullarsatici As SatilanmehsullarsaticiDataTable
    
    Private tableQaytarilanmehsulsatici As QaytarilanmehsulsaticiDataTable
    
    Private tableAylarsatis As AylarsatisDataTable
    
    Private tablev_qaimetoplamlar As v_qaimetoplamlarDataTable
    
    Private tableSatisqebzgun As SatisqebzgunDataTable
    
    Private tablepSatisRaporu_Aylik_Tablo As pSatisRaporu_Aylik_TabloDataTable
    
    Private tablecaridenqaytarilanlar As caridenqaytarilanlarDataTable
    
    Private tablepSatisRaporu_Aylikq_hesabat As pSatisRaporu_Aylikq_hesabatDataTable
    
    Private tablecarihereketliqaliq As carihereketliqaliqDataTable
    
    Private tablecarihereketqaliq2 As carihereketqaliq2DataTable
    
    Private tableCariumumihereket As CariumumihereketDataTable
    
    Private tableCariherekettipitarixqaliq As CariherekettipitarixqaliqDataTable
    
    Private tableSatilanmehsulsaytoplamesas As SatilanmehsulsaytoplamesasDataTable
    
    Private tablesayilanmehsullar As sayilanmehsullarDataTable
    
    Private tablemalhereket As malhereketDataTable
    
    Private tableAnbarqaliq2 As Anbarqaliq2DataTable
    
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
            If (Not (ds.Tables("Qrublar_satis_rapor")) Is Nothing) Then
                MyBase.Tables.Add(New Qrublar_satis_raporDataTable(ds.Tables("Qrublar_satis_rapor")))
            End If
            If (Not (ds.Tables("Satisqebzrapor")) Is Nothing) Then
                MyBase.Tables.Add(New SatisqebzraporDataTable(ds.Tables("Satisqebzrapor")))
            End If
            If (Not (ds.Tables("Qaytarilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New QaytarilanmehsullarDataTable(ds.Tables("Qaytarilanmehsullar")))
            End If
            If (Not (ds.Tables("Satilanmehsulsaytoplamli")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsulsaytoplamliDataTable(ds.Tables("Satilanmehsulsaytoplamli")))
            End If
            If (Not (ds.Tables("Satilanumumitoplam")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanumumitoplamDataTable(ds.Tables("Satilanumumitoplam")))
            End If
            If (Not (ds.Tables("imtinasatislar")) Is Nothing) Then
                MyBase.Tables.Add(New imtinasatislarDataTable(ds.Tables("imtinasatislar")))
            End If
            If (Not (ds.Tables("qrubtest")) Is Nothing) Then
                MyBase.Tables.Add(New qrubtestDataTable(ds.Tables("qrubtest")))
            End If
            If (Not (ds.Tables("Kateqoriyasatislar")) Is Nothing) Then
                MyBase.Tables.Add(New KateqoriyasatislarDataTable(ds.Tables("Kateqoriyasatislar")))
            End If
            If (Not (ds.Tables("Alisqaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New AlisqaimelerDataTable(ds.Tables("Alisqaimeler")))
            End If
            If (Not (ds.Tables("Alisqaytarmaqaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New AlisqaytarmaqaimelerDataTable(ds.Tables("Alisqaytarmaqaimeler")))
            End If
            If (Not (ds.Tables("Alinanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New AlinanmehsullarDataTable(ds.Tables("Alinanmehsullar")))
            End If
            If (Not (ds.Tables("Alisdanqaytarilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New AlisdanqaytarilanmehsullarDataTable(ds.Tables("Alisdanqaytarilanmehsullar")))
            End If
            If (Not (ds.Tables("Firmaalinanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New FirmaalinanmehsullarDataTable(ds.Tables("Firmaalinanmehsullar")))
            End If
            If (Not (ds.Tables("Satismenfeet")) Is Nothing) Then
                MyBase.Tables.Add(New SatismenfeetDataTable(ds.Tables("Satismenfeet")))
            End If
            If (Not (ds.Tables("Partnyorsiyahi")) Is Nothing) Then
                MyBase.Tables.Add(New PartnyorsiyahiDataTable(ds.Tables("Partnyorsiyahi")))
            End If
            If (Not (ds.Tables("AlacaqliPartnyorlar")) Is Nothing) Then
                MyBase.Tables.Add(New AlacaqliPartnyorlarDataTable(ds.Tables("AlacaqliPartnyorlar")))
            End If
            If (Not (ds.Tables("BorcluiPartnyorlar")) Is Nothing) Then
                MyBase.Tables.Add(New BorcluiPartnyorlarDataTable(ds.Tables("BorcluiPartnyorlar")))
            End If
            If (Not (ds.Tables("Kassasairodemeler")) Is Nothing) Then
                MyBase.Tables.Add(New KassasairodemelerDataTable(ds.Tables("Kassasairodemeler")))
            End If
            If (Not (ds.Tables("Mehsulqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New MehsulqaliqDataTable(ds.Tables("Mehsulqaliq")))
            End If
            If (Not (ds.Tables("Mehsuleksikler")) Is Nothing) Then
                MyBase.Tables.Add(New MehsuleksiklerDataTable(ds.Tables("Mehsuleksikler")))
            End If
            If (Not (ds.Tables("Partnyormalqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New PartnyormalqaliqDataTable(ds.Tables("Partnyormalqaliq")))
            End If
            If (Not (ds.Tables("Qrublarmalqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New QrublarmalqaliqDataTable(ds.Tables("Qrublarmalqaliq")))
            End If
            If (Not (ds.Tables("Kateqoriyamalqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New KateqoriyamalqaliqDataTable(ds.Tables("Kateqoriyamalqaliq")))
            End If
            If (Not (ds.Tables("Tedaruckusatis")) Is Nothing) Then
                MyBase.Tables.Add(New TedaruckusatisDataTable(ds.Tables("Tedaruckusatis")))
            End If
            If (Not (ds.Tables("v_qaimeler")) Is Nothing) Then
                MyBase.Tables.Add(New v_qaimelerDataTable(ds.Tables("v_qaimeler")))
            End If
            If (Not (ds.Tables("Fealiyetiolmuyanlar")) Is Nothing) Then
                MyBase.Tables.Add(New FealiyetiolmuyanlarDataTable(ds.Tables("Fealiyetiolmuyanlar")))
            End If
            If (Not (ds.Tables("edvolmuyansatis")) Is Nothing) Then
                MyBase.Tables.Add(New edvolmuyansatisDataTable(ds.Tables("edvolmuyansatis")))
            End If
            If (Not (ds.Tables("sayimmehsul")) Is Nothing) Then
                MyBase.Tables.Add(New sayimmehsulDataTable(ds.Tables("sayimmehsul")))
            End If
            If (Not (ds.Tables("Qayidanmenfeet")) Is Nothing) Then
                MyBase.Tables.Add(New QayidanmenfeetDataTable(ds.Tables("Qayidanmenfeet")))
            End If
            If (Not (ds.Tables("cariyesatilanlar")) Is Nothing) Then
                MyBase.Tables.Add(New cariyesatilanlarDataTable(ds.Tables("cariyesatilanlar")))
            End If
            If (Not (ds.Tables("cariyesatisumumi")) Is Nothing) Then
                MyBase.Tables.Add(New cariyesatisumumiDataTable(ds.Tables("cariyesatisumumi")))
            End If
            If (Not (ds.Tables("cariyesatilanlarcaribazinda")) Is Nothing) Then
                MyBase.Tables.Add(New cariyesatilanlarcaribazindaDataTable(ds.Tables("cariyesatilanlarcaribazinda")))
            End If
            If (Not (ds.Tables("Tedarukcumalqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New TedarukcumalqaliqDataTable(ds.Tables("Tedarukcumalqaliq")))
            End If
            If (Not (ds.Tables("odenistipleri")) Is Nothing) Then
                MyBase.Tables.Add(New odenistipleriDataTable(ds.Tables("odenistipleri")))
            End If
            If (Not (ds.Tables("saticilaruzresatis")) Is Nothing) Then
                MyBase.Tables.Add(New saticilaruzresatisDataTable(ds.Tables("saticilaruzresatis")))
            End If
            If (Not (ds.Tables("Satilanmehsullarsatici")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsullarsaticiDataTable(ds.Tables("Satilanmehsullarsatici")))
            End If
            If (Not (ds.Tables("Qaytarilanmehsulsatici")) Is Nothing) Then
                MyBase.Tables.Add(New QaytarilanmehsulsaticiDataTable(ds.Tables("Qaytarilanmehsulsatici")))
            End If
            If (Not (ds.Tables("Aylarsatis")) Is Nothing) Then
                MyBase.Tables.Add(New AylarsatisDataTable(ds.Tables("Aylarsatis")))
            End If
            If (Not (ds.Tables("v_qaimetoplamlar")) Is Nothing) Then
                MyBase.Tables.Add(New v_qaimetoplamlarDataTable(ds.Tables("v_qaimetoplamlar")))
            End If
            If (Not (ds.Tables("Satisqebzgun")) Is Nothing) Then
                MyBase.Tables.Add(New SatisqebzgunDataTable(ds.Tables("Satisqebzgun")))
            End If
            If (Not (ds.Tables("pSatisRaporu_Aylik_Tablo")) Is Nothing) Then
                MyBase.Tables.Add(New pSatisRaporu_Aylik_TabloDataTable(ds.Tables("pSatisRaporu_Aylik_Tablo")))
            End If
            If (Not (ds.Tables("caridenqaytarilanlar")) Is Nothing) Then
                MyBase.Tables.Add(New caridenqaytarilanlarDataTable(ds.Tables("caridenqaytarilanlar")))
            End If
            If (Not (ds.Tables("pSatisRaporu_Aylikq_hesabat")) Is Nothing) Then
                MyBase.Tables.Add(New pSatisRaporu_Aylikq_hesabatDataTable(ds.Tables("pSatisRaporu_Aylikq_hesabat")))
            End If
            If (Not (ds.Tables("carihereketliqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New carihereketliqaliqDataTable(ds.Tables("carihereketliqaliq")))
            End If
            If (Not (ds.Tables("carihereketqaliq2")) Is Nothing) Then
                MyBase.Tables.Add(New carihereketqaliq2DataTable(ds.Tables("carihereketqaliq2")))
            End If
            If (Not (ds.Tables("Cariumumihereket")) Is Nothing) Then
                MyBase.Tables.Add(New CariumumihereketDataTable(ds.Tables("Cariumumihereket")))
            End If
            If (Not (ds.Tables("Cariherekettipitarixqaliq")) Is Nothing) Then
                MyBase.Tables.Add(New CariherekettipitarixqaliqDataTable(ds.Tables("Cariherekettipitarixqaliq")))
            End If
            If (Not (ds.Tables("Satilanmehsulsaytoplamesas")) Is Nothing) Then
                MyBase.Tables.Add(New SatilanmehsulsaytoplamesasDataTable(ds.Tables("Satilanmehsulsaytoplamesas")))
            End If
            If (Not (ds.Tables("sayilanmehsullar")) Is Nothing) Then
                MyBase.Tables.Add(New sayilanmehsullarDataTable(ds.Tables("sayilanmehsullar")))
            End If
            If (Not (ds.Tables("malhereket")) Is Nothing) Then
                MyBase.Tables.Add(New malhereketDataTable(ds.Tables("malhereket")))
            End If
            If (Not (ds.Tables("Anbarqaliq2")) Is Nothing) Then
                MyBase.Tables.Add(New Anbarqaliq2DataTable(ds.Tables("Anbarqaliq2")))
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
    Public ReadOnly Property Qrublar_satis_rapor() As Qrublar_satis_raporDataTable
        Get
            Return Me.tableQrublar_satis_rapor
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
    Public ReadOnly Property Qaytarilanmehsullar() As QaytarilanmehsullarDataTable
        Get
            Return Me.tableQaytarilanmehsullar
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
    Public ReadOnly Property Satilanumumitoplam() As SatilanumumitoplamDataTable
        Get
            Return Me.tableSatilanumumitoplam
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
    Public ReadOnly Property qrubtest() As qrubtestDataTable
        Get
            Return Me.tableqrubtest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kateqoriyasatislar() As KateqoriyasatislarDataTable
        Get
            Return Me.tableKateqoriyasatislar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alisqaimeler() As AlisqaimelerDataTable
        Get
            Return Me.tableAlisqaimeler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alisqaytarmaqaimeler() As AlisqaytarmaqaimelerDataTable
        Get
            Return Me.tableAlisqaytarmaqaimeler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alinanmehsullar() As AlinanmehsullarDataTable
        Get
            Return Me.tableAlinanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alisdanqaytarilanmehsullar() As AlisdanqaytarilanmehsullarDataTable
        Get
            Return Me.tableAlisdanqaytarilanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Firmaalinanmehsullar() As FirmaalinanmehsullarDataTable
        Get
            Return Me.tableFirmaalinanmehsullar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satismenfeet() As SatismenfeetDataTable
        Get
            Return Me.tableSatismenfeet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partnyorsiyahi() As PartnyorsiyahiDataTable
        Get
            Return Me.tablePartnyorsiyahi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlacaqliPartnyorlar() As AlacaqliPartnyorlarDataTable
        Get
            Return Me.tableAlacaqliPartnyorlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BorcluiPartnyorlar() As BorcluiPartnyorlarDataTable
        Get
            Return Me.tableBorcluiPartnyorlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kassasairodemeler() As KassasairodemelerDataTable
        Get
            Return Me.tableKassasairodemeler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mehsulqaliq() As MehsulqaliqDataTable
        Get
            Return Me.tableMehsulqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mehsuleksikler() As MehsuleksiklerDataTable
        Get
            Return Me.tableMehsuleksikler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partnyormalqaliq() As PartnyormalqaliqDataTable
        Get
            Return Me.tablePartnyormalqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qrublarmalqaliq() As QrublarmalqaliqDataTable
        Get
            Return Me.tableQrublarmalqaliq
        End Get
    End Property
    
End Class
