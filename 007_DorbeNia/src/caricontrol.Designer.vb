<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class caricontrol
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(caricontrol))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniCariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DəyişdirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SilməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HərəkətlərinəBaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüÇapEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüSaxlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MədaxilToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖdənişEtməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelYaradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CarisiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setcariler = New DorbeNia.setcariler()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunvan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqrubad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CarisiyahiTableAdapter = New DorbeNia.setcarilerTableAdapters.CarisiyahiTableAdapter()
        Me.HereketlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HereketlerTableAdapter = New DorbeNia.setcarilerTableAdapters.hereketlerTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setcarilerTableAdapters.TableAdapterManager()
        Me.ÜmumiCarilerHesabatıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setcariler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HereketlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(884, 68)
        Me.PanelControl1.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(23, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 21)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(97, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(215, 28)
        Me.TextEdit1.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.CarisiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 68)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(884, 520)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniCariToolStripMenuItem, Me.DəyişdirToolStripMenuItem, Me.SilməkToolStripMenuItem, Me.HərəkətlərinəBaxToolStripMenuItem, Me.GörünüşüÇapEtToolStripMenuItem, Me.SiyahınıYeniləToolStripMenuItem, Me.GörünüşüSaxlaToolStripMenuItem, Me.MədaxilToolStripMenuItem1, Me.ÖdənişEtməkToolStripMenuItem, Me.ExcelYaradToolStripMenuItem, Me.ÜmumiCarilerHesabatıToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(197, 268)
        '
        'YeniCariToolStripMenuItem
        '
        Me.YeniCariToolStripMenuItem.Name = "YeniCariToolStripMenuItem"
        Me.YeniCariToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.YeniCariToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.YeniCariToolStripMenuItem.Text = "Yeni Cari"
        '
        'DəyişdirToolStripMenuItem
        '
        Me.DəyişdirToolStripMenuItem.Name = "DəyişdirToolStripMenuItem"
        Me.DəyişdirToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.DəyişdirToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DəyişdirToolStripMenuItem.Text = "Düzəliş Et"
        '
        'SilməkToolStripMenuItem
        '
        Me.SilməkToolStripMenuItem.Name = "SilməkToolStripMenuItem"
        Me.SilməkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.SilməkToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SilməkToolStripMenuItem.Text = "Silmək"
        '
        'HərəkətlərinəBaxToolStripMenuItem
        '
        Me.HərəkətlərinəBaxToolStripMenuItem.Name = "HərəkətlərinəBaxToolStripMenuItem"
        Me.HərəkətlərinəBaxToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.HərəkətlərinəBaxToolStripMenuItem.Text = "Cari Hərəkətlər"
        '
        'GörünüşüÇapEtToolStripMenuItem
        '
        Me.GörünüşüÇapEtToolStripMenuItem.Name = "GörünüşüÇapEtToolStripMenuItem"
        Me.GörünüşüÇapEtToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.GörünüşüÇapEtToolStripMenuItem.Text = "Görünüşü Çap Et"
        '
        'SiyahınıYeniləToolStripMenuItem
        '
        Me.SiyahınıYeniləToolStripMenuItem.Name = "SiyahınıYeniləToolStripMenuItem"
        Me.SiyahınıYeniləToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SiyahınıYeniləToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SiyahınıYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'GörünüşüSaxlaToolStripMenuItem
        '
        Me.GörünüşüSaxlaToolStripMenuItem.Name = "GörünüşüSaxlaToolStripMenuItem"
        Me.GörünüşüSaxlaToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.GörünüşüSaxlaToolStripMenuItem.Text = "Görünüşü Saxla"
        '
        'MədaxilToolStripMenuItem1
        '
        Me.MədaxilToolStripMenuItem1.Name = "MədaxilToolStripMenuItem1"
        Me.MədaxilToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.MədaxilToolStripMenuItem1.Text = "Ödəniş Almaq"
        '
        'ÖdənişEtməkToolStripMenuItem
        '
        Me.ÖdənişEtməkToolStripMenuItem.Name = "ÖdənişEtməkToolStripMenuItem"
        Me.ÖdənişEtməkToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ÖdənişEtməkToolStripMenuItem.Text = "Ödəniş Etmək"
        '
        'ExcelYaradToolStripMenuItem
        '
        Me.ExcelYaradToolStripMenuItem.Name = "ExcelYaradToolStripMenuItem"
        Me.ExcelYaradToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ExcelYaradToolStripMenuItem.Text = "Excel Yarad"
        '
        'CarisiyahiBindingSource
        '
        Me.CarisiyahiBindingSource.DataMember = "Carisiyahi"
        Me.CarisiyahiBindingSource.DataSource = Me.Setcariler
        '
        'Setcariler
        '
        Me.Setcariler.DataSetName = "setcariler"
        Me.Setcariler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidqrub, Me.colkodu, Me.colcariad, Me.coladsoyad, Me.colfirma, Me.coltel1, Me.coltel2, Me.colemail1, Me.colunvan, Me.colqeydler, Me.colaktiv, Me.colqrubad, Me.colqaliq})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colidqrub
        '
        Me.colidqrub.FieldName = "idqrub"
        Me.colidqrub.Name = "colidqrub"
        Me.colidqrub.OptionsColumn.AllowShowHide = False
        '
        'colkodu
        '
        Me.colkodu.Caption = "Kodu"
        Me.colkodu.FieldName = "kodu"
        Me.colkodu.Name = "colkodu"
        Me.colkodu.Visible = True
        Me.colkodu.VisibleIndex = 1
        '
        'colcariad
        '
        Me.colcariad.Caption = "Cari Hesab"
        Me.colcariad.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colcariad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cariad", "{0}")})
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 2
        '
        'RepositoryItemButtonEdit1
        '
        EditorButtonImageOptions1.Image = CType(resources.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        EditorButtonImageOptions1.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, True, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit1.ContextImageOptions.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.ContextImageOptions.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Ad Soyadı"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        Me.coladsoyad.Visible = True
        Me.coladsoyad.VisibleIndex = 3
        '
        'colfirma
        '
        Me.colfirma.Caption = "Firma"
        Me.colfirma.FieldName = "firma"
        Me.colfirma.Name = "colfirma"
        Me.colfirma.Visible = True
        Me.colfirma.VisibleIndex = 4
        '
        'coltel1
        '
        Me.coltel1.Caption = "1 Tel"
        Me.coltel1.FieldName = "tel1"
        Me.coltel1.Name = "coltel1"
        Me.coltel1.Visible = True
        Me.coltel1.VisibleIndex = 5
        '
        'coltel2
        '
        Me.coltel2.Caption = "2 Tel"
        Me.coltel2.FieldName = "tel2"
        Me.coltel2.Name = "coltel2"
        '
        'colemail1
        '
        Me.colemail1.Caption = "1 Email"
        Me.colemail1.FieldName = "email1"
        Me.colemail1.Name = "colemail1"
        '
        'colunvan
        '
        Me.colunvan.Caption = "Ünvan"
        Me.colunvan.FieldName = "unvan"
        Me.colunvan.Name = "colunvan"
        Me.colunvan.Visible = True
        Me.colunvan.VisibleIndex = 6
        '
        'colqeydler
        '
        Me.colqeydler.Caption = "Qeydlər"
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'colaktiv
        '
        Me.colaktiv.Caption = "Aktiv/Passiv"
        Me.colaktiv.FieldName = "aktiv"
        Me.colaktiv.Name = "colaktiv"
        '
        'colqrubad
        '
        Me.colqrubad.Caption = "Qrubu"
        Me.colqrubad.FieldName = "qrubad"
        Me.colqrubad.Name = "colqrubad"
        '
        'colqaliq
        '
        Me.colqaliq.AppearanceHeader.Options.UseTextOptions = True
        Me.colqaliq.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqaliq.Caption = "Hesab Qalıq"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qaliq", "{0:0.##}")})
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 7
        '
        'CarisiyahiTableAdapter
        '
        Me.CarisiyahiTableAdapter.ClearBeforeFill = True
        '
        'HereketlerBindingSource
        '
        Me.HereketlerBindingSource.DataMember = "hereketler"
        Me.HereketlerBindingSource.DataSource = Me.Setcariler
        '
        'HereketlerTableAdapter
        '
        Me.HereketlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.cariqrublarTableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Me.HereketlerTableAdapter
        Me.TableAdapterManager.SaticilarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setcarilerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ÜmumiCarilerHesabatıToolStripMenuItem
        '
        Me.ÜmumiCarilerHesabatıToolStripMenuItem.Name = "ÜmumiCarilerHesabatıToolStripMenuItem"
        Me.ÜmumiCarilerHesabatıToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ÜmumiCarilerHesabatıToolStripMenuItem.Text = "Ümumi cariler hesabatı"
        '
        'caricontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "caricontrol"
        Me.Size = New System.Drawing.Size(884, 588)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setcariler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HereketlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Setcariler As DorbeNia.setcariler
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqrub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coladsoyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltel2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunvan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqrubad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents YeniCariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DəyişdirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilməkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CarisiyahiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarisiyahiTableAdapter As DorbeNia.setcarilerTableAdapters.CarisiyahiTableAdapter
    Friend WithEvents HereketlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HereketlerTableAdapter As DorbeNia.setcarilerTableAdapters.hereketlerTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setcarilerTableAdapters.TableAdapterManager
    Friend WithEvents ExcelYaradToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünüşüÇapEtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünüşüSaxlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HərəkətlərinəBaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖdənişEtməkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MədaxilToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents ÜmumiCarilerHesabatıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
