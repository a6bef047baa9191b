<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qebzlercontrol
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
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
        Me.YeniAlışToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YeniAlışıQaytarmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KassalarArasiTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetallaraBaxmaqToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiyahınıYeniləToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüSaxlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SilməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QebzsiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setodemeler = New DorbeNia.setodemeler()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colkassaad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaimeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmedaxil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmexaric = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgorunenmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidherekettip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkassa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colodemetip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colteyinatad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.QebzsiyahiTableAdapter = New DorbeNia.setodemelerTableAdapters.qebzsiyahiTableAdapter()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.KassatoplamlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colkassaad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpr1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpr2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistifadeci1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.KassatoplamlarTableAdapter = New DorbeNia.setodemelerTableAdapters.KassatoplamlarTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.QebzsiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassatoplamlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Size = New System.Drawing.Size(874, 108)
        Me.PanelControl1.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 56)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 25)
        Me.LabelControl1.TabIndex = 134
        Me.LabelControl1.Text = "Axtarış"
        '
        'DateEdit1
        '
        Me.DateEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(495, 16)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.CalendarTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.DateEdit1.Properties.CalendarTimeProperties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DateEdit1.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "g"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.EditFormat.FormatString = "g"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.MaskSettings.Set("mask", "g")
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Size = New System.Drawing.Size(178, 30)
        Me.DateEdit1.TabIndex = 132
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(679, 16)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit2.Properties.CalendarTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.CalendarTimeProperties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DateEdit2.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Office2003
        Me.DateEdit2.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "g"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.EditFormat.FormatString = "g"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.MaskSettings.Set("mask", "g")
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Size = New System.Drawing.Size(178, 30)
        Me.DateEdit2.TabIndex = 133
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(577, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 30)
        Me.Button1.TabIndex = 129
        Me.Button1.Text = "Bu Gün"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Location = New System.Drawing.Point(782, 56)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 30)
        Me.Button6.TabIndex = 130
        Me.Button6.Text = ">>"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Location = New System.Drawing.Point(495, 56)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 30)
        Me.Button3.TabIndex = 131
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Location = New System.Drawing.Point(680, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 30)
        Me.Button5.TabIndex = 128
        Me.Button5.Text = "İnterval"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(92, 52)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(195, 34)
        Me.TextEdit1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.QebzsiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 108)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(874, 266)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniAlışToolStripMenuItem, Me.YeniAlışıQaytarmaToolStripMenuItem, Me.KassalarArasiTransferToolStripMenuItem, Me.DetallaraBaxmaqToolStripMenuItem, Me.SiyahınıYeniləToolStripMenuItem1, Me.GörünüşüSaxlaToolStripMenuItem, Me.SilməkToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(201, 158)
        '
        'YeniAlışToolStripMenuItem
        '
        Me.YeniAlışToolStripMenuItem.Name = "YeniAlışToolStripMenuItem"
        Me.YeniAlışToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.YeniAlışToolStripMenuItem.Text = "Kassaya Mədaxil"
        '
        'YeniAlışıQaytarmaToolStripMenuItem
        '
        Me.YeniAlışıQaytarmaToolStripMenuItem.Name = "YeniAlışıQaytarmaToolStripMenuItem"
        Me.YeniAlışıQaytarmaToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.YeniAlışıQaytarmaToolStripMenuItem.Text = "Sair Xərclərə Ödəniş"
        '
        'KassalarArasiTransferToolStripMenuItem
        '
        Me.KassalarArasiTransferToolStripMenuItem.Name = "KassalarArasiTransferToolStripMenuItem"
        Me.KassalarArasiTransferToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.KassalarArasiTransferToolStripMenuItem.Text = "Kassalar arası transfer"
        '
        'DetallaraBaxmaqToolStripMenuItem
        '
        Me.DetallaraBaxmaqToolStripMenuItem.Name = "DetallaraBaxmaqToolStripMenuItem"
        Me.DetallaraBaxmaqToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.DetallaraBaxmaqToolStripMenuItem.Text = "Detallara Baxmaq"
        '
        'SiyahınıYeniləToolStripMenuItem1
        '
        Me.SiyahınıYeniləToolStripMenuItem1.Name = "SiyahınıYeniləToolStripMenuItem1"
        Me.SiyahınıYeniləToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SiyahınıYeniləToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.SiyahınıYeniləToolStripMenuItem1.Text = "Siyahını Yenilə"
        '
        'GörünüşüSaxlaToolStripMenuItem
        '
        Me.GörünüşüSaxlaToolStripMenuItem.Name = "GörünüşüSaxlaToolStripMenuItem"
        Me.GörünüşüSaxlaToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.GörünüşüSaxlaToolStripMenuItem.Text = "Görünüşü Saxla"
        '
        'SilməkToolStripMenuItem
        '
        Me.SilməkToolStripMenuItem.Name = "SilməkToolStripMenuItem"
        Me.SilməkToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.SilməkToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SilməkToolStripMenuItem.Text = "Silmək"
        '
        'QebzsiyahiBindingSource
        '
        Me.QebzsiyahiBindingSource.DataMember = "qebzsiyahi"
        Me.QebzsiyahiBindingSource.DataSource = Me.Setodemeler
        '
        'Setodemeler
        '
        Me.Setodemeler.DataSetName = "setodemeler"
        Me.Setodemeler.Locale = New System.Globalization.CultureInfo("az-Latn-AZ")
        Me.Setodemeler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colkassaad, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colnomre, Me.colqaimeno, Me.colqeydler, Me.colmedaxil, Me.colmexaric, Me.colgorunenmebleg, Me.colidherekettip, Me.colidkassa, Me.colidcari, Me.colcariad, Me.colid, Me.colodemetip, Me.colteyinatad, Me.colidistifadeci, Me.GridColumn1, Me.GridColumn3, Me.GridColumn5, Me.GridColumn7})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.Columns.AddNewColumns = True
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colkassaad
        '
        Me.colkassaad.Caption = "Kassa"
        Me.colkassaad.FieldName = "kassaad"
        Me.colkassaad.Name = "colkassaad"
        Me.colkassaad.Visible = True
        Me.colkassaad.VisibleIndex = 1
        '
        'coltarix1
        '
        Me.coltarix1.Caption = "Tarix"
        Me.coltarix1.DisplayFormat.FormatString = "d"
        Me.coltarix1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.Visible = True
        Me.coltarix1.VisibleIndex = 7
        '
        'coltarix2
        '
        Me.coltarix2.Caption = "Tarix2"
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        Me.coltarix2.OptionsColumn.AllowShowHide = False
        '
        'colsaat
        '
        Me.colsaat.Caption = "Saat"
        Me.colsaat.DisplayFormat.FormatString = "t"
        Me.colsaat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.Visible = True
        Me.colsaat.VisibleIndex = 8
        '
        'colnomre
        '
        Me.colnomre.Caption = "Əməliyyat Nö"
        Me.colnomre.FieldName = "nomre"
        Me.colnomre.Name = "colnomre"
        Me.colnomre.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "nomre", "{0}")})
        Me.colnomre.Visible = True
        Me.colnomre.VisibleIndex = 5
        '
        'colqaimeno
        '
        Me.colqaimeno.Caption = "Qəbz Nö"
        Me.colqaimeno.FieldName = "qaimeno"
        Me.colqaimeno.Name = "colqaimeno"
        '
        'colqeydler
        '
        Me.colqeydler.Caption = "Qeydlər"
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'colmedaxil
        '
        Me.colmedaxil.AppearanceHeader.Options.UseTextOptions = True
        Me.colmedaxil.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colmedaxil.Caption = "Mədaxil"
        Me.colmedaxil.DisplayFormat.FormatString = "n2"
        Me.colmedaxil.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmedaxil.FieldName = "medaxil"
        Me.colmedaxil.Name = "colmedaxil"
        Me.colmedaxil.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "medaxil", "{0:0.##}")})
        '
        'colmexaric
        '
        Me.colmexaric.AppearanceHeader.Options.UseTextOptions = True
        Me.colmexaric.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colmexaric.Caption = "Məxaric"
        Me.colmexaric.DisplayFormat.FormatString = "n2"
        Me.colmexaric.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmexaric.FieldName = "mexaric"
        Me.colmexaric.Name = "colmexaric"
        Me.colmexaric.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mexaric", "{0:0.##}")})
        '
        'colgorunenmebleg
        '
        Me.colgorunenmebleg.AppearanceHeader.Options.UseTextOptions = True
        Me.colgorunenmebleg.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colgorunenmebleg.Caption = "Məbləğ"
        Me.colgorunenmebleg.DisplayFormat.FormatString = "n2"
        Me.colgorunenmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgorunenmebleg.FieldName = "gorunenmebleg"
        Me.colgorunenmebleg.Name = "colgorunenmebleg"
        Me.colgorunenmebleg.Visible = True
        Me.colgorunenmebleg.VisibleIndex = 9
        '
        'colidherekettip
        '
        Me.colidherekettip.FieldName = "idherekettip"
        Me.colidherekettip.Name = "colidherekettip"
        Me.colidherekettip.OptionsColumn.AllowShowHide = False
        '
        'colidkassa
        '
        Me.colidkassa.FieldName = "idkassa"
        Me.colidkassa.Name = "colidkassa"
        Me.colidkassa.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        Me.colidcari.OptionsColumn.AllowShowHide = False
        '
        'colcariad
        '
        Me.colcariad.Caption = "Cari hesab"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 3
        Me.colcariad.Width = 180
        '
        'colid
        '
        Me.colid.AppearanceCell.Options.UseTextOptions = True
        Me.colid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colodemetip
        '
        Me.colodemetip.Caption = "Ödəniş Tipi"
        Me.colodemetip.FieldName = "odemetip"
        Me.colodemetip.Name = "colodemetip"
        Me.colodemetip.Visible = True
        Me.colodemetip.VisibleIndex = 4
        '
        'colteyinatad
        '
        Me.colteyinatad.Caption = "Kateqoriyya"
        Me.colteyinatad.FieldName = "teyinatad"
        Me.colteyinatad.Name = "colteyinatad"
        '
        'colidistifadeci
        '
        Me.colidistifadeci.FieldName = "idistifadeci"
        Me.colidistifadeci.Name = "colidistifadeci"
        Me.colidistifadeci.OptionsColumn.AllowShowHide = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "İstifadəçi"
        Me.GridColumn1.FieldName = "istifadeci"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "idteyinat"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowShowHide = False
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "idqaime"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowShowHide = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Əməliyyat"
        Me.GridColumn7.FieldName = "herekettip"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'QebzsiyahiTableAdapter
        '
        Me.QebzsiyahiTableAdapter.ClearBeforeFill = True
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.KassatoplamlarBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Location = New System.Drawing.Point(0, 409)
        Me.GridControl2.LookAndFeel.SkinName = "WXI"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(874, 172)
        Me.GridControl2.TabIndex = 7
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'KassatoplamlarBindingSource
        '
        Me.KassatoplamlarBindingSource.DataMember = "Kassatoplamlar"
        Me.KassatoplamlarBindingSource.DataSource = Me.Setodemeler
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colkassaad1, Me.colExpr1, Me.colExpr2, Me.colistifadeci1, Me.GridColumn2, Me.GridColumn6})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView2.OptionsFilter.AllowFilterEditor = False
        Me.GridView2.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.GridView2.OptionsFind.AllowFindPanel = False
        Me.GridView2.OptionsFind.AllowMruItems = False
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 1
        '
        'colkassaad1
        '
        Me.colkassaad1.Caption = "Kassa"
        Me.colkassaad1.FieldName = "kassaad"
        Me.colkassaad1.Name = "colkassaad1"
        Me.colkassaad1.Visible = True
        Me.colkassaad1.VisibleIndex = 2
        Me.colkassaad1.Width = 146
        '
        'colExpr1
        '
        Me.colExpr1.Caption = "Mədaxil"
        Me.colExpr1.DisplayFormat.FormatString = "n2"
        Me.colExpr1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpr1.FieldName = "medaxil"
        Me.colExpr1.Name = "colExpr1"
        Me.colExpr1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "medaxil", "{0:0.##}")})
        Me.colExpr1.Visible = True
        Me.colExpr1.VisibleIndex = 3
        Me.colExpr1.Width = 135
        '
        'colExpr2
        '
        Me.colExpr2.Caption = "Məxaric"
        Me.colExpr2.DisplayFormat.FormatString = "n2"
        Me.colExpr2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpr2.FieldName = "mexaric"
        Me.colExpr2.Name = "colExpr2"
        Me.colExpr2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "mexaric", "{0:0.##}")})
        Me.colExpr2.Visible = True
        Me.colExpr2.VisibleIndex = 4
        Me.colExpr2.Width = 147
        '
        'colistifadeci1
        '
        Me.colistifadeci1.Caption = "İstifadəçi"
        Me.colistifadeci1.FieldName = "istifadeci"
        Me.colistifadeci1.Name = "colistifadeci1"
        Me.colistifadeci1.Visible = True
        Me.colistifadeci1.VisibleIndex = 0
        Me.colistifadeci1.Width = 117
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Yekun"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn2", "Toplam {0:0.##}")})
        Me.GridColumn2.UnboundExpression = "[medaxil] - [mexaric]"
        Me.GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 5
        Me.GridColumn2.Width = 146
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Ödəniş Növü"
        Me.GridColumn6.FieldName = "odemetip"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 129
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 374)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(874, 35)
        Me.PanelControl2.TabIndex = 8
        '
        'KassatoplamlarTableAdapter
        '
        Me.KassatoplamlarTableAdapter.ClearBeforeFill = True
        '
        'qebzlercontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "qebzlercontrol"
        Me.Size = New System.Drawing.Size(874, 581)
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
        CType(Me.QebzsiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassatoplamlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Setodemeler As DorbeNia.setodemeler
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents QebzsiyahiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QebzsiyahiTableAdapter As DorbeNia.setodemelerTableAdapters.qebzsiyahiTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents YeniAlışToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YeniAlışıQaytarmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SilməkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SiyahınıYeniləToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents KassatoplamlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colkassaad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpr1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpr2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistifadeci1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents KassatoplamlarTableAdapter As DorbeNia.setodemelerTableAdapters.KassatoplamlarTableAdapter
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents colkassaad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaimeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmedaxil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmexaric As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgorunenmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidherekettip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkassa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidcari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colodemetip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colteyinatad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents KassalarArasiTransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetallaraBaxmaqToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GörünüşüSaxlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

End Class
