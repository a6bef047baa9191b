Partial Public Class setsatis_raporlar
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSatilanmehsullar = CType(MyBase.Tables("Satilanmehsullar"),SatilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanmehsullar) Is Nothing) Then
                Me.tableSatilanmehsullar.InitVars
            End If
        End If
        Me.tableQrublar_satis_rapor = CType(MyBase.Tables("Qrublar_satis_rapor"),Qrublar_satis_raporDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQrublar_satis_rapor) Is Nothing) Then
                Me.tableQrublar_satis_rapor.InitVars
            End If
        End If
        Me.tableSatisqebzrapor = CType(MyBase.Tables("Satisqebzrapor"),SatisqebzraporDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatisqebzrapor) Is Nothing) Then
                Me.tableSatisqebzrapor.InitVars
            End If
        End If
        Me.tableQaytarilanmehsullar = CType(MyBase.Tables("Qaytarilanmehsullar"),QaytarilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQaytarilanmehsullar) Is Nothing) Then
                Me.tableQaytarilanmehsullar.InitVars
            End If
        End If
        Me.tableSatilanmehsulsaytoplamli = CType(MyBase.Tables("Satilanmehsulsaytoplamli"),SatilanmehsulsaytoplamliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanmehsulsaytoplamli) Is Nothing) Then
                Me.tableSatilanmehsulsaytoplamli.InitVars
            End If
        End If
        Me.tableSatilanumumitoplam = CType(MyBase.Tables("Satilanumumitoplam"),SatilanumumitoplamDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanumumitoplam) Is Nothing) Then
                Me.tableSatilanumumitoplam.InitVars
            End If
        End If
        Me.tableimtinasatislar = CType(MyBase.Tables("imtinasatislar"),imtinasatislarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimtinasatislar) Is Nothing) Then
                Me.tableimtinasatislar.InitVars
            End If
        End If
        Me.tableqrubtest = CType(MyBase.Tables("qrubtest"),qrubtestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrubtest) Is Nothing) Then
                Me.tableqrubtest.InitVars
            End If
        End If
        Me.tableKateqoriyasatislar = CType(MyBase.Tables("Kateqoriyasatislar"),KateqoriyasatislarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKateqoriyasatislar) Is Nothing) Then
                Me.tableKateqoriyasatislar.InitVars
            End If
        End If
        Me.tableAlisqaimeler = CType(MyBase.Tables("Alisqaimeler"),AlisqaimelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlisqaimeler) Is Nothing) Then
                Me.tableAlisqaimeler.InitVars
            End If
        End If
        Me.tableAlisqaytarmaqaimeler = CType(MyBase.Tables("Alisqaytarmaqaimeler"),AlisqaytarmaqaimelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlisqaytarmaqaimeler) Is Nothing) Then
                Me.tableAlisqaytarmaqaimeler.InitVars
            End If
        End If
        Me.tableAlinanmehsullar = CType(MyBase.Tables("Alinanmehsullar"),AlinanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlinanmehsullar) Is Nothing) Then
                Me.tableAlinanmehsullar.InitVars
            End If
        End If
        Me.tableAlisdanqaytarilanmehsullar = CType(MyBase.Tables("Alisdanqaytarilanmehsullar"),AlisdanqaytarilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlisdanqaytarilanmehsullar) Is Nothing) Then
                Me.tableAlisdanqaytarilanmehsullar.InitVars
            End If
        End If
        Me.tableFirmaalinanmehsullar = CType(MyBase.Tables("Firmaalinanmehsullar"),FirmaalinanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirmaalinanmehsullar) Is Nothing) Then
                Me.tableFirmaalinanmehsullar.InitVars
            End If
        End If
        Me.tableSatismenfeet = CType(MyBase.Tables("Satismenfeet"),SatismenfeetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatismenfeet) Is Nothing) Then
                Me.tableSatismenfeet.InitVars
            End If
        End If
        Me.tablePartnyorsiyahi = CType(MyBase.Tables("Partnyorsiyahi"),PartnyorsiyahiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartnyorsiyahi) Is Nothing) Then
                Me.tablePartnyorsiyahi.InitVars
            End If
        End If
        Me.tableAlacaqliPartnyorlar = CType(MyBase.Tables("AlacaqliPartnyorlar"),AlacaqliPartnyorlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlacaqliPartnyorlar) Is Nothing) Then
                Me.tableAlacaqliPartnyorlar.InitVars
            End If
        End If
        Me.tableBorcluiPartnyorlar = CType(MyBase.Tables("BorcluiPartnyorlar"),BorcluiPartnyorlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBorcluiPartnyorlar) Is Nothing) Then
                Me.tableBorcluiPartnyorlar.InitVars
            End If
        End If
        Me.tableKassasairodemeler = CType(MyBase.Tables("Kassasairodemeler"),KassasairodemelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKassasairodemeler) Is Nothing) Then
                Me.tableKassasairodemeler.InitVars
            End If
        End If
        Me.tableMehsulqaliq = CType(MyBase.Tables("Mehsulqaliq"),MehsulqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMehsulqaliq) Is Nothing) Then
                Me.tableMehsulqaliq.InitVars
            End If
        End If
        Me.tableMehsuleksikler = CType(MyBase.Tables("Mehsuleksikler"),MehsuleksiklerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMehsuleksikler) Is Nothing) Then
                Me.tableMehsuleksikler.InitVars
            End If
        End If
        Me.tablePartnyormalqaliq = CType(MyBase.Tables("Partnyormalqaliq"),PartnyormalqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartnyormalqaliq) Is Nothing) Then
                Me.tablePartnyormalqaliq.InitVars
            End If
        End If
        Me.tableQrublarmalqaliq = CType(MyBase.Tables("Qrublarmalqaliq"),QrublarmalqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQrublarmalqaliq) Is Nothing) Then
                Me.tableQrublarmalqaliq.InitVars
            End If
        End If
        Me.tableKateqoriyamalqaliq = CType(MyBase.Tables("Kateqoriyamalqaliq"),KateqoriyamalqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKateqoriyamalqaliq) Is Nothing) Then
                Me.tableKateqoriyamalqaliq.InitVars
            End If
        End If
        Me.tableTedaruckusatis = CType(MyBase.Tables("Tedaruckusatis"),TedaruckusatisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTedaruckusatis) Is Nothing) Then
                Me.tableTedaruckusatis.InitVars
            End If
        End If
        Me.tablev_qaimeler = CType(MyBase.Tables("v_qaimeler"),v_qaimelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_qaimeler) Is Nothing) Then
                Me.tablev_qaimeler.InitVars
            End If
        End If
        Me.tableFealiyetiolmuyanlar = CType(MyBase.Tables("Fealiyetiolmuyanlar"),FealiyetiolmuyanlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFealiyetiolmuyanlar) Is Nothing) Then
                Me.tableFealiyetiolmuyanlar.InitVars
            End If
        End If
        Me.tableedvolmuyansatis = CType(MyBase.Tables("edvolmuyansatis"),edvolmuyansatisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableedvolmuyansatis) Is Nothing) Then
                Me.tableedvolmuyansatis.InitVars
            End If
        End If
        Me.tablesayimmehsul = CType(MyBase.Tables("sayimmehsul"),sayimmehsulDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesayimmehsul) Is Nothing) Then
                Me.tablesayimmehsul.InitVars
            End If
        End If
        Me.tableQayidanmenfeet = CType(MyBase.Tables("Qayidanmenfeet"),QayidanmenfeetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQayidanmenfeet) Is Nothing) Then
                Me.tableQayidanmenfeet.InitVars
            End If
        End If
        Me.tablecariyesatilanlar = CType(MyBase.Tables("cariyesatilanlar"),cariyesatilanlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecariyesatilanlar) Is Nothing) Then
                Me.tablecariyesatilanlar.InitVars
            End If
        End If
        Me.tablecariyesatisumumi = CType(MyBase.Tables("cariyesatisumumi"),cariyesatisumumiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecariyesatisumumi) Is Nothing) Then
                Me.tablecariyesatisumumi.InitVars
            End If
        End If
        Me.tablecariyesatilanlarcaribazinda = CType(MyBase.Tables("cariyesatilanlarcaribazinda"),cariyesatilanlarcaribazindaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecariyesatilanlarcaribazinda) Is Nothing) Then
                Me.tablecariyesatilanlarcaribazinda.InitVars
            End If
        End If
        Me.tableTedarukcumalqaliq = CType(MyBase.Tables("Tedarukcumalqaliq"),TedarukcumalqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTedarukcumalqaliq) Is Nothing) Then
                Me.tableTedarukcumalqaliq.InitVars
            End If
        End If
        Me.tableodenistipleri = CType(MyBase.Tables("odenistipleri"),odenistipleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableodenistipleri) Is Nothing) Then
                Me.tableodenistipleri.InitVars
            End If
        End If
        Me.tablesaticilaruzresatis = CType(MyBase.Tables("saticilaruzresatis"),saticilaruzresatisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesaticilaruzresatis) Is Nothing) Then
                Me.tablesaticilaruzresatis.InitVars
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
        Me.tableAylarsatis = CType(MyBase.Tables("Aylarsatis"),AylarsatisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAylarsatis) Is Nothing) Then
                Me.tableAylarsatis.InitVars
            End If
        End If
        Me.tablev_qaimetoplamlar = CType(MyBase.Tables("v_qaimetoplamlar"),v_qaimetoplamlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_qaimetoplamlar) Is Nothing) Then
                Me.tablev_qaimetoplamlar.InitVars
            End If
        End If
        Me.tableSatisqebzgun = CType(MyBase.Tables("Satisqebzgun"),SatisqebzgunDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatisqebzgun) Is Nothing) Then
                Me.tableSatisqebzgun.InitVars
            End If
        End If
        Me.tablepSatisRaporu_Aylik_Tablo = CType(MyBase.Tables("pSatisRaporu_Aylik_Tablo"),pSatisRaporu_Aylik_TabloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepSatisRaporu_Aylik_Tablo) Is Nothing) Then
                Me.tablepSatisRaporu_Aylik_Tablo.InitVars
            End If
        End If
        Me.tablecaridenqaytarilanlar = CType(MyBase.Tables("caridenqaytarilanlar"),caridenqaytarilanlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaridenqaytarilanlar) Is Nothing) Then
                Me.tablecaridenqaytarilanlar.InitVars
            End If
        End If
        Me.tablepSatisRaporu_Aylikq_hesabat = CType(MyBase.Tables("pSatisRaporu_Aylikq_hesabat"),pSatisRaporu_Aylikq_hesabatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepSatisRaporu_Aylikq_hesabat) Is Nothing) Then
                Me.tablepSatisRaporu_Aylikq_hesabat.InitVars
            End If
        End If
        Me.tablecarihereketliqaliq = CType(MyBase.Tables("carihereketliqaliq"),carihereketliqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecarihereketliqaliq) Is Nothing) Then
                Me.tablecarihereketliqaliq.InitVars
            End If
        End If
        Me.tablecarihereketqaliq2 = CType(MyBase.Tables("carihereketqaliq2"),carihereketqaliq2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecarihereketqaliq2) Is Nothing) Then
                Me.tablecarihereketqaliq2.InitVars
            End If
        End If
        Me.tableCariumumihereket = CType(MyBase.Tables("Cariumumihereket"),CariumumihereketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCariumumihereket) Is Nothing) Then
                Me.tableCariumumihereket.InitVars
            End If
        End If
        Me.tableCariherekettipitarixqaliq = CType(MyBase.Tables("Cariherekettipitarixqaliq"),CariherekettipitarixqaliqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCariherekettipitarixqaliq) Is Nothing) Then
                Me.tableCariherekettipitarixqaliq.InitVars
            End If
        End If
        Me.tableSatilanmehsulsaytoplamesas = CType(MyBase.Tables("Satilanmehsulsaytoplamesas"),SatilanmehsulsaytoplamesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatilanmehsulsaytoplamesas) Is Nothing) Then
                Me.tableSatilanmehsulsaytoplamesas.InitVars
            End If
        End If
        Me.tablesayilanmehsullar = CType(MyBase.Tables("sayilanmehsullar"),sayilanmehsullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesayilanmehsullar) Is Nothing) Then
                Me.tablesayilanmehsullar.InitVars
            End If
        End If
        Me.tablemalhereket = CType(MyBase.Tables("malhereket"),malhereketDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemalhereket) Is Nothing) Then
                Me.tablemalhereket.InitVars
            End If
        End If
        Me.tableAnbarqaliq2 = CType(MyBase.Tables("Anbarqaliq2"),Anbarqaliq2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnbarqaliq2) Is Nothing) Then
                Me.tableAnbarqaliq2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "setsatis_raporlar"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/setsatis_raporlar.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSatilanmehsullar = New SatilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsullar)
        Me.tableQrublar_satis_rapor = New Qrublar_satis_raporDataTable()
        MyBase.Tables.Add(Me.tableQrublar_satis_rapor)
        Me.tableSatisqebzrapor = New SatisqebzraporDataTable()
        MyBase.Tables.Add(Me.tableSatisqebzrapor)
        Me.tableQaytarilanmehsullar = New QaytarilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableQaytarilanmehsullar)
        Me.tableSatilanmehsulsaytoplamli = New SatilanmehsulsaytoplamliDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsulsaytoplamli)
        Me.tableSatilanumumitoplam = New SatilanumumitoplamDataTable()
        MyBase.Tables.Add(Me.tableSatilanumumitoplam)
        Me.tableimtinasatislar = New imtinasatislarDataTable()
        MyBase.Tables.Add(Me.tableimtinasatislar)
        Me.tableqrubtest = New qrubtestDataTable()
        MyBase.Tables.Add(Me.tableqrubtest)
        Me.tableKateqoriyasatislar = New KateqoriyasatislarDataTable()
        MyBase.Tables.Add(Me.tableKateqoriyasatislar)
        Me.tableAlisqaimeler = New AlisqaimelerDataTable()
        MyBase.Tables.Add(Me.tableAlisqaimeler)
        Me.tableAlisqaytarmaqaimeler = New AlisqaytarmaqaimelerDataTable()
        MyBase.Tables.Add(Me.tableAlisqaytarmaqaimeler)
        Me.tableAlinanmehsullar = New AlinanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableAlinanmehsullar)
        Me.tableAlisdanqaytarilanmehsullar = New AlisdanqaytarilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableAlisdanqaytarilanmehsullar)
        Me.tableFirmaalinanmehsullar = New FirmaalinanmehsullarDataTable()
        MyBase.Tables.Add(Me.tableFirmaalinanmehsullar)
        Me.tableSatismenfeet = New SatismenfeetDataTable()
        MyBase.Tables.Add(Me.tableSatismenfeet)
        Me.tablePartnyorsiyahi = New PartnyorsiyahiDataTable()
        MyBase.Tables.Add(Me.tablePartnyorsiyahi)
        Me.tableAlacaqliPartnyorlar = New AlacaqliPartnyorlarDataTable()
        MyBase.Tables.Add(Me.tableAlacaqliPartnyorlar)
        Me.tableBorcluiPartnyorlar = New BorcluiPartnyorlarDataTable()
        MyBase.Tables.Add(Me.tableBorcluiPartnyorlar)
        Me.tableKassasairodemeler = New KassasairodemelerDataTable()
        MyBase.Tables.Add(Me.tableKassasairodemeler)
        Me.tableMehsulqaliq = New MehsulqaliqDataTable()
        MyBase.Tables.Add(Me.tableMehsulqaliq)
        Me.tableMehsuleksikler = New MehsuleksiklerDataTable()
        MyBase.Tables.Add(Me.tableMehsuleksikler)
        Me.tablePartnyormalqaliq = New PartnyormalqaliqDataTable()
        MyBase.Tables.Add(Me.tablePartnyormalqaliq)
        Me.tableQrublarmalqaliq = New QrublarmalqaliqDataTable()
        MyBase.Tables.Add(Me.tableQrublarmalqaliq)
        Me.tableKateqoriyamalqaliq = New KateqoriyamalqaliqDataTable()
        MyBase.Tables.Add(Me.tableKateqoriyamalqaliq)
        Me.tableTedaruckusatis = New TedaruckusatisDataTable()
        MyBase.Tables.Add(Me.tableTedaruckusatis)
        Me.tablev_qaimeler = New v_qaimelerDataTable()
        MyBase.Tables.Add(Me.tablev_qaimeler)
        Me.tableFealiyetiolmuyanlar = New FealiyetiolmuyanlarDataTable()
        MyBase.Tables.Add(Me.tableFealiyetiolmuyanlar)
        Me.tableedvolmuyansatis = New edvolmuyansatisDataTable()
        MyBase.Tables.Add(Me.tableedvolmuyansatis)
        Me.tablesayimmehsul = New sayimmehsulDataTable()
        MyBase.Tables.Add(Me.tablesayimmehsul)
        Me.tableQayidanmenfeet = New QayidanmenfeetDataTable()
        MyBase.Tables.Add(Me.tableQayidanmenfeet)
        Me.tablecariyesatilanlar = New cariyesatilanlarDataTable()
        MyBase.Tables.Add(Me.tablecariyesatilanlar)
        Me.tablecariyesatisumumi = New cariyesatisumumiDataTable()
        MyBase.Tables.Add(Me.tablecariyesatisumumi)
        Me.tablecariyesatilanlarcaribazinda = New cariyesatilanlarcaribazindaDataTable()
        MyBase.Tables.Add(Me.tablecariyesatilanlarcaribazinda)
        Me.tableTedarukcumalqaliq = New TedarukcumalqaliqDataTable()
        MyBase.Tables.Add(Me.tableTedarukcumalqaliq)
        Me.tableodenistipleri = New odenistipleriDataTable()
        MyBase.Tables.Add(Me.tableodenistipleri)
        Me.tablesaticilaruzresatis = New saticilaruzresatisDataTable()
        MyBase.Tables.Add(Me.tablesaticilaruzresatis)
        Me.tableSatilanmehsullarsatici = New SatilanmehsullarsaticiDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsullarsatici)
        Me.tableQaytarilanmehsulsatici = New QaytarilanmehsulsaticiDataTable()
        MyBase.Tables.Add(Me.tableQaytarilanmehsulsatici)
        Me.tableAylarsatis = New AylarsatisDataTable()
        MyBase.Tables.Add(Me.tableAylarsatis)
        Me.tablev_qaimetoplamlar = New v_qaimetoplamlarDataTable()
        MyBase.Tables.Add(Me.tablev_qaimetoplamlar)
        Me.tableSatisqebzgun = New SatisqebzgunDataTable()
        MyBase.Tables.Add(Me.tableSatisqebzgun)
        Me.tablepSatisRaporu_Aylik_Tablo = New pSatisRaporu_Aylik_TabloDataTable()
        MyBase.Tables.Add(Me.tablepSatisRaporu_Aylik_Tablo)
        Me.tablecaridenqaytarilanlar = New caridenqaytarilanlarDataTable()
        MyBase.Tables.Add(Me.tablecaridenqaytarilanlar)
        Me.tablepSatisRaporu_Aylikq_hesabat = New pSatisRaporu_Aylikq_hesabatDataTable()
        MyBase.Tables.Add(Me.tablepSatisRaporu_Aylikq_hesabat)
        Me.tablecarihereketliqaliq = New carihereketliqaliqDataTable()
        MyBase.Tables.Add(Me.tablecarihereketliqaliq)
        Me.tablecarihereketqaliq2 = New carihereketqaliq2DataTable()
        MyBase.Tables.Add(Me.tablecarihereketqaliq2)
        Me.tableCariumumihereket = New CariumumihereketDataTable()
        MyBase.Tables.Add(Me.tableCariumumihereket)
        Me.tableCariherekettipitarixqaliq = New CariherekettipitarixqaliqDataTable()
        MyBase.Tables.Add(Me.tableCariherekettipitarixqaliq)
        Me.tableSatilanmehsulsaytoplamesas = New SatilanmehsulsaytoplamesasDataTable()
        MyBase.Tables.Add(Me.tableSatilanmehsulsaytoplamesas)
        Me.tablesayilanmehsullar = New sayilanmehsullarDataTable()
        MyBase.Tables.Add(Me.tablesayilanmehsullar)
        Me.tablemalhereket = New malhereketDataTable()
        MyBase.Tables.Add(Me.tablemalhereket)
        Me.tableAnbarqaliq2 = New Anbarqaliq2DataTable()
        MyBase.Tables.Add(Me.tableAnbarqaliq2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQrublar_satis_rapor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatisqebzrapor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQaytarilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatilanmehsulsaytoplamli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatilanumumitoplam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeimtinasatislar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeqrubtest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKateqoriyasatislar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlisqaimeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlisqaytarmaqaimeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlinanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlisdanqaytarilanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFirmaalinanmehsullar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatismenfeet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePartnyorsiyahi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAlacaqliPartnyorlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBorcluiPartnyorlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKassasairodemeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMehsulqaliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMehsuleksikler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePartnyormalqaliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeQrublarmalqaliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKateqoriyamalqaliq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTedaruckusatis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializev_qaimeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFealiyetiolmuyanlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeedvolmuyansatis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesayimmehsul() As Boolean
        Return false
    End Function
    
End Class
