<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class stoklarcontrol
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, True, True, GetType(System.Windows.Forms.UserControl))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(stoklarcontrol))
        Me.Setmehsul = New DorbeNia.setmehsul()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiqdarDüzəlişToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŞəkiləBaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QiymətGörToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QiymətTarixcəToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QiymətGörEkranıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HərəkətlərnəBaxmaqToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MəhsulHərəkətToplamlarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RongtoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AclassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BizebraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüÇapEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüSaxlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SəhfəniYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtiketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeçilənMəhsulÜçünEtiketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SilməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MəhsuluSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PassivEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MehsulsiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.MalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalhereketTableAdapter = New DorbeNia.setmehsulTableAdapters.malhereketTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setmehsulTableAdapters.TableAdapterManager()
        Me.MehsulsiyahiTableAdapter = New DorbeNia.setmehsulTableAdapters.MehsulsiyahiTableAdapter()
        Me.Setayar = New DorbeNia.setayar()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AyarTableAdapter = New DorbeNia.setayarTableAdapters.AyarTableAdapter()
        Me.TableAdapterManager1 = New DorbeNia.setayarTableAdapters.TableAdapterManager()
        Me.SelahiyetyukleTableAdapter = New DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter()
        Me.SelahiyetyukleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkateqoriya = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colplu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.MehsulsiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplashScreenManager1
        '
        SplashScreenManager1.ClosingDelay = 500
        '
        'Setmehsul
        '
        Me.Setmehsul.DataSetName = "setmehsul"
        Me.Setmehsul.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.MiqdarDüzəlişToolStripMenuItem, Me.ŞəkiləBaxToolStripMenuItem, Me.QiymətGörToolStripMenuItem, Me.QiymətTarixcəToolStripMenuItem, Me.QiymətGörEkranıToolStripMenuItem, Me.HərəkətlərnəBaxmaqToolStripMenuItem, Me.MəhsulHərəkətToplamlarıToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.GörünüşüÇapEtToolStripMenuItem, Me.GörünüşüSaxlaToolStripMenuItem, Me.SəhfəniYeniləToolStripMenuItem, Me.EtiketToolStripMenuItem, Me.SilməkToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(213, 378)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem1.Text = "Yeni Məhsul "
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem2.Text = "Düzəliş Et"
        '
        'MiqdarDüzəlişToolStripMenuItem
        '
        Me.MiqdarDüzəlişToolStripMenuItem.Name = "MiqdarDüzəlişToolStripMenuItem"
        Me.MiqdarDüzəlişToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.MiqdarDüzəlişToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MiqdarDüzəlişToolStripMenuItem.Text = "Miqdar Düzəliş"
        '
        'ŞəkiləBaxToolStripMenuItem
        '
        Me.ŞəkiləBaxToolStripMenuItem.Name = "ŞəkiləBaxToolStripMenuItem"
        Me.ŞəkiləBaxToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ŞəkiləBaxToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.ŞəkiləBaxToolStripMenuItem.Text = "Fotoya Baxmaq"
        '
        'QiymətGörToolStripMenuItem
        '
        Me.QiymətGörToolStripMenuItem.Name = "QiymətGörToolStripMenuItem"
        Me.QiymətGörToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.QiymətGörToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.QiymətGörToolStripMenuItem.Text = "Qiymət Gör Sayım"
        '
        'QiymətTarixcəToolStripMenuItem
        '
        Me.QiymətTarixcəToolStripMenuItem.Name = "QiymətTarixcəToolStripMenuItem"
        Me.QiymətTarixcəToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.QiymətTarixcəToolStripMenuItem.Text = "Stok Audit Log"
        '
        'QiymətGörEkranıToolStripMenuItem
        '
        Me.QiymətGörEkranıToolStripMenuItem.Name = "QiymətGörEkranıToolStripMenuItem"
        Me.QiymətGörEkranıToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.QiymətGörEkranıToolStripMenuItem.Text = "Qiymət Gör Ekranı"
        '
        'HərəkətlərnəBaxmaqToolStripMenuItem
        '
        Me.HərəkətlərnəBaxmaqToolStripMenuItem.Name = "HərəkətlərnəBaxmaqToolStripMenuItem"
        Me.HərəkətlərnəBaxmaqToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.HərəkətlərnəBaxmaqToolStripMenuItem.Text = "Hərəkətli Məhsul Qalığı"
        '
        'MəhsulHərəkətToplamlarıToolStripMenuItem
        '
        Me.MəhsulHərəkətToplamlarıToolStripMenuItem.Name = "MəhsulHərəkətToplamlarıToolStripMenuItem"
        Me.MəhsulHərəkətToplamlarıToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MəhsulHərəkətToplamlarıToolStripMenuItem.Text = "Məhsul hərəkət toplamları"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RongtoToolStripMenuItem, Me.AclassToolStripMenuItem, Me.BizebraToolStripMenuItem, Me.CasToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem4.Text = "Tərəziyə Göndər"
        '
        'RongtoToolStripMenuItem
        '
        Me.RongtoToolStripMenuItem.Name = "RongtoToolStripMenuItem"
        Me.RongtoToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.RongtoToolStripMenuItem.Text = "Rongto"
        '
        'AclassToolStripMenuItem
        '
        Me.AclassToolStripMenuItem.Name = "AclassToolStripMenuItem"
        Me.AclassToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.AclassToolStripMenuItem.Text = "Aclass"
        '
        'BizebraToolStripMenuItem
        '
        Me.BizebraToolStripMenuItem.Name = "BizebraToolStripMenuItem"
        Me.BizebraToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.BizebraToolStripMenuItem.Text = "Bizebra"
        '
        'CasToolStripMenuItem
        '
        Me.CasToolStripMenuItem.Name = "CasToolStripMenuItem"
        Me.CasToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.CasToolStripMenuItem.Text = "Cas"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem5.Text = "Excel Yarad"
        '
        'GörünüşüÇapEtToolStripMenuItem
        '
        Me.GörünüşüÇapEtToolStripMenuItem.Name = "GörünüşüÇapEtToolStripMenuItem"
        Me.GörünüşüÇapEtToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GörünüşüÇapEtToolStripMenuItem.Text = "Görünüşü Çap Et"
        '
        'GörünüşüSaxlaToolStripMenuItem
        '
        Me.GörünüşüSaxlaToolStripMenuItem.Name = "GörünüşüSaxlaToolStripMenuItem"
        Me.GörünüşüSaxlaToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.GörünüşüSaxlaToolStripMenuItem.Text = "Görünüşü Saxla"
        '
        'SəhfəniYeniləToolStripMenuItem
        '
        Me.SəhfəniYeniləToolStripMenuItem.Name = "SəhfəniYeniləToolStripMenuItem"
        Me.SəhfəniYeniləToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SəhfəniYeniləToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.SəhfəniYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'EtiketToolStripMenuItem
        '
        Me.EtiketToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeçilənMəhsulÜçünEtiketToolStripMenuItem})
        Me.EtiketToolStripMenuItem.Name = "EtiketToolStripMenuItem"
        Me.EtiketToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.EtiketToolStripMenuItem.Text = "Etiket"
        '
        'SeçilənMəhsulÜçünEtiketToolStripMenuItem
        '
        Me.SeçilənMəhsulÜçünEtiketToolStripMenuItem.Name = "SeçilənMəhsulÜçünEtiketToolStripMenuItem"
        Me.SeçilənMəhsulÜçünEtiketToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.SeçilənMəhsulÜçünEtiketToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.SeçilənMəhsulÜçünEtiketToolStripMenuItem.Text = "Seçilən Məhsul Üçün Etiket"
        '
        'SilməkToolStripMenuItem
        '
        Me.SilməkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MəhsuluSilToolStripMenuItem, Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem, Me.PassivEtToolStripMenuItem})
        Me.SilməkToolStripMenuItem.Name = "SilməkToolStripMenuItem"
        Me.SilməkToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.SilməkToolStripMenuItem.Text = "Silmək"
        '
        'MəhsuluSilToolStripMenuItem
        '
        Me.MəhsuluSilToolStripMenuItem.Name = "MəhsuluSilToolStripMenuItem"
        Me.MəhsuluSilToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MəhsuluSilToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.MəhsuluSilToolStripMenuItem.Text = "Seçilən Məhsulu sil"
        '
        'HərəkətGörmüyənMəhsullarıSilToolStripMenuItem
        '
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.Enabled = False
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.Name = "HərəkətGörmüyənMəhsullarıSilToolStripMenuItem"
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.ShowShortcutKeys = False
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.HərəkətGörmüyənMəhsullarıSilToolStripMenuItem.Text = "Seçilən Məhsulun Hərəkətlərini Sil"
        '
        'PassivEtToolStripMenuItem
        '
        Me.PassivEtToolStripMenuItem.Name = "PassivEtToolStripMenuItem"
        Me.PassivEtToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.PassivEtToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.PassivEtToolStripMenuItem.Text = "Passiv Et"
        '
        'MehsulsiyahiBindingSource
        '
        Me.MehsulsiyahiBindingSource.DataMember = "Mehsulsiyahi"
        Me.MehsulsiyahiBindingSource.DataSource = Me.Setmehsul
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.BarManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(901, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 509)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(901, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 509)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(901, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 509)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'MalhereketBindingSource
        '
        Me.MalhereketBindingSource.DataMember = "malhereket"
        Me.MalhereketBindingSource.DataSource = Me.Setmehsul
        '
        'MalhereketTableAdapter
        '
        Me.MalhereketTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarkodlarTableAdapter = Nothing
        Me.TableAdapterManager.malhereket1TableAdapter = Nothing
        Me.TableAdapterManager.malhereketTableAdapter = Me.MalhereketTableAdapter
        Me.TableAdapterManager.mehsulhistoryTableAdapter = Nothing
        Me.TableAdapterManager.mehsulkateqroiyaTableAdapter = Nothing
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.mehsulqrubTableAdapter = Nothing
        Me.TableAdapterManager.mehsulTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setmehsulTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MehsulsiyahiTableAdapter
        '
        Me.MehsulsiyahiTableAdapter.ClearBeforeFill = True
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setayar
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AyarTableAdapter = Me.AyarTableAdapter
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.sirketTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = DorbeNia.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelahiyetyukleTableAdapter
        '
        Me.SelahiyetyukleTableAdapter.ClearBeforeFill = True
        '
        'SelahiyetyukleBindingSource
        '
        Me.SelahiyetyukleBindingSource.DataMember = "Selahiyetyukle"
        Me.SelahiyetyukleBindingSource.DataSource = Me.Setistifadeciler
        '
        'Setistifadeciler
        '
        Me.Setistifadeciler.DataSetName = "setistifadeciler"
        Me.Setistifadeciler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.MehsulsiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 68)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(901, 441)
        Me.GridControl1.TabIndex = 19
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colmehsul, Me.colqaliq, Me.colidqrub, Me.colidkateqoriya, Me.colkod, Me.colbarkod, Me.colref, Me.colaqiymet, Me.colsqiymet, Me.colplu, Me.coledv, Me.colmarka, Me.colmodel, Me.cololcu, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8, Me.GridColumn6, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13})
        GridFormatRule1.Column = Me.colqaliq
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(107, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue1.PredefinedName = "Red Fill"
        FormatConditionRuleValue1.Value1 = New Decimal(New Integer() {1, 0, 0, 0})
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.colqaliq
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(49, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseFont = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.PredefinedName = "Strikeout Text"
        FormatConditionRuleValue2.Value1 = New Decimal(New Integer() {1, 0, 0, 0})
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.Column = Me.colqaliq
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(90, Byte), Integer))
        FormatConditionRuleValue3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseFont = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Less
        FormatConditionRuleValue3.PredefinedName = "Red Fill"
        FormatConditionRuleValue3.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule3.Rule = FormatConditionRuleValue3
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.FindDelay = 100000
        Me.GridView1.OptionsFind.FindFilterColumns = "mehsul;barkod;kod"
        Me.GridView1.OptionsFind.ShowClearButton = False
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsFind.ShowFindButton = False
        Me.GridView1.OptionsFind.ShowSearchNavButtons = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.EnableGroupRowMenu = True
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colid
        '
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colid.OptionsColumn.AllowShowHide = False
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 55
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul Adı"
        Me.colmehsul.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmehsul.OptionsColumn.AllowShowHide = False
        Me.colmehsul.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsul", "{0}  Çeşid")})
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 1
        Me.colmehsul.Width = 166
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'colqaliq
        '
        Me.colqaliq.AppearanceHeader.Options.UseTextOptions = True
        Me.colqaliq.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqaliq.Caption = "Qalıq Miqdar"
        Me.colqaliq.DisplayFormat.FormatString = "n2"
        Me.colqaliq.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.OptionsColumn.AllowFocus = False
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 7
        Me.colqaliq.Width = 98
        '
        'colidqrub
        '
        Me.colidqrub.FieldName = "idqrub"
        Me.colidqrub.Name = "colidqrub"
        Me.colidqrub.OptionsColumn.AllowShowHide = False
        '
        'colidkateqoriya
        '
        Me.colidkateqoriya.FieldName = "idkateqoriya"
        Me.colidkateqoriya.Name = "colidkateqoriya"
        Me.colidkateqoriya.OptionsColumn.AllowShowHide = False
        '
        'colkod
        '
        Me.colkod.Caption = "Kodu"
        Me.colkod.FieldName = "kod"
        Me.colkod.Name = "colkod"
        Me.colkod.Width = 79
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkodu"
        Me.colbarkod.ColumnEdit = Me.RepositoryItemButtonEdit2
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colbarkod.OptionsColumn.AllowShowHide = False
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        Me.colbarkod.Width = 106
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit2.ContextImageOptions.Image = CType(resources.GetObject("RepositoryItemButtonEdit2.ContextImageOptions.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        '
        'colref
        '
        Me.colref.Caption = "Rəf"
        Me.colref.FieldName = "ref"
        Me.colref.Name = "colref"
        Me.colref.Width = 52
        '
        'colaqiymet
        '
        Me.colaqiymet.AppearanceHeader.Options.UseTextOptions = True
        Me.colaqiymet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colaqiymet.Caption = "Alış Qiyməti"
        Me.colaqiymet.DisplayFormat.FormatString = "n2"
        Me.colaqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colaqiymet.FieldName = "aqiymet"
        Me.colaqiymet.Name = "colaqiymet"
        Me.colaqiymet.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colaqiymet.Visible = True
        Me.colaqiymet.VisibleIndex = 5
        Me.colaqiymet.Width = 96
        '
        'colsqiymet
        '
        Me.colsqiymet.AppearanceHeader.Options.UseTextOptions = True
        Me.colsqiymet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colsqiymet.Caption = "Satış Qiyməti"
        Me.colsqiymet.DisplayFormat.FormatString = "n2"
        Me.colsqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsqiymet.FieldName = "sqiymet"
        Me.colsqiymet.Name = "colsqiymet"
        Me.colsqiymet.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colsqiymet.Visible = True
        Me.colsqiymet.VisibleIndex = 6
        Me.colsqiymet.Width = 102
        '
        'colplu
        '
        Me.colplu.AppearanceHeader.Options.UseTextOptions = True
        Me.colplu.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colplu.Caption = "Plu Kodu"
        Me.colplu.FieldName = "plu"
        Me.colplu.Name = "colplu"
        Me.colplu.Width = 52
        '
        'coledv
        '
        Me.coledv.AppearanceHeader.Options.UseTextOptions = True
        Me.coledv.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coledv.Caption = "Ədv"
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        Me.coledv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coledv.Width = 52
        '
        'colmarka
        '
        Me.colmarka.Caption = "Marka"
        Me.colmarka.FieldName = "marka"
        Me.colmarka.Name = "colmarka"
        Me.colmarka.Width = 52
        '
        'colmodel
        '
        Me.colmodel.Caption = "Model"
        Me.colmodel.FieldName = "model"
        Me.colmodel.Name = "colmodel"
        Me.colmodel.Width = 52
        '
        'cololcu
        '
        Me.cololcu.Caption = "Ölçü Vahidi"
        Me.cololcu.FieldName = "olcu"
        Me.cololcu.Name = "cololcu"
        Me.cololcu.Width = 52
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Kateqoriya"
        Me.GridColumn1.FieldName = "kateqoriyad"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 52
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Qrubu"
        Me.GridColumn2.FieldName = "qrubad"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 88
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.FieldName = "idtedaukcu"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowShowHide = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tədarükcü"
        Me.GridColumn4.FieldName = "cariad"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 85
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Aktiv/Passiv"
        Me.GridColumn5.FieldName = "aktiv"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 102
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn7.Caption = "Mədaxil"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "giris"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn8.Caption = "Məxaric"
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "cixis"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "idtedaukcu"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowIncrementalSearch = False
        Me.GridColumn6.OptionsColumn.AllowShowHide = False
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "idolcu"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "İç Say"
        Me.GridColumn10.DisplayFormat.FormatString = "n1"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "icsay"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Satış Qiymət 2"
        Me.GridColumn11.DisplayFormat.FormatString = "n2"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "sqiymet2"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Qeyd"
        Me.GridColumn12.FieldName = "qeyd"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.Caption = "Faiz"
        Me.GridColumn13.DisplayFormat.FormatString = "p2"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "GridColumn13"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.UnboundDataType = GetType(Decimal)
        Me.GridColumn13.UnboundExpression = "Iif([aqiymet] = 0 Or [sqiymet] = 0, 0, ([sqiymet] - [aqiymet]) / [aqiymet])"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(901, 68)
        Me.PanelControl1.TabIndex = 18
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(229, 18)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "Menü"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 20)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(67, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(156, 26)
        Me.TextEdit1.TabIndex = 0
        '
        'stoklarcontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "stoklarcontrol"
        Me.Size = New System.Drawing.Size(901, 509)
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.MehsulsiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Setmehsul As setmehsul
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents RongtoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AclassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalhereketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MalhereketTableAdapter As DorbeNia.setmehsulTableAdapters.malhereketTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setmehsulTableAdapters.TableAdapterManager
    Friend WithEvents GörünüşüÇapEtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SəhfəniYeniləToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MehsulsiyahiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MehsulsiyahiTableAdapter As DorbeNia.setmehsulTableAdapters.MehsulsiyahiTableAdapter
    Friend WithEvents GörünüşüSaxlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EtiketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeçilənMəhsulÜçünEtiketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Setayar As DorbeNia.setayar
    Friend WithEvents AyarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AyarTableAdapter As DorbeNia.setayarTableAdapters.AyarTableAdapter
    Friend WithEvents TableAdapterManager1 As DorbeNia.setayarTableAdapters.TableAdapterManager
    Friend WithEvents MiqdarDüzəlişToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HərəkətlərnəBaxmaqToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QiymətGörToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelahiyetyukleTableAdapter As DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter
    Friend WithEvents SelahiyetyukleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Setistifadeciler As DorbeNia.setistifadeciler
    Friend WithEvents BizebraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilməkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MəhsuluSilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HərəkətGörmüyənMəhsullarıSilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞəkiləBaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QiymətGörEkranıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PassivEtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QiymətTarixcəToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MəhsulHərəkətToplamlarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqrub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkateqoriya As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cololcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit

End Class
