<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class alislarcontrol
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
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniAlışToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YeniAlışıQaytarmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DüzəlişEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüSaxlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SilməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlissiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setalis = New DorbeNia.setalis()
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
        Me.AlissiyahiTableAdapter = New DorbeNia.setalisTableAdapters.AlissiyahiTableAdapter()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.SelahiyetyukleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelahiyetyukleTableAdapter = New DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setistifadecilerTableAdapters.TableAdapterManager()
        Me.MalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalhereketTableAdapter = New DorbeNia.setalisTableAdapters.malhereketTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.AlissiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setalis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Controls.Add(Me.Button6)
        Me.PanelControl1.Controls.Add(Me.Button3)
        Me.PanelControl1.Controls.Add(Me.Button5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(979, 87)
        Me.PanelControl1.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 25)
        Me.LabelControl1.TabIndex = 141
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(98, 36)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(195, 28)
        Me.TextEdit1.TabIndex = 140
        '
        'DateEdit1
        '
        Me.DateEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(641, 14)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.CalendarTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.DateEdit1.Properties.CalendarTimeProperties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.DateEdit1.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.DateEdit1.Properties.EditFormat.FormatString = "g"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.MaskSettings.Set("mask", "d")
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Size = New System.Drawing.Size(165, 26)
        Me.DateEdit1.TabIndex = 138
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(812, 14)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit2.Properties.CalendarTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.CalendarTimeProperties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.DateEdit2.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.DateEdit2.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.DateEdit2.Properties.EditFormat.FormatString = "g"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.MaskSettings.Set("mask", "d")
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Size = New System.Drawing.Size(157, 26)
        Me.DateEdit2.TabIndex = 139
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(723, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 30)
        Me.Button1.TabIndex = 135
        Me.Button1.Text = "Bu Gün"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Location = New System.Drawing.Point(894, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 30)
        Me.Button6.TabIndex = 136
        Me.Button6.Text = ">>"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Location = New System.Drawing.Point(641, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 30)
        Me.Button3.TabIndex = 137
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Location = New System.Drawing.Point(812, 50)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(76, 30)
        Me.Button5.TabIndex = 134
        Me.Button5.Text = "İnterval"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.AlissiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 87)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(979, 515)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniAlışToolStripMenuItem, Me.YeniAlışıQaytarmaToolStripMenuItem, Me.DüzəlişEtToolStripMenuItem, Me.SiyahınıYeniləToolStripMenuItem, Me.GörünüşüSaxlaToolStripMenuItem, Me.SilməkToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(169, 136)
        '
        'YeniAlışToolStripMenuItem
        '
        Me.YeniAlışToolStripMenuItem.Name = "YeniAlışToolStripMenuItem"
        Me.YeniAlışToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.YeniAlışToolStripMenuItem.Text = "Yeni Alış"
        '
        'YeniAlışıQaytarmaToolStripMenuItem
        '
        Me.YeniAlışıQaytarmaToolStripMenuItem.Name = "YeniAlışıQaytarmaToolStripMenuItem"
        Me.YeniAlışıQaytarmaToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.YeniAlışıQaytarmaToolStripMenuItem.Text = "Alışı Qaytarma"
        '
        'DüzəlişEtToolStripMenuItem
        '
        Me.DüzəlişEtToolStripMenuItem.Name = "DüzəlişEtToolStripMenuItem"
        Me.DüzəlişEtToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.DüzəlişEtToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DüzəlişEtToolStripMenuItem.Text = "Düzəliş Et"
        '
        'SiyahınıYeniləToolStripMenuItem
        '
        Me.SiyahınıYeniləToolStripMenuItem.Name = "SiyahınıYeniləToolStripMenuItem"
        Me.SiyahınıYeniləToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SiyahınıYeniləToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SiyahınıYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'GörünüşüSaxlaToolStripMenuItem
        '
        Me.GörünüşüSaxlaToolStripMenuItem.Name = "GörünüşüSaxlaToolStripMenuItem"
        Me.GörünüşüSaxlaToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.GörünüşüSaxlaToolStripMenuItem.Text = "Görünüşü Saxla"
        '
        'SilməkToolStripMenuItem
        '
        Me.SilməkToolStripMenuItem.Name = "SilməkToolStripMenuItem"
        Me.SilməkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.SilməkToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SilməkToolStripMenuItem.Text = "Silmək"
        '
        'AlissiyahiBindingSource
        '
        Me.AlissiyahiBindingSource.DataMember = "Alissiyahi"
        Me.AlissiyahiBindingSource.DataSource = Me.Setalis
        '
        'Setalis
        '
        Me.Setalis.DataSetName = "setalis"
        Me.Setalis.Locale = New System.Globalization.CultureInfo("")
        Me.Setalis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colambarad, Me.colcariad, Me.colidambar, Me.colidcari, Me.coltarix1, Me.colsaat, Me.colmebleg, Me.colnomre, Me.colqaimeno, Me.colendirim, Me.colqaimetipi, Me.coledvtoplam, Me.colyekunmebleg, Me.colistifadeci, Me.colidqaimetip, Me.colidistifadeci})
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
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.AppearanceCell.Options.UseTextOptions = True
        Me.colid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 78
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
        Me.colcariad.VisibleIndex = 4
        Me.colcariad.Width = 82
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
        Me.coltarix1.VisibleIndex = 5
        Me.coltarix1.Width = 82
        '
        'colsaat
        '
        Me.colsaat.Caption = "Saat"
        Me.colsaat.DisplayFormat.FormatString = "t"
        Me.colsaat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.Visible = True
        Me.colsaat.VisibleIndex = 6
        Me.colsaat.Width = 82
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
        Me.colmebleg.VisibleIndex = 7
        Me.colmebleg.Width = 78
        '
        'colnomre
        '
        Me.colnomre.Caption = "Əməliyyat Nö "
        Me.colnomre.FieldName = "nomre"
        Me.colnomre.Name = "colnomre"
        Me.colnomre.Visible = True
        Me.colnomre.VisibleIndex = 2
        Me.colnomre.Width = 102
        '
        'colqaimeno
        '
        Me.colqaimeno.Caption = "Faktura Nö"
        Me.colqaimeno.FieldName = "qaimeno"
        Me.colqaimeno.Name = "colqaimeno"
        Me.colqaimeno.Visible = True
        Me.colqaimeno.VisibleIndex = 3
        Me.colqaimeno.Width = 69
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
        Me.colendirim.VisibleIndex = 8
        Me.colendirim.Width = 62
        '
        'colqaimetipi
        '
        Me.colqaimetipi.Caption = "Əməliyyat"
        Me.colqaimetipi.FieldName = "qaimetipi"
        Me.colqaimetipi.Name = "colqaimetipi"
        Me.colqaimetipi.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "qaimetipi", "{0}")})
        Me.colqaimetipi.Visible = True
        Me.colqaimetipi.VisibleIndex = 1
        Me.colqaimetipi.Width = 97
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
        Me.coledvtoplam.VisibleIndex = 9
        Me.coledvtoplam.Width = 60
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
        Me.colyekunmebleg.VisibleIndex = 10
        Me.colyekunmebleg.Width = 71
        '
        'colistifadeci
        '
        Me.colistifadeci.Caption = "İstifadəçi"
        Me.colistifadeci.FieldName = "istifadeci"
        Me.colistifadeci.Name = "colistifadeci"
        Me.colistifadeci.Width = 73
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
        'AlissiyahiTableAdapter
        '
        Me.AlissiyahiTableAdapter.ClearBeforeFill = True
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(979, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 602)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(979, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 602)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(979, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 602)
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
        'MalhereketBindingSource
        '
        Me.MalhereketBindingSource.DataMember = "malhereket"
        Me.MalhereketBindingSource.DataSource = Me.Setalis
        '
        'MalhereketTableAdapter
        '
        Me.MalhereketTableAdapter.ClearBeforeFill = True
        '
        'alislarcontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "alislarcontrol"
        Me.Size = New System.Drawing.Size(979, 602)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.AlissiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setalis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetyukleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AlissiyahiBindingSource As BindingSource
    Friend WithEvents Setalis As DorbeNia.setalis
    Friend WithEvents AlissiyahiTableAdapter As DorbeNia.setalisTableAdapters.AlissiyahiTableAdapter
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents YeniAlışToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YeniAlışıQaytarmaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colambarad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents GörünüşüSaxlaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DüzəlişEtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SilməkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Setistifadeciler As DorbeNia.setistifadeciler
    Friend WithEvents SelahiyetyukleBindingSource As BindingSource
    Friend WithEvents SelahiyetyukleTableAdapter As DorbeNia.setistifadecilerTableAdapters.SelahiyetyukleTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setistifadecilerTableAdapters.TableAdapterManager
    Friend WithEvents MalhereketBindingSource As BindingSource
    Friend WithEvents MalhereketTableAdapter As DorbeNia.setalisTableAdapters.malhereketTableAdapter
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Button1 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
End Class
