Partial Public Class setsatis_raporlar
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kateqoriyamalqaliq() As KateqoriyamalqaliqDataTable
        Get
            Return Me.tableKateqoriyamalqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tedaruckusatis() As TedaruckusatisDataTable
        Get
            Return Me.tableTedaruckusatis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property v_qaimeler() As v_qaimelerDataTable
        Get
            Return Me.tablev_qaimeler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fealiyetiolmuyanlar() As FealiyetiolmuyanlarDataTable
        Get
            Return Me.tableFealiyetiolmuyanlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property edvolmuyansatis() As edvolmuyansatisDataTable
        Get
            Return Me.tableedvolmuyansatis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sayimmehsul() As sayimmehsulDataTable
        Get
            Return Me.tablesayimmehsul
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qayidanmenfeet() As QayidanmenfeetDataTable
        Get
            Return Me.tableQayidanmenfeet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cariyesatilanlar() As cariyesatilanlarDataTable
        Get
            Return Me.tablecariyesatilanlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cariyesatisumumi() As cariyesatisumumiDataTable
        Get
            Return Me.tablecariyesatisumumi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cariyesatilanlarcaribazinda() As cariyesatilanlarcaribazindaDataTable
        Get
            Return Me.tablecariyesatilanlarcaribazinda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tedarukcumalqaliq() As TedarukcumalqaliqDataTable
        Get
            Return Me.tableTedarukcumalqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property odenistipleri() As odenistipleriDataTable
        Get
            Return Me.tableodenistipleri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property saticilaruzresatis() As saticilaruzresatisDataTable
        Get
            Return Me.tablesaticilaruzresatis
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Aylarsatis() As AylarsatisDataTable
        Get
            Return Me.tableAylarsatis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property v_qaimetoplamlar() As v_qaimetoplamlarDataTable
        Get
            Return Me.tablev_qaimetoplamlar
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
    Public ReadOnly Property pSatisRaporu_Aylik_Tablo() As pSatisRaporu_Aylik_TabloDataTable
        Get
            Return Me.tablepSatisRaporu_Aylik_Tablo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caridenqaytarilanlar() As caridenqaytarilanlarDataTable
        Get
            Return Me.tablecaridenqaytarilanlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pSatisRaporu_Aylikq_hesabat() As pSatisRaporu_Aylikq_hesabatDataTable
        Get
            Return Me.tablepSatisRaporu_Aylikq_hesabat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property carihereketliqaliq() As carihereketliqaliqDataTable
        Get
            Return Me.tablecarihereketliqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property carihereketqaliq2() As carihereketqaliq2DataTable
        Get
            Return Me.tablecarihereketqaliq2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cariumumihereket() As CariumumihereketDataTable
        Get
            Return Me.tableCariumumihereket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cariherekettipitarixqaliq() As CariherekettipitarixqaliqDataTable
        Get
            Return Me.tableCariherekettipitarixqaliq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Satilanmehsulsaytoplamesas() As SatilanmehsulsaytoplamesasDataTable
        Get
            Return Me.tableSatilanmehsulsaytoplamesas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sayilanmehsullar() As sayilanmehsullarDataTable
        Get
            Return Me.tablesayilanmehsullar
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
    Public ReadOnly Property Anbarqaliq2() As Anbarqaliq2DataTable
        Get
            Return Me.tableAnbarqaliq2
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
        Dim cln As setsatis_raporlar = CType(MyBase.Clone,setsatis_raporlar)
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
