Imports System.ComponentModel
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.DotNetBar.Controls
Imports DevExpress.XtraBars.Alerter

Partial Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SplashScreenManager2 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Esasform))
        Dim SuperTabColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarStaticItem10 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinBarSubItem1 = New DevExpress.XtraBars.SkinBarSubItem()
        Me.SkinDropDownButtonItem1 = New DevExpress.XtraBars.SkinDropDownButtonItem()
        Me.SkinPaletteDropDownButtonItem1 = New DevExpress.XtraBars.SkinPaletteDropDownButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem7 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem8 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.RepositoryItemHypertextLabel1 = New DevExpress.XtraEditors.Repository.RepositoryItemHypertextLabel()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Homeusercontrol1 = New DorbeNia.homeusercontrol()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Stoklarcontrol1 = New DorbeNia.stoklarcontrol()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.BonsuXtraUserControl1 = New DorbeNia.bonsuXtraUserControl()
        Me.SuperTabItem7 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Alislarcontrol1 = New DorbeNia.alislarcontrol()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Satiscontrol1 = New DorbeNia.satiscontrol()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Caricontrol1 = New DorbeNia.caricontrol()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Qebzlercontrol1 = New DorbeNia.qebzlercontrol()
        Me.SuperTabItem6 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel10 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SayimUserControl11 = New DorbeNia.sayimUserControl1()
        Me.SuperTabItem8 = New DevComponents.DotNetBar.SuperTabItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuperTabControlPanel8 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.SelahiyetyukleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelahiyetyukleTableAdapter = New DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setistifadecilerTableAdapters.TableAdapterManager()
        Me.SirketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SirketTableAdapter = New DorbeNia.setistifadecilerTableAdapters.sirketTableAdapter()
        Me.LsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LsTableAdapter = New DorbeNia.setistifadecilerTableAdapters.lsTableAdapter()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.backuplabel = New DevExpress.XtraEditors.LabelControl()
        Me.lisencelabel = New DevExpress.XtraEditors.LabelControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.SuperTabControlPanel10.SuspendLayout()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplashScreenManager2
        '
        SplashScreenManager2.ClosingDelay = 500
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AutoUpdateMergedRibbons = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ButtonGroupsVertAlign = DevExpress.Utils.VertAlignment.Center
        Me.RibbonControl1.ColorScheme = CType(7, DevExpress.XtraBars.Ribbon.RibbonControlColorScheme)
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarStaticItem10, Me.BarSubItem2, Me.BarSubItem3, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.SkinBarSubItem1, Me.SkinDropDownButtonItem1, Me.SkinPaletteDropDownButtonItem1, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarSubItem1, Me.BarButtonItem10, Me.BarSubItem5, Me.BarSubItem6, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarStaticItem3, Me.BarButtonItem13, Me.BarStaticItem7, Me.BarButtonItem14, Me.BarStaticItem8, Me.BarButtonItem15, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem25, Me.BarSubItem7, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem26, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarSubItem4, Me.BarButtonItem16, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem52, Me.BarButtonItem57, Me.BarButtonItem53, Me.BarButtonItem56, Me.BarButtonItem43, Me.BarStaticItem1, Me.BarButtonItem44, Me.BarSubItem8, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarSubItem9, Me.BarStaticItem2, Me.BarStaticItem4, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarSubItem10, Me.BarButtonItem49, Me.BarButtonItem51})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 114
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarSubItem3, True)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarSubItem2, True)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarSubItem4)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarStaticItem10)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarStaticItem3)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemHypertextLabel1})
        Me.RibbonControl1.RibbonStyle = CType(8, DevExpress.XtraBars.Ribbon.RibbonControlStyle)
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowItemCaptionsInQAT = True
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1310, 44)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'BarStaticItem10
        '
        Me.BarStaticItem10.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarStaticItem10.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarStaticItem10.Caption = "V1.57  1"
        Me.BarStaticItem10.Id = 45
        Me.BarStaticItem10.ImageOptions.Image = CType(resources.GetObject("BarStaticItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarStaticItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarStaticItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarStaticItem10.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BarStaticItem10.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem10.LeftIndent = 5
        Me.BarStaticItem10.MergeOrder = 5
        Me.BarStaticItem10.Name = "BarStaticItem10"
        Me.BarStaticItem10.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.BarStaticItem10.RightIndent = 5
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Cəld Menü"
        Me.BarSubItem2.Hint = "Cəld Menü"
        Me.BarSubItem2.Id = 2
        Me.BarSubItem2.ImageOptions.Image = CType(resources.GetObject("BarSubItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarSubItem2.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem2.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarSubItem2.ItemInMenuAppearance.Normal.Options.UseTextOptions = True
        Me.BarSubItem2.ItemInMenuAppearance.Normal.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Show
        Me.BarSubItem2.ItemInMenuAppearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.BarSubItem2.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.BarSubItem2.LargeWidth = 20
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem12, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem42, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem52), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem57, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem41), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem53, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem56), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem54), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem8, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem25, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem26, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem31, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem39, True)})
        Me.BarSubItem2.MenuAppearance.HeaderItemAppearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem2.MenuAppearance.HeaderItemAppearance.Options.UseFont = True
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.ShowItemShortcut = DevExpress.Utils.DefaultBoolean.[False]
        Me.BarSubItem2.SmallWithoutTextWidth = 20
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Raportlar"
        Me.BarButtonItem12.Id = 25
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Caption = "Gün Hesabatı"
        Me.BarButtonItem42.Id = 90
        Me.BarButtonItem42.Name = "BarButtonItem42"
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Caption = "Cari Hesabat"
        Me.BarButtonItem52.Id = 108
        Me.BarButtonItem52.Name = "BarButtonItem52"
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Caption = "Anbarda qalan məhsullar"
        Me.BarButtonItem57.Id = 113
        Me.BarButtonItem57.Name = "BarButtonItem57"
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "Tədarükçü satış ödənişi"
        Me.BarButtonItem53.Id = 109
        Me.BarButtonItem53.Name = "BarButtonItem53"
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Caption = "Mühasibat Hesabatı"
        Me.BarButtonItem56.Id = 112
        Me.BarButtonItem56.Name = "BarButtonItem56"
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "Mənfəət Paneli"
        Me.BarButtonItem54.Id = 110
        Me.BarButtonItem54.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem55), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem40)})
        Me.BarButtonItem54.Name = "BarButtonItem54"
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Caption = "Mənfəət Analizi"
        Me.BarButtonItem55.Id = 111
        Me.BarButtonItem55.Name = "BarButtonItem55"
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "Cari Mənfəət"
        Me.BarButtonItem40.Id = 88
        Me.BarButtonItem40.Name = "BarButtonItem40"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Sayım"
        Me.BarSubItem8.Id = 95
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem44, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem45, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem46, True)})
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Caption = "Sayım Fakturalar"
        Me.BarButtonItem44.Id = 94
        Me.BarButtonItem44.Name = "BarButtonItem44"
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "Sayım Hesabatlar"
        Me.BarButtonItem45.Id = 96
        Me.BarButtonItem45.Name = "BarButtonItem45"
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Caption = "Sayılmıyan məhsullar"
        Me.BarButtonItem46.Id = 97
        Me.BarButtonItem46.Name = "BarButtonItem46"
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "Tədarükçü qalan məhsullar"
        Me.BarButtonItem41.Id = 89
        Me.BarButtonItem41.Name = "BarButtonItem41"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Məhsul qalıq"
        Me.BarSubItem1.Id = 20
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Ambarda qalıq məhsullar"
        Me.BarButtonItem10.Id = 21
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Yeni Məhsul"
        Me.BarButtonItem20.Id = 59
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Yeni Cari"
        Me.BarButtonItem21.Id = 60
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Yeni Alış"
        Me.BarButtonItem22.Id = 61
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Yeni Alış Qaytarma"
        Me.BarButtonItem23.Id = 62
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "Toplu Etiket"
        Me.BarButtonItem25.Id = 64
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Tərəziyə Göndər"
        Me.BarSubItem7.Id = 66
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem28), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem27), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem29), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem30)})
        Me.BarSubItem7.Name = "BarSubItem7"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "Rongta"
        Me.BarButtonItem28.Id = 68
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "Aclass"
        Me.BarButtonItem27.Id = 67
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "Bizebra"
        Me.BarButtonItem29.Id = 69
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "Cas"
        Me.BarButtonItem30.Id = 70
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Qiymət Gör"
        Me.BarButtonItem26.Id = 71
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "Cari Hesabdan Ödəniş Almaq"
        Me.BarButtonItem32.Id = 73
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "Cari Hesaba Ödəniş Etmək"
        Me.BarButtonItem33.Id = 74
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "Sair Xərclərə Ödəniş"
        Me.BarButtonItem34.Id = 75
        Me.BarButtonItem34.Name = "BarButtonItem34"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "İmtina Satışlar"
        Me.BarButtonItem31.Id = 72
        Me.BarButtonItem31.Name = "BarButtonItem31"
        Me.BarButtonItem31.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "Nəzarət və arxiv"
        Me.BarButtonItem39.Id = 86
        Me.BarButtonItem39.Name = "BarButtonItem39"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Parametr"
        Me.BarSubItem3.Id = 3
        Me.BarSubItem3.ImageOptions.Image = CType(resources.GetObject("BarSubItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem18, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem17, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem13, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem10, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem48, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem14, True)})
        Me.BarSubItem3.MergeOrder = 20
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "İstifadəçilər"
        Me.BarButtonItem5.Id = 12
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Kassalar"
        Me.BarButtonItem8.Id = 18
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Ambarlar"
        Me.BarButtonItem18.Id = 54
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Satıcılar"
        Me.BarButtonItem17.Id = 51
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Parametirlər"
        Me.BarButtonItem6.Id = 16
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Tapşırıqlar"
        Me.BarButtonItem13.Id = 37
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "Excel-dən import"
        Me.BarSubItem10.Id = 104
        Me.BarSubItem10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem49)})
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Caption = "Excel-dən məlumat idxalı"
        Me.BarButtonItem49.Id = 105
        Me.BarButtonItem49.Name = "BarButtonItem49"
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Caption = "E-poçt ayarları"
        Me.BarButtonItem48.Id = 103
        Me.BarButtonItem48.Name = "BarButtonItem48"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Verilənlər Bazası Nüxsələmə"
        Me.BarButtonItem14.Id = 39
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 4
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 6
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 7
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'SkinBarSubItem1
        '
        Me.SkinBarSubItem1.AllowSerializeChildren = DevExpress.Utils.DefaultBoolean.[False]
        Me.SkinBarSubItem1.Caption = "SkinBarSubItem1"
        Me.SkinBarSubItem1.Id = 9
        Me.SkinBarSubItem1.Name = "SkinBarSubItem1"
        '
        'SkinDropDownButtonItem1
        '
        Me.SkinDropDownButtonItem1.Id = 10
        Me.SkinDropDownButtonItem1.Name = "SkinDropDownButtonItem1"
        '
        'SkinPaletteDropDownButtonItem1
        '
        Me.SkinPaletteDropDownButtonItem1.Id = 11
        Me.SkinPaletteDropDownButtonItem1.Name = "SkinPaletteDropDownButtonItem1"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Terminal Parametrlər"
        Me.BarButtonItem7.Id = 17
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Parametrələr"
        Me.BarButtonItem9.Id = 19
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Partnyor raporlar"
        Me.BarSubItem5.Id = 22
        Me.BarSubItem5.Name = "BarSubItem5"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Satış raporlar"
        Me.BarSubItem6.Id = 23
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem11)})
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Satılan məhsullar"
        Me.BarButtonItem11.Id = 24
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.BarStaticItem3.Hint = "İstifadəçi"
        Me.BarStaticItem3.Id = 31
        Me.BarStaticItem3.ImageOptions.Image = CType(resources.GetObject("BarStaticItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarStaticItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarStaticItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarStaticItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem3.LeftIndent = 15
        Me.BarStaticItem3.MergeOrder = 10
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarStaticItem7
        '
        Me.BarStaticItem7.Caption = "Baza Parametrələri"
        Me.BarStaticItem7.Id = 38
        Me.BarStaticItem7.Name = "BarStaticItem7"
        '
        'BarStaticItem8
        '
        Me.BarStaticItem8.Caption = "BarStaticItem8"
        Me.BarStaticItem8.Id = 42
        Me.BarStaticItem8.Name = "BarStaticItem8"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Id = 50
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Exceldən İmport"
        Me.BarButtonItem19.Id = 55
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "Məhsulları Excelə Göndər"
        Me.BarButtonItem35.Id = 76
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "Cariləri Excelə Göndər"
        Me.BarButtonItem36.Id = 77
        Me.BarButtonItem36.Name = "BarButtonItem36"
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Kömək"
        Me.BarSubItem4.Id = 82
        Me.BarSubItem4.ImageOptions.Image = CType(resources.GetObject("BarSubItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarSubItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem16, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem37, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem38, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem43, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem51, True)})
        Me.BarSubItem4.Name = "BarSubItem4"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Haqqında"
        Me.BarButtonItem16.Id = 83
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Caption = "Veb Səhifə"
        Me.BarButtonItem37.Id = 84
        Me.BarButtonItem37.Name = "BarButtonItem37"
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Caption = "Yeniləmə"
        Me.BarButtonItem38.Id = 85
        Me.BarButtonItem38.Name = "BarButtonItem38"
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "Lisenziya Qeyd"
        Me.BarButtonItem43.Id = 91
        Me.BarButtonItem43.Name = "BarButtonItem43"
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Caption = "Ödəniş"
        Me.BarButtonItem51.Id = 107
        Me.BarButtonItem51.Name = "BarButtonItem51"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Sayım Fakturalar"
        Me.BarStaticItem1.Id = 93
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "Mənfəət"
        Me.BarSubItem9.Id = 98
        Me.BarSubItem9.Name = "BarSubItem9"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "Şöbə :"
        Me.BarStaticItem2.Id = 100
        Me.BarStaticItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem2.ItemAppearance.Normal.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Warning
        Me.BarStaticItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem2.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem2.LeftIndent = 20
        Me.BarStaticItem2.Name = "BarStaticItem2"
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "E-poçt ayarları"
        Me.BarStaticItem4.Id = 101
        Me.BarStaticItem4.Name = "BarStaticItem4"
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Caption = "Private Sub BarStaticItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemC"
        Me.BarButtonItem47.Id = 102
        Me.BarButtonItem47.Name = "BarButtonItem47"
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'RepositoryItemHypertextLabel1
        '
        Me.RepositoryItemHypertextLabel1.Name = "RepositoryItemHypertextLabel1"
        '
        'SuperTabControl1
        '
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
        Me.SuperTabControl1.Controls.Add(Me.Button1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.FixedTabSize = New System.Drawing.Size(100, 0)
        Me.SuperTabControl1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SuperTabControl1.ImageAlignment = CType(1, DevComponents.DotNetBar.ImageAlignment)
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 44)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = False
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(1310, 434)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SuperTabControl1.TabHorizontalSpacing = 3
        Me.SuperTabControl1.TabIndex = 5
        Me.SuperTabControl1.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.MultiLine
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem4, Me.SuperTabItem5, Me.SuperTabItem3, Me.SuperTabItem6, Me.SuperTabItem7, Me.SuperTabItem8})
        SuperTabLinearGradientColorTable1.GradientAngle = 70
        SuperTabColorTable1.Background = SuperTabLinearGradientColorTable1
        Me.SuperTabControl1.TabStripColor = SuperTabColorTable1
        Me.SuperTabControl1.TabStyle = CType(6, DevComponents.DotNetBar.eSuperTabStyle)
        Me.SuperTabControl1.TabVerticalSpacing = 5
        Me.SuperTabControl1.Text = "SuperTabControl1"
        Me.SuperTabControl1.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Homeusercontrol1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(1310, 374)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'Homeusercontrol1
        '
        Me.Homeusercontrol1.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Homeusercontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Homeusercontrol1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Homeusercontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Homeusercontrol1.Name = "Homeusercontrol1"
        Me.Homeusercontrol1.Size = New System.Drawing.Size(1310, 374)
        Me.Homeusercontrol1.TabIndex = 0
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Image = My.Resources.Resources.icons8_repository_12px
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Symbol = ChrW(&HF200)
        Me.SuperTabItem1.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem1.Text = "Əsas"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.Stoklarcontrol1)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(1310, 374)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        Me.SuperTabControlPanel2.Visible = False
        '
        'Stoklarcontrol1
        '
        Me.Stoklarcontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Stoklarcontrol1.IsDataLoaded = False
        Me.Stoklarcontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Stoklarcontrol1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Stoklarcontrol1.Name = "Stoklarcontrol1"
        Me.Stoklarcontrol1.Size = New System.Drawing.Size(1310, 374)
        Me.Stoklarcontrol1.SplashScreenManager1 = Nothing
        Me.Stoklarcontrol1.TabIndex = 0
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Symbol = "59547"
        Me.SuperTabItem2.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem2.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem2.Text = "Məhsullar"
        '
        'SuperTabControlPanel7
        '
        Me.SuperTabControlPanel7.Controls.Add(Me.BonsuXtraUserControl1)
        Me.SuperTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel7.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel7.Name = "SuperTabControlPanel7"
        Me.SuperTabControlPanel7.Size = New System.Drawing.Size(1310, 376)
        Me.SuperTabControlPanel7.TabIndex = 0
        Me.SuperTabControlPanel7.TabItem = Me.SuperTabItem7
        Me.SuperTabControlPanel7.Visible = False
        '
        'BonsuXtraUserControl1
        '
        Me.BonsuXtraUserControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.BonsuXtraUserControl1.Appearance.Options.UseBackColor = True
        Me.BonsuXtraUserControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BonsuXtraUserControl1.Location = New System.Drawing.Point(0, 0)
        Me.BonsuXtraUserControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BonsuXtraUserControl1.Name = "BonsuXtraUserControl1"
        Me.BonsuXtraUserControl1.Size = New System.Drawing.Size(1310, 376)
        Me.BonsuXtraUserControl1.TabIndex = 0
        '
        'SuperTabItem7
        '
        Me.SuperTabItem7.AttachedControl = Me.SuperTabControlPanel7
        Me.SuperTabItem7.GlobalItem = False
        Me.SuperTabItem7.Name = "SuperTabItem7"
        Me.SuperTabItem7.Symbol = "58398"
        Me.SuperTabItem7.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem7.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.SuperTabItem7.Text = "Bonus Kart"
        '
        'SuperTabControlPanel4
        '
        Me.SuperTabControlPanel4.Controls.Add(Me.Alislarcontrol1)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(1310, 374)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        Me.SuperTabControlPanel4.Visible = False
        '
        'Alislarcontrol1
        '
        Me.Alislarcontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Alislarcontrol1.IsDataLoaded = False
        Me.Alislarcontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Alislarcontrol1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Alislarcontrol1.Name = "Alislarcontrol1"
        Me.Alislarcontrol1.Size = New System.Drawing.Size(1310, 374)
        Me.Alislarcontrol1.TabIndex = 0
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Symbol = ChrW(&HF07B)
        Me.SuperTabItem4.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem4.Text = "Alışlar"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.Satiscontrol1)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(1310, 458)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        Me.SuperTabControlPanel5.Visible = False
        '
        'Satiscontrol1
        '
        Me.Satiscontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Satiscontrol1.IsDataLoaded = False
        Me.Satiscontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Satiscontrol1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Satiscontrol1.Name = "Satiscontrol1"
        Me.Satiscontrol1.Size = New System.Drawing.Size(1310, 458)
        Me.Satiscontrol1.TabIndex = 0
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Symbol = ChrW(&HF07A)
        Me.SuperTabItem5.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem5.Text = "Satışlar"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.Caricontrol1)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(1310, 458)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        Me.SuperTabControlPanel3.Visible = False
        '
        'Caricontrol1
        '
        Me.Caricontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Caricontrol1.IsDataLoaded = False
        Me.Caricontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Caricontrol1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Caricontrol1.Name = "Caricontrol1"
        Me.Caricontrol1.Size = New System.Drawing.Size(1310, 458)
        Me.Caricontrol1.TabIndex = 0
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Symbol = ChrW(&HF007)
        Me.SuperTabItem3.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem3.Text = "Carilər"
        '
        'SuperTabControlPanel6
        '
        Me.SuperTabControlPanel6.Controls.Add(Me.Qebzlercontrol1)
        Me.SuperTabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel6.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel6.Name = "SuperTabControlPanel6"
        Me.SuperTabControlPanel6.Size = New System.Drawing.Size(1310, 458)
        Me.SuperTabControlPanel6.TabIndex = 0
        Me.SuperTabControlPanel6.TabItem = Me.SuperTabItem6
        Me.SuperTabControlPanel6.Visible = False
        '
        'Qebzlercontrol1
        '
        Me.Qebzlercontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Qebzlercontrol1.IsDataLoaded = False
        Me.Qebzlercontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Qebzlercontrol1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Qebzlercontrol1.Name = "Qebzlercontrol1"
        Me.Qebzlercontrol1.Size = New System.Drawing.Size(1310, 458)
        Me.Qebzlercontrol1.TabIndex = 0
        '
        'SuperTabItem6
        '
        Me.SuperTabItem6.AttachedControl = Me.SuperTabControlPanel6
        Me.SuperTabItem6.GlobalItem = False
        Me.SuperTabItem6.Name = "SuperTabItem6"
        Me.SuperTabItem6.Symbol = ChrW(&HF07C)
        Me.SuperTabItem6.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem6.Text = "Kassa"
        '
        'SuperTabControlPanel10
        '
        Me.SuperTabControlPanel10.Controls.Add(Me.SayimUserControl11)
        Me.SuperTabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel10.Location = New System.Drawing.Point(0, 60)
        Me.SuperTabControlPanel10.Name = "SuperTabControlPanel10"
        Me.SuperTabControlPanel10.Size = New System.Drawing.Size(1310, 458)
        Me.SuperTabControlPanel10.TabIndex = 0
        Me.SuperTabControlPanel10.TabItem = Me.SuperTabItem8
        '
        'SayimUserControl11
        '
        Me.SayimUserControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SayimUserControl11.Location = New System.Drawing.Point(0, 0)
        Me.SayimUserControl11.Name = "SayimUserControl11"
        Me.SayimUserControl11.Size = New System.Drawing.Size(1310, 458)
        Me.SayimUserControl11.TabIndex = 0
        '
        'SuperTabItem8
        '
        Me.SuperTabItem8.AttachedControl = Me.SuperTabControlPanel10
        Me.SuperTabItem8.GlobalItem = False
        Me.SuperTabItem8.Name = "SuperTabItem8"
        Me.SuperTabItem8.Symbol = ChrW(&HF02D)
        Me.SuperTabItem8.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SuperTabItem8.Text = "Sayım"
        Me.SuperTabItem8.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(722, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SuperTabControlPanel8
        '
        Me.SuperTabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel8.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel8.Name = "SuperTabControlPanel8"
        Me.SuperTabControlPanel8.Size = New System.Drawing.Size(1310, 434)
        Me.SuperTabControlPanel8.TabIndex = 0
        '
        'SuperTabControlPanel9
        '
        Me.SuperTabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel9.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel9.Name = "SuperTabControlPanel9"
        Me.SuperTabControlPanel9.Size = New System.Drawing.Size(1310, 434)
        Me.SuperTabControlPanel9.TabIndex = 0
        Me.SuperTabControlPanel9.Visible = False
        '
        'Setistifadeciler
        '
        Me.Setistifadeciler.DataSetName = "setistifadeciler"
        Me.Setistifadeciler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelahiyetyukleBindingSource
        '
        Me.SelahiyetyukleBindingSource.DataMember = "Selahiyetyukle"
        Me.SelahiyetyukleBindingSource.DataSource = Me.Setistifadeciler
        '
        'SelahiyetyukleTableAdapter
        '
        Me.SelahiyetyukleTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.lsTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SelahiyetyukleTableAdapter = Me.SelahiyetyukleTableAdapter
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.sirketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setistifadecilerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SirketBindingSource
        '
        Me.SirketBindingSource.DataMember = "sirket"
        Me.SirketBindingSource.DataSource = Me.Setistifadeciler
        '
        'SirketTableAdapter
        '
        Me.SirketTableAdapter.ClearBeforeFill = True
        '
        'LsBindingSource
        '
        Me.LsBindingSource.DataMember = "ls"
        Me.LsBindingSource.DataSource = Me.Setistifadeciler
        '
        'LsTableAdapter
        '
        Me.LsTableAdapter.ClearBeforeFill = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.backuplabel)
        Me.PanelControl1.Controls.Add(Me.lisencelabel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 478)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1310, 30)
        Me.PanelControl1.TabIndex = 8
        '
        'backuplabel
        '
        Me.backuplabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backuplabel.Appearance.Options.UseFont = True
        Me.backuplabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backuplabel.Location = New System.Drawing.Point(652, 6)
        Me.backuplabel.Name = "backuplabel"
        Me.backuplabel.Size = New System.Drawing.Size(51, 20)
        Me.backuplabel.TabIndex = 1
        Me.backuplabel.Text = "Backup"
        '
        'lisencelabel
        '
        Me.lisencelabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lisencelabel.Appearance.Options.UseFont = True
        Me.lisencelabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lisencelabel.Location = New System.Drawing.Point(14, 6)
        Me.lisencelabel.Name = "lisencelabel"
        Me.lisencelabel.Size = New System.Drawing.Size(63, 20)
        Me.lisencelabel.TabIndex = 0
        Me.lisencelabel.Text = "Lisenziya"
        '
        'Esasform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1310, 508)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.Name = "Esasform"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.SuperTabControlPanel10.ResumeLayout(False)
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
