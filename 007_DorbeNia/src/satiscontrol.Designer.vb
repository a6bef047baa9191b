<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class satiscontrol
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniSatışFakturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatışıQaytarmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatışFakturaDüzəlişToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DüzəlişEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüSaxlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SilməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İmtinaSatışlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatissiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setsatis = New DorbeNia.setsatis()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colambarad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaimeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaimetipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledvtoplam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colyekunmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqaimetip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SatissiyahiTableAdapter = New DorbeNia.setsatisTableAdapters.SatissiyahiTableAdapter()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SatistoplamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colistifadeci1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsendirim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsedv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsyekun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colimebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliendirim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliyekun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coliedv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SatistoplamTableAdapter = New DorbeNia.setsatisTableAdapters.SatistoplamTableAdapter()
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.SelahiyetyukleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelahiyetyukleTableAdapter = New DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setistifadecilerTableAdapters.TableAdapterManager()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SatissiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setsatis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatistoplamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Controls.Add(Me.Button6)
        Me.PanelControl1.Controls.Add(Me.Button3)
        Me.PanelControl1.Controls.Add(Me.Button5)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(992, 98)
        Me.PanelControl1.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 48)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 21)
        Me.LabelControl1.TabIndex = 128
        Me.LabelControl1.Text = "Axtarış"
        '
        'DateEdit1
        '
        Me.DateEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(609, 13)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(178, 28)
        Me.DateEdit1.TabIndex = 126
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(793, 13)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Size = New System.Drawing.Size(178, 28)
        Me.DateEdit2.TabIndex = 127
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(706, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 30)
        Me.Button1.TabIndex = 123
        Me.Button1.Text = "Bu Gün"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Location = New System.Drawing.Point(895, 49)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(76, 30)
        Me.Button6.TabIndex = 124
        Me.Button6.Text = ">>"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Location = New System.Drawing.Point(609, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 30)
        Me.Button3.TabIndex = 125
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Location = New System.Drawing.Point(796, 49)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(93, 30)
        Me.Button5.TabIndex = 122
        Me.Button5.Text = "İnterval"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(89, 45)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(223, 28)
        Me.TextEdit1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.SatissiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 98)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(992, 304)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniSatışFakturaToolStripMenuItem, Me.SatışıQaytarmaToolStripMenuItem, Me.SatışFakturaDüzəlişToolStripMenuItem, Me.DüzəlişEtToolStripMenuItem, Me.SiyahınıYeniləToolStripMenuItem, Me.GörünüşüSaxlaToolStripMenuItem, Me.SilməkToolStripMenuItem, Me.İmtinaSatışlarToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(191, 180)
        '
        'YeniSatışFakturaToolStripMenuItem
        '
        Me.YeniSatışFakturaToolStripMenuItem.Name = "YeniSatışFakturaToolStripMenuItem"
        Me.YeniSatışFakturaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.YeniSatışFakturaToolStripMenuItem.Text = "Yeni Satış Faktura"
        '
        'SatışıQaytarmaToolStripMenuItem
        '
        Me.SatışıQaytarmaToolStripMenuItem.Name = "SatışıQaytarmaToolStripMenuItem"
        Me.SatışıQaytarmaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SatışıQaytarmaToolStripMenuItem.Text = "Satışı Qaytarma"
        '
        'SatışFakturaDüzəlişToolStripMenuItem
        '
        Me.SatışFakturaDüzəlişToolStripMenuItem.Name = "SatışFakturaDüzəlişToolStripMenuItem"
        Me.SatışFakturaDüzəlişToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SatışFakturaDüzəlişToolStripMenuItem.Text = "Satış Faktura Düzəliş"
        '
        'DüzəlişEtToolStripMenuItem
        '
        Me.DüzəlişEtToolStripMenuItem.Name = "DüzəlişEtToolStripMenuItem"
        Me.DüzəlişEtToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.DüzəlişEtToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DüzəlişEtToolStripMenuItem.Text = "Satış Detallar"
        '
        'SiyahınıYeniləToolStripMenuItem
        '
        Me.SiyahınıYeniləToolStripMenuItem.Name = "SiyahınıYeniləToolStripMenuItem"
        Me.SiyahınıYeniləToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SiyahınıYeniləToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SiyahınıYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'GörünüşüSaxlaToolStripMenuItem
        '
        Me.GörünüşüSaxlaToolStripMenuItem.Name = "GörünüşüSaxlaToolStripMenuItem"
        Me.GörünüşüSaxlaToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.GörünüşüSaxlaToolStripMenuItem.Text = "Görünüşü Saxla"
        '
        'SilməkToolStripMenuItem
        '
        Me.SilməkToolStripMenuItem.Name = "SilməkToolStripMenuItem"
        Me.SilməkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.SilməkToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SilməkToolStripMenuItem.Text = "Silmək"
        '
        'İmtinaSatışlarToolStripMenuItem
        '
        Me.İmtinaSatışlarToolStripMenuItem.Name = "İmtinaSatışlarToolStripMenuItem"
        Me.İmtinaSatışlarToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.İmtinaSatışlarToolStripMenuItem.Text = "İmtina Olunan Satışlar"
        '
        'SatissiyahiBindingSource
        '
        Me.SatissiyahiBindingSource.DataMember = "Satissiyahi"
        Me.SatissiyahiBindingSource.DataSource = Me.Setsatis
        '
        'Setsatis
        '
        Me.Setsatis.DataSetName = "setsatis"
        Me.Setsatis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colambarad, Me.colcariad, Me.colidambar, Me.colidcari, Me.coltarix1, Me.colsaat, Me.colmebleg, Me.colnomre, Me.colqaimeno, Me.colendirim, Me.colqaimetipi, Me.coledvtoplam, Me.colyekunmebleg, Me.colistifadeci, Me.colidqaimetip, Me.colidistifadeci, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.AppearanceCell.Options.UseTextOptions = True
        Me.colid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 67
        '
        'colambarad
        '
        Me.colambarad.Caption = "Ambar"
        Me.colambarad.FieldName = "ambarad"
        Me.colambarad.Name = "colambarad"
        Me.colambarad.Width = 67
        '
        'colcariad
        '
        Me.colcariad.Caption = "Firma"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 1
        Me.colcariad.Width = 67
        '
        'colidambar
        '
        Me.colidambar.FieldName = "idambar"
        Me.colidambar.Name = "colidambar"
        Me.colidambar.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        Me.colidcari.OptionsColumn.AllowShowHide = False
        '
        'coltarix1
        '
        Me.coltarix1.Caption = "Tarix"
        Me.coltarix1.DisplayFormat.FormatString = "d"
        Me.coltarix1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.Visible = True
        Me.coltarix1.VisibleIndex = 2
        Me.coltarix1.Width = 67
        '
        'colsaat
        '
        Me.colsaat.Caption = "Saat"
        Me.colsaat.DisplayFormat.FormatString = "t"
        Me.colsaat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.Visible = True
        Me.colsaat.VisibleIndex = 3
        Me.colsaat.Width = 67
        '
        'colmebleg
        '
        Me.colmebleg.AppearanceHeader.Options.UseTextOptions = True
        Me.colmebleg.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colmebleg.Caption = "Məbləğ"
        Me.colmebleg.DisplayFormat.FormatString = "n2"
        Me.colmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmebleg.FieldName = "mebleg"
        Me.colmebleg.Name = "colmebleg"
        Me.colmebleg.Visible = True
        Me.colmebleg.VisibleIndex = 4
        Me.colmebleg.Width = 67
        '
        'colnomre
        '
        Me.colnomre.Caption = "Əməliyyat Nö "
        Me.colnomre.FieldName = "nomre"
        Me.colnomre.Name = "colnomre"
        Me.colnomre.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nomre", "{0}")})
        Me.colnomre.Width = 149
        '
        'colqaimeno
        '
        Me.colqaimeno.Caption = "Faktura Nö"
        Me.colqaimeno.FieldName = "qaimeno"
        Me.colqaimeno.Name = "colqaimeno"
        Me.colqaimeno.Visible = True
        Me.colqaimeno.VisibleIndex = 5
        Me.colqaimeno.Width = 53
        '
        'colendirim
        '
        Me.colendirim.AppearanceHeader.Options.UseTextOptions = True
        Me.colendirim.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colendirim.Caption = "Endirim"
        Me.colendirim.DisplayFormat.FormatString = "n2"
        Me.colendirim.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirim.FieldName = "endirim"
        Me.colendirim.Name = "colendirim"
        Me.colendirim.Visible = True
        Me.colendirim.VisibleIndex = 6
        Me.colendirim.Width = 53
        '
        'colqaimetipi
        '
        Me.colqaimetipi.Caption = "Əməliyyat"
        Me.colqaimetipi.FieldName = "qaimetipi"
        Me.colqaimetipi.Name = "colqaimetipi"
        Me.colqaimetipi.Visible = True
        Me.colqaimetipi.VisibleIndex = 7
        Me.colqaimetipi.Width = 99
        '
        'coledvtoplam
        '
        Me.coledvtoplam.AppearanceHeader.Options.UseTextOptions = True
        Me.coledvtoplam.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.coledvtoplam.Caption = "Ədv Toplam"
        Me.coledvtoplam.DisplayFormat.FormatString = "n2"
        Me.coledvtoplam.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coledvtoplam.FieldName = "edvtoplam"
        Me.coledvtoplam.Name = "coledvtoplam"
        Me.coledvtoplam.Visible = True
        Me.coledvtoplam.VisibleIndex = 8
        Me.coledvtoplam.Width = 38
        '
        'colyekunmebleg
        '
        Me.colyekunmebleg.AppearanceHeader.Options.UseTextOptions = True
        Me.colyekunmebleg.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colyekunmebleg.Caption = "Yekun Məbləğ"
        Me.colyekunmebleg.DisplayFormat.FormatString = "n2"
        Me.colyekunmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colyekunmebleg.FieldName = "yekunmebleg"
        Me.colyekunmebleg.Name = "colyekunmebleg"
        Me.colyekunmebleg.Visible = True
        Me.colyekunmebleg.VisibleIndex = 9
        Me.colyekunmebleg.Width = 38
        '
        'colistifadeci
        '
        Me.colistifadeci.Caption = "İstifadəçi"
        Me.colistifadeci.FieldName = "istifadeci"
        Me.colistifadeci.Name = "colistifadeci"
        Me.colistifadeci.Width = 46
        '
        'colidqaimetip
        '
        Me.colidqaimetip.FieldName = "idqaimetip"
        Me.colidqaimetip.Name = "colidqaimetip"
        Me.colidqaimetip.OptionsColumn.AllowShowHide = False
        '
        'colidistifadeci
        '
        Me.colidistifadeci.FieldName = "idistifadeci"
        Me.colidistifadeci.Name = "colidistifadeci"
        Me.colidistifadeci.OptionsColumn.AllowShowHide = False
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn2.Caption = "Bonus Ödəmə"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "bonusodeme"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.Caption = "Nağd Ödəmə"
        Me.GridColumn3.DisplayFormat.FormatString = "n2"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn3.FieldName = "nagdodeme"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 10
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "Kart Ödəmə"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "kreditodeme"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 11
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Kredit"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "kredit"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.FieldName = "satistipid"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowShowHide = False
        '
        'SatissiyahiTableAdapter
        '
        Me.SatissiyahiTableAdapter.ClearBeforeFill = True
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SatistoplamBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Location = New System.Drawing.Point(0, 427)
        Me.GridControl2.LookAndFeel.SkinName = "WXI"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(992, 176)
        Me.GridControl2.TabIndex = 7
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'SatistoplamBindingSource
        '
        Me.SatistoplamBindingSource.DataMember = "Satistoplam"
        Me.SatistoplamBindingSource.DataSource = Me.Setsatis
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseTextOptions = True
        Me.GridView2.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colistifadeci1, Me.colsmebleg, Me.colsendirim, Me.colsedv, Me.colsyekun, Me.colimebleg, Me.coliendirim, Me.coliyekun, Me.coliedv, Me.GridColumn1})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoSelectAllInEditor = False
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView2.OptionsFind.AllowFindPanel = False
        Me.GridView2.OptionsLayout.StoreFormatRules = True
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsMenu.ShowAutoFilterRowItem = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colistifadeci1
        '
        Me.colistifadeci1.Caption = "İstifadəçi"
        Me.colistifadeci1.FieldName = "istifadeci"
        Me.colistifadeci1.Name = "colistifadeci1"
        Me.colistifadeci1.Visible = True
        Me.colistifadeci1.VisibleIndex = 0
        '
        'colsmebleg
        '
        Me.colsmebleg.Caption = "Satış Məbləğ"
        Me.colsmebleg.DisplayFormat.FormatString = "n2"
        Me.colsmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsmebleg.FieldName = "smebleg"
        Me.colsmebleg.Name = "colsmebleg"
        Me.colsmebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "smebleg", "{0:n2}")})
        Me.colsmebleg.Visible = True
        Me.colsmebleg.VisibleIndex = 1
        '
        'colsendirim
        '
        Me.colsendirim.Caption = "Satış Endirim"
        Me.colsendirim.DisplayFormat.FormatString = "n2"
        Me.colsendirim.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsendirim.FieldName = "sendirim"
        Me.colsendirim.Name = "colsendirim"
        Me.colsendirim.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "sendirim", "{0:n2}")})
        Me.colsendirim.Visible = True
        Me.colsendirim.VisibleIndex = 2
        '
        'colsedv
        '
        Me.colsedv.Caption = "Ədv Toplam"
        Me.colsedv.DisplayFormat.FormatString = "n2"
        Me.colsedv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsedv.FieldName = "sedv"
        Me.colsedv.Name = "colsedv"
        Me.colsedv.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "sedv", "{0:n2}")})
        Me.colsedv.Visible = True
        Me.colsedv.VisibleIndex = 3
        '
        'colsyekun
        '
        Me.colsyekun.Caption = "Satış Yekunu"
        Me.colsyekun.DisplayFormat.FormatString = "n2"
        Me.colsyekun.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsyekun.FieldName = "syekun"
        Me.colsyekun.Name = "colsyekun"
        Me.colsyekun.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "syekun", "{0:n2}")})
        Me.colsyekun.Visible = True
        Me.colsyekun.VisibleIndex = 4
        '
        'colimebleg
        '
        Me.colimebleg.Caption = "İadə Məbləği"
        Me.colimebleg.DisplayFormat.FormatString = "n2"
        Me.colimebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colimebleg.FieldName = "imebleg"
        Me.colimebleg.Name = "colimebleg"
        Me.colimebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "imebleg", "{0:n2}")})
        Me.colimebleg.Visible = True
        Me.colimebleg.VisibleIndex = 5
        '
        'coliendirim
        '
        Me.coliendirim.Caption = "İadə Endirim"
        Me.coliendirim.DisplayFormat.FormatString = "n2"
        Me.coliendirim.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coliendirim.FieldName = "iendirim"
        Me.coliendirim.Name = "coliendirim"
        Me.coliendirim.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "iendirim", "{0:n2}")})
        Me.coliendirim.Visible = True
        Me.coliendirim.VisibleIndex = 6
        '
        'coliyekun
        '
        Me.coliyekun.Caption = "İadə Yekun"
        Me.coliyekun.DisplayFormat.FormatString = "n2"
        Me.coliyekun.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coliyekun.FieldName = "iyekun"
        Me.coliyekun.Name = "coliyekun"
        Me.coliyekun.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "iyekun", "{0:n2}")})
        Me.coliyekun.Visible = True
        Me.coliyekun.VisibleIndex = 7
        '
        'coliedv
        '
        Me.coliedv.Caption = "İadə Ədv"
        Me.coliedv.DisplayFormat.FormatString = "n2"
        Me.coliedv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coliedv.FieldName = "iedv"
        Me.coliedv.Name = "coliedv"
        Me.coliedv.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "iedv", "{0:n2}")})
        Me.coliedv.Visible = True
        Me.coliedv.VisibleIndex = 8
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Yekun Cəm"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn1", "{0:n2}")})
        Me.GridColumn1.UnboundExpression = "[syekun] - [iyekun]"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 9
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 402)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(992, 25)
        Me.PanelControl2.TabIndex = 8
        '
        'SatistoplamTableAdapter
        '
        Me.SatistoplamTableAdapter.ClearBeforeFill = True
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
        'satiscontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "satiscontrol"
        Me.Size = New System.Drawing.Size(992, 603)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.SatissiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setsatis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatistoplamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Button1 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colambarad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidambar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidcari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaimeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaimetipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledvtoplam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colyekunmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqaimetip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents DüzəlişEtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GörünüşüSaxlaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SilməkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SatışıQaytarmaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SatissiyahiBindingSource As BindingSource
    Friend WithEvents Setsatis As setsatis
    Friend WithEvents SatissiyahiTableAdapter As setsatisTableAdapters.SatissiyahiTableAdapter
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SatistoplamBindingSource As BindingSource
    Friend WithEvents colistifadeci1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsendirim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsedv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsyekun As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colimebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coliendirim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coliyekun As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coliedv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SatistoplamTableAdapter As setsatisTableAdapters.SatistoplamTableAdapter
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents İmtinaSatışlarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Setistifadeciler As setistifadeciler
    Friend WithEvents SelahiyetyukleBindingSource As BindingSource
    Friend WithEvents SelahiyetyukleTableAdapter As setistifadecilerTableAdapters.SelahiyetyukleTableAdapter
    Friend WithEvents TableAdapterManager As setistifadecilerTableAdapters.TableAdapterManager
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SatışFakturaDüzəlişToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents YeniSatışFakturaToolStripMenuItem As ToolStripMenuItem
End Class
