<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Analizumumicari
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Analizumumicari))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CariumumihesabatpprocedurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Umumicarihesabat = New DorbeNia.Umumicarihesabat()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqrubad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunvan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colalis_olunub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlinan_qaytarilib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsatis_olunub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatilan_Qaytarilib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdenis_alinib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdenis_olunub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvvelden_Borcludur = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvvelden_Alacagi_Var = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.Cari_umumi_hesabat_pprocedurTableAdapter = New DorbeNia.UmumicarihesabatTableAdapters.cari_umumi_hesabat_pprocedurTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariumumihesabatpprocedurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Umumicarihesabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton7)
        Me.PanelControl1.Controls.Add(Me.SimpleButton6)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1020, 58)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Location = New System.Drawing.Point(921, 14)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(87, 29)
        Me.SimpleButton7.TabIndex = 5
        Me.SimpleButton7.Text = "Pdf yarad"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Location = New System.Drawing.Point(828, 14)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(87, 29)
        Me.SimpleButton6.TabIndex = 5
        Me.SimpleButton6.Text = "Excel yarad"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Location = New System.Drawing.Point(676, 13)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(87, 29)
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "Sıfır qalıqlar"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(22, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(117, 28)
        Me.DateEdit1.TabIndex = 0
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(532, 13)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(138, 29)
        Me.SimpleButton4.TabIndex = 3
        Me.SimpleButton4.Text = "Alacağı olanlar göstər"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(145, 12)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Size = New System.Drawing.Size(100, 28)
        Me.DateEdit2.TabIndex = 0
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(418, 13)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(108, 29)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Text = "Borclular Göstər"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(251, 13)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(62, 29)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Filtirle"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(319, 13)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(93, 29)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Hamısını göstər"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton8)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 58)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1020, 63)
        Me.PanelControl2.TabIndex = 1
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.Location = New System.Drawing.Point(921, 23)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(87, 29)
        Me.SimpleButton8.TabIndex = 6
        Me.SimpleButton8.Text = "Sütunlar"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(31, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 17)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CariumumihesabatpprocedurBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 121)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(1020, 480)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'CariumumihesabatpprocedurBindingSource
        '
        Me.CariumumihesabatpprocedurBindingSource.DataMember = "cari_umumi_hesabat_pprocedur"
        Me.CariumumihesabatpprocedurBindingSource.DataSource = Me.Umumicarihesabat
        '
        'Umumicarihesabat
        '
        Me.Umumicarihesabat.DataSetName = "Umumicarihesabat"
        Me.Umumicarihesabat.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidqrub, Me.colkodu, Me.colqrubad, Me.colcariad, Me.coladsoyad, Me.colfirma, Me.coltel1, Me.coltel2, Me.colemail1, Me.colemail2, Me.colunvan, Me.colqeydler, Me.colalis_olunub, Me.colAlinan_qaytarilib, Me.colsatis_olunub, Me.colSatilan_Qaytarilib, Me.colOdenis_alinib, Me.colOdenis_olunub, Me.colEvvelden_Borcludur, Me.colEvvelden_Alacagi_Var, Me.colqaliq})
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
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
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
        '
        'colqrubad
        '
        Me.colqrubad.Caption = "Qrubu"
        Me.colqrubad.FieldName = "qrubad"
        Me.colqrubad.Name = "colqrubad"
        '
        'colcariad
        '
        Me.colcariad.Caption = "Cari hesab"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cariad", "{0}")})
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 0
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Ad Soyad"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        '
        'colfirma
        '
        Me.colfirma.Caption = "Firma"
        Me.colfirma.FieldName = "firma"
        Me.colfirma.Name = "colfirma"
        '
        'coltel1
        '
        Me.coltel1.Caption = "Tel 1"
        Me.coltel1.FieldName = "tel1"
        Me.coltel1.Name = "coltel1"
        Me.coltel1.Visible = True
        Me.coltel1.VisibleIndex = 1
        '
        'coltel2
        '
        Me.coltel2.Caption = "Tel 2"
        Me.coltel2.FieldName = "tel2"
        Me.coltel2.Name = "coltel2"
        '
        'colemail1
        '
        Me.colemail1.Caption = "Email1"
        Me.colemail1.FieldName = "email1"
        Me.colemail1.Name = "colemail1"
        '
        'colemail2
        '
        Me.colemail2.Caption = "Email2"
        Me.colemail2.FieldName = "email2"
        Me.colemail2.Name = "colemail2"
        '
        'colunvan
        '
        Me.colunvan.Caption = "Ünvan"
        Me.colunvan.FieldName = "unvan"
        Me.colunvan.Name = "colunvan"
        '
        'colqeydler
        '
        Me.colqeydler.Caption = "Qeyd"
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'colalis_olunub
        '
        Me.colalis_olunub.Caption = "Alış olunub"
        Me.colalis_olunub.FieldName = "alis_olunub"
        Me.colalis_olunub.Name = "colalis_olunub"
        Me.colalis_olunub.Visible = True
        Me.colalis_olunub.VisibleIndex = 2
        '
        'colAlinan_qaytarilib
        '
        Me.colAlinan_qaytarilib.Caption = "Alış qaytarılıb"
        Me.colAlinan_qaytarilib.FieldName = "Alinan_qaytarilib"
        Me.colAlinan_qaytarilib.Name = "colAlinan_qaytarilib"
        Me.colAlinan_qaytarilib.Visible = True
        Me.colAlinan_qaytarilib.VisibleIndex = 3
        '
        'colsatis_olunub
        '
        Me.colsatis_olunub.Caption = "Satış olunub"
        Me.colsatis_olunub.FieldName = "satis_olunub"
        Me.colsatis_olunub.Name = "colsatis_olunub"
        Me.colsatis_olunub.Visible = True
        Me.colsatis_olunub.VisibleIndex = 4
        '
        'colSatilan_Qaytarilib
        '
        Me.colSatilan_Qaytarilib.Caption = "Satış qaytarılıb"
        Me.colSatilan_Qaytarilib.FieldName = "Satilan_Qaytarilib"
        Me.colSatilan_Qaytarilib.Name = "colSatilan_Qaytarilib"
        Me.colSatilan_Qaytarilib.Visible = True
        Me.colSatilan_Qaytarilib.VisibleIndex = 5
        '
        'colOdenis_alinib
        '
        Me.colOdenis_alinib.Caption = "Ödəmə alınıb"
        Me.colOdenis_alinib.FieldName = "Odenis_alinib"
        Me.colOdenis_alinib.Name = "colOdenis_alinib"
        Me.colOdenis_alinib.Visible = True
        Me.colOdenis_alinib.VisibleIndex = 6
        '
        'colOdenis_olunub
        '
        Me.colOdenis_olunub.Caption = "Ödəniş edilib"
        Me.colOdenis_olunub.FieldName = "Odenis_olunub"
        Me.colOdenis_olunub.Name = "colOdenis_olunub"
        Me.colOdenis_olunub.Visible = True
        Me.colOdenis_olunub.VisibleIndex = 7
        '
        'colEvvelden_Borcludur
        '
        Me.colEvvelden_Borcludur.Caption = "Əvvəldən borcludur"
        Me.colEvvelden_Borcludur.FieldName = "Evvelden_Borcludur"
        Me.colEvvelden_Borcludur.Name = "colEvvelden_Borcludur"
        Me.colEvvelden_Borcludur.Visible = True
        Me.colEvvelden_Borcludur.VisibleIndex = 8
        '
        'colEvvelden_Alacagi_Var
        '
        Me.colEvvelden_Alacagi_Var.Caption = "Əvvəldən alacqlıdır"
        Me.colEvvelden_Alacagi_Var.FieldName = "Evvelden_Alacagi_Var"
        Me.colEvvelden_Alacagi_Var.Name = "colEvvelden_Alacagi_Var"
        Me.colEvvelden_Alacagi_Var.Visible = True
        Me.colEvvelden_Alacagi_Var.VisibleIndex = 9
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Hesab qalıq"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qaliq", "{0:0.##}")})
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 10
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit2.ContextImageOptions.Image = CType(resources.GetObject("RepositoryItemButtonEdit2.ContextImageOptions.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        '
        'Cari_umumi_hesabat_pprocedurTableAdapter
        '
        Me.Cari_umumi_hesabat_pprocedurTableAdapter.ClearBeforeFill = True
        '
        'Analizumumicari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 601)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Office 2019 Colorful"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Analizumumicari"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariumumihesabatpprocedurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Umumicarihesabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CariumumihesabatpprocedurBindingSource As BindingSource
    Friend WithEvents Umumicarihesabat As Umumicarihesabat
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqrub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coladsoyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfirma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltel2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunvan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colalis_olunub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlinan_qaytarilib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsatis_olunub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdenis_alinib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdenis_olunub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvvelden_Borcludur As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvvelden_Alacagi_Var As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatilan_Qaytarilib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqrubad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Cari_umumi_hesabat_pprocedurTableAdapter As UmumicarihesabatTableAdapters.cari_umumi_hesabat_pprocedurTableAdapter
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton

End Class
