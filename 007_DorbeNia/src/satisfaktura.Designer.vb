Partial Class satisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CarisiyahiTableAdapter = New DorbeNia.setalisTableAdapters.CarisiyahiTableAdapter()
        Me.QaimelerTableAdapter = New DorbeNia.setalisTableAdapters.QaimelerTableAdapter()
        Me.AyarTableAdapter = New DorbeNia.setalisTableAdapters.AyarTableAdapter()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setalis = New DorbeNia.setalis()
        Me.MehsulaxtarTableAdapter = New DorbeNia.setalisTableAdapters.mehsulaxtarTableAdapter()
        Me.MehsulaxtarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulTableAdapter = New DorbeNia.setalisTableAdapters.mehsulTableAdapter()
        Me.MalhereketTableAdapter = New DorbeNia.setalisTableAdapters.malhereketTableAdapter()
        Me.MehsulolcuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniMəhsulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MəhsullarSiyahıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CariHesablarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MəhsulaBaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QalıqMiqdarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SətirSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BütüMəhsullaraƏdvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BütünMəhsullaraEndirimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TədarükcüdənAlınanMəhsullarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtiketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SətirToplamDəyişdirENDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelYaradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmbarlarTableAdapter = New DorbeNia.setalisTableAdapters.ambarlarTableAdapter()
        Me.CarilerTableAdapter = New DorbeNia.setalisTableAdapters.carilerTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setalisTableAdapters.TableAdapterManager()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.CarilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AmbarlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarisiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QaimelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulolcuTableAdapter = New DorbeNia.setalisTableAdapters.mehsulolcuTableAdapter()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.QeydlerTextEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit4 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GorunenmeblegSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IdcariSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.IdambarSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.Tarix1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidherekettipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colcixanqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colendirimfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemSpinEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setalis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.QeydlerTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GorunenmeblegSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdcariSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdambarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarix1DateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarix1DateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CarisiyahiTableAdapter
        '
        Me.CarisiyahiTableAdapter.ClearBeforeFill = True
        '
        'QaimelerTableAdapter
        '
        Me.QaimelerTableAdapter.ClearBeforeFill = True
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setalis
        '
        'Setalis
        '
        Me.Setalis.DataSetName = "setalis"
        Me.Setalis.Locale = New System.Globalization.CultureInfo("")
        Me.Setalis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MehsulaxtarTableAdapter
        '
        Me.MehsulaxtarTableAdapter.ClearBeforeFill = True
        '
        'MehsulaxtarBindingSource
        '
        Me.MehsulaxtarBindingSource.DataMember = "mehsulaxtar"
        Me.MehsulaxtarBindingSource.DataSource = Me.Setalis
        '
        'MehsulTableAdapter
        '
        Me.MehsulTableAdapter.ClearBeforeFill = True
        '
        'MalhereketTableAdapter
        '
        Me.MalhereketTableAdapter.ClearBeforeFill = True
        '
        'MehsulolcuBindingSource
        '
        Me.MehsulolcuBindingSource.DataMember = "mehsulolcu"
        Me.MehsulolcuBindingSource.DataSource = Me.Setalis
        '
        'MehsulBindingSource
        '
        Me.MehsulBindingSource.DataMember = "mehsul"
        Me.MehsulBindingSource.DataSource = Me.Setalis
        '
        'MalhereketBindingSource
        '
        Me.MalhereketBindingSource.DataMember = "malhereket"
        Me.MalhereketBindingSource.DataSource = Me.Setalis
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniMəhsulToolStripMenuItem, Me.MəhsullarSiyahıToolStripMenuItem, Me.CariHesablarToolStripMenuItem, Me.MəhsulaBaxToolStripMenuItem, Me.QalıqMiqdarToolStripMenuItem, Me.SətirSilToolStripMenuItem, Me.BütüMəhsullaraƏdvToolStripMenuItem, Me.BütünMəhsullaraEndirimToolStripMenuItem, Me.TədarükcüdənAlınanMəhsullarToolStripMenuItem, Me.EtiketToolStripMenuItem, Me.SətirToplamDəyişdirENDToolStripMenuItem, Me.ExcelYaradToolStripMenuItem})
        Me.ContextMenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(207, 268)
        '
        'YeniMəhsulToolStripMenuItem
        '
        Me.YeniMəhsulToolStripMenuItem.Name = "YeniMəhsulToolStripMenuItem"
        Me.YeniMəhsulToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.YeniMəhsulToolStripMenuItem.Text = "Yeni Məhsul"
        '
        'MəhsullarSiyahıToolStripMenuItem
        '
        Me.MəhsullarSiyahıToolStripMenuItem.Name = "MəhsullarSiyahıToolStripMenuItem"
        Me.MəhsullarSiyahıToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.MəhsullarSiyahıToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.MəhsullarSiyahıToolStripMenuItem.Text = "Məhsullar Siyahı"
        '
        'CariHesablarToolStripMenuItem
        '
        Me.CariHesablarToolStripMenuItem.Name = "CariHesablarToolStripMenuItem"
        Me.CariHesablarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.CariHesablarToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CariHesablarToolStripMenuItem.Text = "Cari Hesablar"
        '
        'MəhsulaBaxToolStripMenuItem
        '
        Me.MəhsulaBaxToolStripMenuItem.Name = "MəhsulaBaxToolStripMenuItem"
        Me.MəhsulaBaxToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.MəhsulaBaxToolStripMenuItem.Text = "Məhsula Bax"
        '
        'QalıqMiqdarToolStripMenuItem
        '
        Me.QalıqMiqdarToolStripMenuItem.Name = "QalıqMiqdarToolStripMenuItem"
        Me.QalıqMiqdarToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.QalıqMiqdarToolStripMenuItem.Text = "Qalıq Miqdar"
        '
        'SətirSilToolStripMenuItem
        '
        Me.SətirSilToolStripMenuItem.Name = "SətirSilToolStripMenuItem"
        Me.SətirSilToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.SətirSilToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SətirSilToolStripMenuItem.Text = "Sətir Sil"
        '
        'BütüMəhsullaraƏdvToolStripMenuItem
        '
        Me.BütüMəhsullaraƏdvToolStripMenuItem.Name = "BütüMəhsullaraƏdvToolStripMenuItem"
        Me.BütüMəhsullaraƏdvToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.BütüMəhsullaraƏdvToolStripMenuItem.Text = "Ümumi Ədv"
        '
        'BütünMəhsullaraEndirimToolStripMenuItem
        '
        Me.BütünMəhsullaraEndirimToolStripMenuItem.Name = "BütünMəhsullaraEndirimToolStripMenuItem"
        Me.BütünMəhsullaraEndirimToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.BütünMəhsullaraEndirimToolStripMenuItem.Text = "Ümumi Endirim"
        '
        'TədarükcüdənAlınanMəhsullarToolStripMenuItem
        '
        Me.TədarükcüdənAlınanMəhsullarToolStripMenuItem.Name = "TədarükcüdənAlınanMəhsullarToolStripMenuItem"
        Me.TədarükcüdənAlınanMəhsullarToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.TədarükcüdənAlınanMəhsullarToolStripMenuItem.Text = "Tədarükcü Məhsullar"
        '
        'EtiketToolStripMenuItem
        '
        Me.EtiketToolStripMenuItem.Name = "EtiketToolStripMenuItem"
        Me.EtiketToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.EtiketToolStripMenuItem.Text = "Məhsul Üçün Etiket"
        '
        'SətirToplamDəyişdirENDToolStripMenuItem
        '
        Me.SətirToplamDəyişdirENDToolStripMenuItem.Name = "SətirToplamDəyişdirENDToolStripMenuItem"
        Me.SətirToplamDəyişdirENDToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.SətirToplamDəyişdirENDToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SətirToplamDəyişdirENDToolStripMenuItem.Text = "Sətir Toplam Dəyişdir"
        '
        'ExcelYaradToolStripMenuItem
        '
        Me.ExcelYaradToolStripMenuItem.Name = "ExcelYaradToolStripMenuItem"
        Me.ExcelYaradToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ExcelYaradToolStripMenuItem.Text = "Excel Yarad"
        '
        'AmbarlarTableAdapter
        '
        Me.AmbarlarTableAdapter.ClearBeforeFill = True
        '
        'CarilerTableAdapter
        '
        Me.CarilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.malhereketTableAdapter = Nothing
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.QaimelerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setalisTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Endirim"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Ədv"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1019, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 511)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1019, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 511)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1019, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 511)
        '
        'CarilerBindingSource
        '
        Me.CarilerBindingSource.DataMember = "cariler"
        Me.CarilerBindingSource.DataSource = Me.Setalis
        '
        'AmbarlarBindingSource
        '
        Me.AmbarlarBindingSource.DataMember = "ambarlar"
        Me.AmbarlarBindingSource.DataSource = Me.Setalis
        '
        'CarisiyahiBindingSource
        '
        Me.CarisiyahiBindingSource.DataMember = "Carisiyahi"
        Me.CarisiyahiBindingSource.DataSource = Me.Setalis
        '
        'QaimelerBindingSource
        '
        Me.QaimelerBindingSource.DataMember = "Qaimeler"
        Me.QaimelerBindingSource.DataSource = Me.Setalis
        '
        'MehsulolcuTableAdapter
        '
        Me.MehsulolcuTableAdapter.ClearBeforeFill = True
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TableLayoutPanel6)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 476)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1019, 35)
        Me.PanelControl3.TabIndex = 5
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.10033!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.07358!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.74248!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.SimpleButton1, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.SimpleButton2, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.SimpleButton4, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.SimpleButton3, 2, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(401, 31)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton1.Location = New System.Drawing.Point(63, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(66, 25)
        Me.SimpleButton1.TabIndex = 30
        Me.SimpleButton1.Text = "Saxla Və Çıxış"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton2.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(54, 25)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Saxla F11"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton4.Enabled = False
        Me.SimpleButton4.Location = New System.Drawing.Point(188, 3)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(49, 25)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "Çap"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton3.Enabled = False
        Me.SimpleButton3.Location = New System.Drawing.Point(135, 3)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(47, 25)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "Yeni"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.TableLayoutPanel5)
        Me.PanelControl4.Controls.Add(Me.TableLayoutPanel3)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 377)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1019, 99)
        Me.PanelControl4.TabIndex = 31
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.90387!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 89.09612!))
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl11, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.QeydlerTextEdit1, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(765, 23)
        Me.TableLayoutPanel5.TabIndex = 29
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "Qeydlər"
        '
        'QeydlerTextEdit1
        '
        Me.QeydlerTextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QeydlerTextEdit1.Location = New System.Drawing.Point(86, 3)
        Me.QeydlerTextEdit1.Name = "QeydlerTextEdit1"
        Me.QeydlerTextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.QeydlerTextEdit1.Properties.Appearance.Options.UseFont = True
        Me.QeydlerTextEdit1.Size = New System.Drawing.Size(676, 17)
        Me.QeydlerTextEdit1.TabIndex = 17
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.86792!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.13208!))
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl6, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.SpinEdit1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.SpinEdit4, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.SpinEdit2, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.SpinEdit3, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl7, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl8, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl9, 0, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(767, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(250, 95)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl6.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Toplam"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "mebleg", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Enabled = False
        Me.SpinEdit1.Location = New System.Drawing.Point(101, 3)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.SpinEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.SpinEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n2"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatString = "n2"
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Size = New System.Drawing.Size(146, 30)
        Me.SpinEdit1.TabIndex = 0
        '
        'SpinEdit4
        '
        Me.SpinEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpinEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "yekunmebleg", True))
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit4.Enabled = False
        Me.SpinEdit4.Location = New System.Drawing.Point(101, 72)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SpinEdit4.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.SpinEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.SpinEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit4.Properties.DisplayFormat.FormatString = "n2"
        Me.SpinEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit4.Properties.EditFormat.FormatString = "n2"
        Me.SpinEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit4.Size = New System.Drawing.Size(146, 30)
        Me.SpinEdit4.TabIndex = 6
        '
        'SpinEdit2
        '
        Me.SpinEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "endirim", True))
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.Enabled = False
        Me.SpinEdit2.Location = New System.Drawing.Point(101, 26)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.SpinEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.SpinEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.DisplayFormat.FormatString = "n2"
        Me.SpinEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.EditFormat.FormatString = "n2"
        Me.SpinEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Size = New System.Drawing.Size(146, 30)
        Me.SpinEdit2.TabIndex = 1
        '
        'SpinEdit3
        '
        Me.SpinEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpinEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "endirimfaiz", True))
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit3.Enabled = False
        Me.SpinEdit3.Location = New System.Drawing.Point(101, 49)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SpinEdit3.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.SpinEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.SpinEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit3.Properties.DisplayFormat.FormatString = "n2"
        Me.SpinEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit3.Properties.EditFormat.FormatString = "n2"
        Me.SpinEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit3.Size = New System.Drawing.Size(146, 30)
        Me.SpinEdit3.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(3, 26)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Endirim"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(3, 49)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Faiz"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl9.Location = New System.Drawing.Point(3, 72)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(91, 20)
        Me.LabelControl9.TabIndex = 12
        Me.LabelControl9.Text = "Yekun Məbləğ"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.PanelControl5)
        Me.GroupControl1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(1019, 130)
        Me.GroupControl1.TabIndex = 32
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(390, 9)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl12.TabIndex = 16
        Me.LabelControl12.Text = "LabelControl12"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GorunenmeblegSpinEdit)
        Me.PanelControl5.Location = New System.Drawing.Point(648, 12)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(291, 100)
        Me.PanelControl5.TabIndex = 15
        '
        'GorunenmeblegSpinEdit
        '
        Me.GorunenmeblegSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "yekunmebleg", True))
        Me.GorunenmeblegSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GorunenmeblegSpinEdit.Location = New System.Drawing.Point(109, 40)
        Me.GorunenmeblegSpinEdit.Name = "GorunenmeblegSpinEdit"
        Me.GorunenmeblegSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GorunenmeblegSpinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.GorunenmeblegSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GorunenmeblegSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.GorunenmeblegSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GorunenmeblegSpinEdit.Size = New System.Drawing.Size(100, 28)
        Me.GorunenmeblegSpinEdit.TabIndex = 16
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.14754!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 68.85246!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.QeydlerTextEdit, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.IdcariSpinEdit, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonEdit1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.IdambarSpinEdit, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Tarix1DateEdit, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl5, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(368, 126)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "Cari Hesab"
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "qaimeno", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(117, 103)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.QeydlerTextEdit.Properties.Appearance.Options.UseFont = True
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(248, 30)
        Me.QeydlerTextEdit.TabIndex = 13
        '
        'IdcariSpinEdit
        '
        Me.IdcariSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idcari", True))
        Me.IdcariSpinEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IdcariSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdcariSpinEdit.Location = New System.Drawing.Point(117, 3)
        Me.IdcariSpinEdit.MenuManager = Me.BarManager1
        Me.IdcariSpinEdit.Name = "IdcariSpinEdit"
        Me.IdcariSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IdcariSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IdcariSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IdcariSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.IdcariSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.IdcariSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.IdcariSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdcariSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 33, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cariad", "cariad", 45, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qaliq", "qaliq", 37, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdcariSpinEdit.Properties.DataSource = Me.CarisiyahiBindingSource
        Me.IdcariSpinEdit.Properties.DisplayMember = "cariad"
        Me.IdcariSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdcariSpinEdit.Properties.NullText = ""
        Me.IdcariSpinEdit.Properties.ValueMember = "id"
        Me.IdcariSpinEdit.Size = New System.Drawing.Size(248, 30)
        Me.IdcariSpinEdit.TabIndex = 29
        '
        'ButtonEdit1
        '
        Me.ButtonEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "nomre", True))
        Me.ButtonEdit1.Enabled = False
        Me.ButtonEdit1.Location = New System.Drawing.Point(117, 78)
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ButtonEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ButtonEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ButtonEdit1.Properties.Appearance.Options.UseFont = True
        Me.ButtonEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEdit1.Size = New System.Drawing.Size(248, 30)
        Me.ButtonEdit1.TabIndex = 1
        '
        'IdambarSpinEdit
        '
        Me.IdambarSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idambar", True))
        Me.IdambarSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdambarSpinEdit.Location = New System.Drawing.Point(117, 53)
        Me.IdambarSpinEdit.Name = "IdambarSpinEdit"
        Me.IdambarSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IdambarSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.IdambarSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdambarSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ambarad", "", 52, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdambarSpinEdit.Properties.DataSource = Me.AmbarlarBindingSource
        Me.IdambarSpinEdit.Properties.DisplayMember = "ambarad"
        Me.IdambarSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdambarSpinEdit.Properties.NullText = ""
        Me.IdambarSpinEdit.Properties.ValueMember = "id"
        Me.IdambarSpinEdit.Size = New System.Drawing.Size(248, 30)
        Me.IdambarSpinEdit.TabIndex = 11
        '
        'Tarix1DateEdit
        '
        Me.Tarix1DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "tarix1", True))
        Me.Tarix1DateEdit.EditValue = Nothing
        Me.Tarix1DateEdit.Location = New System.Drawing.Point(117, 28)
        Me.Tarix1DateEdit.Name = "Tarix1DateEdit"
        Me.Tarix1DateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Tarix1DateEdit.Properties.Appearance.Options.UseFont = True
        Me.Tarix1DateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tarix1DateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tarix1DateEdit.Size = New System.Drawing.Size(248, 30)
        Me.Tarix1DateEdit.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(3, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "Tarix"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(3, 53)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "Ambar"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(3, 78)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl4.TabIndex = 32
        Me.LabelControl4.Text = "Qaimə Nö"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(3, 103)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(108, 20)
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "Faktura Nö"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 130)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1019, 10)
        Me.PanelControl1.TabIndex = 33
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.CheckEdit1)
        Me.PanelControl2.Controls.Add(Me.TableLayoutPanel2)
        Me.PanelControl2.Controls.Add(Me.CheckEdit2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 140)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1019, 32)
        Me.PanelControl2.TabIndex = 34
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(694, 6)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "Barkod yoxdursa yeni məhsul"
        Me.CheckEdit1.Size = New System.Drawing.Size(189, 22)
        Me.CheckEdit1.TabIndex = 31
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.50685!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.86301!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.90411!))
        Me.TableLayoutPanel2.Controls.Add(Me.SpinEdit5, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextEdit1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl10, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(365, 28)
        Me.TableLayoutPanel2.TabIndex = 29
        '
        'SpinEdit5
        '
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit5.Enabled = False
        Me.SpinEdit5.Location = New System.Drawing.Point(298, 3)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SpinEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpinEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEdit5.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit5.Size = New System.Drawing.Size(64, 28)
        Me.SpinEdit5.TabIndex = 26
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextEdit1.Location = New System.Drawing.Point(117, 3)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(175, 28)
        Me.TextEdit1.TabIndex = 2
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(108, 22)
        Me.LabelControl10.TabIndex = 27
        Me.LabelControl10.Text = "Barkodu Oxudun"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit2.EditValue = True
        Me.CheckEdit2.Location = New System.Drawing.Point(899, 6)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Caption = "Sətirlər Toplansın"
        Me.CheckEdit2.Size = New System.Drawing.Size(115, 22)
        Me.CheckEdit2.TabIndex = 28
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LinkLabel6)
        Me.PanelControl6.Controls.Add(Me.LinkLabel4)
        Me.PanelControl6.Controls.Add(Me.LabelControl13)
        Me.PanelControl6.Controls.Add(Me.LinkLabel5)
        Me.PanelControl6.Controls.Add(Me.LinkLabel3)
        Me.PanelControl6.Controls.Add(Me.LinkLabel2)
        Me.PanelControl6.Controls.Add(Me.LinkLabel1)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 172)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1019, 70)
        Me.PanelControl6.TabIndex = 36
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel6.Location = New System.Drawing.Point(434, 14)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(102, 16)
        Me.LinkLabel6.TabIndex = 7
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Stok Audit Log"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(329, 14)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(97, 16)
        Me.LinkLabel4.TabIndex = 6
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Hərəkətlərə Bax"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(21, 38)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(0, 16)
        Me.LabelControl13.TabIndex = 5
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(267, 14)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(52, 16)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Sətir Sil"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(180, 14)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(75, 16)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Yeni Məhsul"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(85, 14)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(88, 16)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Tədarükcüdən"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 13)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(62, 16)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Məhsullar"
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.MalhereketBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 242)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemSpinEdit1, Me.RepositoryItemSpinEdit2, Me.RepositoryItemSpinEdit3, Me.RepositoryItemSpinEdit4, Me.RepositoryItemSpinEdit5, Me.RepositoryItemSpinEdit6, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemSpinEdit7, Me.RepositoryItemSpinEdit8, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemSpinEdit9, Me.RepositoryItemSpinEdit10})
        Me.GridControl1.Size = New System.Drawing.Size(1019, 135)
        Me.GridControl1.TabIndex = 37
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.SystemColors.Window
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidherekettipi, Me.colidcari, Me.colidambar, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colmiqdar, Me.colcixanqiymet, Me.colqiymet, Me.colendirimfaiz, Me.colendirimmebleg, Me.coledv, Me.colbarkod, Me.colidmal, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn2, Me.GridColumn3, Me.GridColumn9, Me.GridColumn10, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn1, Me.GridColumn4})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(751, 597, 252, 206)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.IndicatorWidth = 35
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.UnboundColumnExpressionEditorMode = DevExpress.XtraEditors.ExpressionEditorMode.Advanced
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Width = 85
        '
        'colidherekettipi
        '
        Me.colidherekettipi.FieldName = "idherekettipi"
        Me.colidherekettipi.Name = "colidherekettipi"
        Me.colidherekettipi.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        Me.colidcari.OptionsColumn.AllowShowHide = False
        '
        'colidambar
        '
        Me.colidambar.FieldName = "idambar"
        Me.colidambar.Name = "colidambar"
        Me.colidambar.OptionsColumn.AllowShowHide = False
        '
        'coltarix1
        '
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.OptionsColumn.AllowShowHide = False
        '
        'coltarix2
        '
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        Me.coltarix2.OptionsColumn.AllowShowHide = False
        '
        'colsaat
        '
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.OptionsColumn.AllowShowHide = False
        '
        'colmiqdar
        '
        Me.colmiqdar.Caption = "Miqdar"
        Me.colmiqdar.ColumnEdit = Me.RepositoryItemSpinEdit9
        Me.colmiqdar.DisplayFormat.FormatString = "n2"
        Me.colmiqdar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        Me.colmiqdar.OptionsColumn.AllowShowHide = False
        Me.colmiqdar.ShowUnboundExpressionMenu = True
        Me.colmiqdar.Visible = True
        Me.colmiqdar.VisibleIndex = 2
        Me.colmiqdar.Width = 85
        '
        'RepositoryItemSpinEdit9
        '
        Me.RepositoryItemSpinEdit9.AutoHeight = False
        Me.RepositoryItemSpinEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit9.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit9.EditFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit9.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit9.Name = "RepositoryItemSpinEdit9"
        Me.RepositoryItemSpinEdit9.NullValuePrompt = "0"
        '
        'colcixanqiymet
        '
        Me.colcixanqiymet.FieldName = "cixanqiymet"
        Me.colcixanqiymet.Name = "colcixanqiymet"
        Me.colcixanqiymet.OptionsColumn.AllowShowHide = False
        '
        'colqiymet
        '
        Me.colqiymet.Caption = "Qiyməti"
        Me.colqiymet.ColumnEdit = Me.RepositoryItemSpinEdit7
        Me.colqiymet.DisplayFormat.FormatString = "n2"
        Me.colqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        Me.colqiymet.ShowUnboundExpressionMenu = True
        Me.colqiymet.Visible = True
        Me.colqiymet.VisibleIndex = 3
        Me.colqiymet.Width = 90
        '
        'RepositoryItemSpinEdit7
        '
        Me.RepositoryItemSpinEdit7.AutoHeight = False
        Me.RepositoryItemSpinEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit7.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit7.EditFormat.FormatString = "n4"
        Me.RepositoryItemSpinEdit7.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit7.Mask.EditMask = "n4"
        Me.RepositoryItemSpinEdit7.Name = "RepositoryItemSpinEdit7"
        '
        'colendirimfaiz
        '
        Me.colendirimfaiz.Caption = "Endirim %"
        Me.colendirimfaiz.DisplayFormat.FormatString = "n2"
        Me.colendirimfaiz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirimfaiz.FieldName = "endirimfaiz"
        Me.colendirimfaiz.Name = "colendirimfaiz"
        Me.colendirimfaiz.ShowUnboundExpressionMenu = True
        Me.colendirimfaiz.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max, "endirimfaiz", "{0:n2}")})
        Me.colendirimfaiz.Visible = True
        Me.colendirimfaiz.VisibleIndex = 5
        Me.colendirimfaiz.Width = 77
        '
        'colendirimmebleg
        '
        Me.colendirimmebleg.Caption = "Endirim"
        Me.colendirimmebleg.ColumnEdit = Me.RepositoryItemSpinEdit4
        Me.colendirimmebleg.DisplayFormat.FormatString = "n2"
        Me.colendirimmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirimmebleg.FieldName = "endirimtoplam"
        Me.colendirimmebleg.Name = "colendirimmebleg"
        Me.colendirimmebleg.OptionsColumn.AllowEdit = False
        Me.colendirimmebleg.ShowUnboundExpressionMenu = True
        Me.colendirimmebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "endirimtoplam", "{0:n2}")})
        Me.colendirimmebleg.UnboundExpression = "[qiymet] - [GridColumn10]"
        Me.colendirimmebleg.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colendirimmebleg.Width = 95
        '
        'RepositoryItemSpinEdit4
        '
        Me.RepositoryItemSpinEdit4.AutoHeight = False
        Me.RepositoryItemSpinEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit4.Name = "RepositoryItemSpinEdit4"
        '
        'coledv
        '
        Me.coledv.Caption = "Ədv"
        Me.coledv.DisplayFormat.FormatString = "n2"
        Me.coledv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        Me.coledv.ShowUnboundExpressionMenu = True
        Me.coledv.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.coledv.Visible = True
        Me.coledv.VisibleIndex = 6
        Me.coledv.Width = 54
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkodu"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.OptionsColumn.AllowEdit = False
        Me.colbarkod.OptionsColumn.AllowShowHide = False
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 1
        Me.colbarkod.Width = 102
        '
        'colidmal
        '
        Me.colidmal.Caption = "idmal"
        Me.colidmal.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.colidmal.FieldName = "idmal"
        Me.colidmal.Name = "colidmal"
        Me.colidmal.OptionsColumn.AllowEdit = False
        Me.colidmal.OptionsColumn.AllowShowHide = False
        Me.colidmal.Width = 126
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.MehsulBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "mehsul"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Ədv Daxil"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemSpinEdit2
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "kdvsizqiymet"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.ShowUnboundExpressionMenu = True
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kdvsizqiymet", "{0:0.##}")})
        Me.GridColumn5.UnboundExpression = "[qiymet] * [edv] / 100 + [qiymet]"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn5.Width = 118
        '
        'RepositoryItemSpinEdit2
        '
        Me.RepositoryItemSpinEdit2.AutoHeight = False
        Me.RepositoryItemSpinEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Ədv Məbləği"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemSpinEdit3
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "kdvmeblegi"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.ShowUnboundExpressionMenu = True
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "kdvmeblegi", "{0:n2}")})
        Me.GridColumn6.UnboundExpression = "1 * [GridColumn10] - [GridColumn12]"
        Me.GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit3
        '
        Me.RepositoryItemSpinEdit3.AutoHeight = False
        Me.RepositoryItemSpinEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit3.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Yekun Toplam"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemSpinEdit5
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "Umumitoplam"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowShowHide = False
        Me.GridColumn7.ShowUnboundExpressionMenu = True
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Umumitoplam", "{0:n2}")})
        Me.GridColumn7.UnboundExpression = "[miqdar] * [qiymet] * (1 - [endirimfaiz] / 100) * (1 + [edv] / 100)"
        Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 8
        Me.GridColumn7.Width = 114
        '
        'RepositoryItemSpinEdit5
        '
        Me.RepositoryItemSpinEdit5.AutoHeight = False
        Me.RepositoryItemSpinEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit5.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit5.Name = "RepositoryItemSpinEdit5"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Ədv Toplam"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemSpinEdit6
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "edvtoplam"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.ShowUnboundExpressionMenu = True
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "edvtoplam", "{0:0.##}")})
        Me.GridColumn8.UnboundExpression = "[kdvmeblegi] * [miqdar]"
        Me.GridColumn8.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn8.Width = 61
        '
        'RepositoryItemSpinEdit6
        '
        Me.RepositoryItemSpinEdit6.AutoHeight = False
        Me.RepositoryItemSpinEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit6.DisplayFormat.FormatString = "c2"
        Me.RepositoryItemSpinEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit6.EditFormat.FormatString = "c2"
        Me.RepositoryItemSpinEdit6.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit6.Name = "RepositoryItemSpinEdit6"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "idqaime"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowShowHide = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.FieldName = "idistifadeci"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowShowHide = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.FieldName = "idqaimetipi"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowShowHide = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "E/Qiymət"
        Me.GridColumn10.DisplayFormat.FormatString = "n2"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "GridColumn10"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.ShowUnboundExpressionMenu = True
        Me.GridColumn10.UnboundExpression = "1 * [qiymet] * (100 - [endirimfaiz]) / 100"
        Me.GridColumn10.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn10.Width = 60
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Endirimli Qiymət"
        Me.GridColumn12.DisplayFormat.FormatString = "n2"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "GridColumn12"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.ShowUnboundExpressionMenu = True
        Me.GridColumn12.UnboundExpression = "[GridColumn10] / (1 + [edv] / 100)"
        Me.GridColumn12.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Yekun Endirim Toplam"
        Me.GridColumn13.DisplayFormat.FormatString = "n2"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "GridColumn13"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.ShowUnboundExpressionMenu = True
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn13", "{0:0.##}")})
        Me.GridColumn13.UnboundExpression = "[toplama] * [endirimfaiz] / 100"
        Me.GridColumn13.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.FieldName = "endrimsonracixanqiymet"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowShowHide = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.FieldName = "edvmebleg"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowShowHide = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "GridColumn16"
        Me.GridColumn16.FieldName = "endirimmebleg"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowShowHide = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Ölçü"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn17.FieldName = "idolcu"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 4
        Me.GridColumn17.Width = 74
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.MehsulolcuBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "olcu"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = ""
        Me.RepositoryItemLookUpEdit3.ValueMember = "id"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Məhsul Adı"
        Me.GridColumn18.FieldName = "mehsulad"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowShowHide = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 146
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Toplam"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemSpinEdit10
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "toplama"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "toplama", "{0:n2}")})
        Me.GridColumn1.UnboundDataType = GetType(Decimal)
        Me.GridColumn1.UnboundExpression = "[miqdar] * [qiymet]"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        '
        'RepositoryItemSpinEdit10
        '
        Me.RepositoryItemSpinEdit10.AutoHeight = False
        Me.RepositoryItemSpinEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit10.Name = "RepositoryItemSpinEdit10"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "menfetqiymet"
        Me.GridColumn4.FieldName = "menfetqiymet"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowShowHide = False
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'RepositoryItemSpinEdit8
        '
        Me.RepositoryItemSpinEdit8.AutoHeight = False
        Me.RepositoryItemSpinEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit8.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit8.EditFormat.FormatString = "n3"
        Me.RepositoryItemSpinEdit8.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit8.Mask.EditMask = "n2"
        Me.RepositoryItemSpinEdit8.Name = "RepositoryItemSpinEdit8"
        '
        'satisfaktura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 511)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "satisfaktura"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satış Faktura"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setalis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.QeydlerTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GorunenmeblegSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdcariSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdambarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarix1DateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarix1DateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
