<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Silinensenedler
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
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue9 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SilinenhereketlersilinensatislarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SilinenhereketlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Set_silinensenedler = New DorbeNia.set_silinensenedler()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqaime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgirenqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixanqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsatici = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidhereket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqaime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidherekettip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidteyinat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmedaxil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmexaric = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgorunenmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkassa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidodeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTimeEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.colqaimeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsilinmesaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colherekettip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SilinenhereketlerTableAdapter = New DorbeNia.set_silinensenedlerTableAdapters.silinenhereketlerTableAdapter()
        Me.SilinensatislarTableAdapter = New DorbeNia.set_silinensenedlerTableAdapters.silinensatislarTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenhereketlersilinensatislarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenhereketlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Set_silinensenedler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormAssistant1
        '
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(935, 90)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(273, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(187, 16)
        Me.LabelControl1.TabIndex = 134
        Me.LabelControl1.Text = "Silinən Alış Satış Sənədləri"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(27, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(107, 20)
        Me.DateEdit1.TabIndex = 132
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(140, 12)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Size = New System.Drawing.Size(104, 20)
        Me.DateEdit2.TabIndex = 133
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(27, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(217, 22)
        Me.Button1.TabIndex = 129
        Me.Button1.Text = "İnterval"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 90)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.24242!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.75758!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(935, 506)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SilinenhereketlersilinensatislarBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(3, 125)
        Me.GridControl2.LookAndFeel.SkinName = "The Bezier"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(929, 378)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'SilinenhereketlersilinensatislarBindingSource
        '
        Me.SilinenhereketlersilinensatislarBindingSource.DataMember = "silinenhereketler_silinensatislar"
        Me.SilinenhereketlersilinensatislarBindingSource.DataSource = Me.SilinenhereketlerBindingSource
        '
        'SilinenhereketlerBindingSource
        '
        Me.SilinenhereketlerBindingSource.DataMember = "silinenhereketler"
        Me.SilinenhereketlerBindingSource.DataSource = Me.Set_silinensenedler
        '
        'Set_silinensenedler
        '
        Me.Set_silinensenedler.DataSetName = "set_silinensenedler"
        Me.Set_silinensenedler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid1, Me.colidqaime1, Me.colidmal, Me.colgiren, Me.colcixan, Me.colgirenqiymet, Me.colcixanqiymet, Me.colmiqdar, Me.colqiymet, Me.colsatici, Me.colmehsul, Me.colbarkod, Me.cololcu})
        GridFormatRule5.Name = "Format0"
        FormatConditionRuleValue5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(107, Byte), Integer))
        FormatConditionRuleValue5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue5.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue5.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue5.Appearance.Options.UseFont = True
        FormatConditionRuleValue5.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue5.PredefinedName = "Red Fill"
        FormatConditionRuleValue5.Value1 = New Decimal(New Integer() {1, 0, 0, 0})
        GridFormatRule5.Rule = FormatConditionRuleValue5
        GridFormatRule6.Name = "Format1"
        FormatConditionRuleValue6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(49, Byte), Integer))
        FormatConditionRuleValue6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue6.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue6.Appearance.Options.UseFont = True
        FormatConditionRuleValue6.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue6.PredefinedName = "Strikeout Text"
        FormatConditionRuleValue6.Value1 = New Decimal(New Integer() {1, 0, 0, 0})
        GridFormatRule6.Rule = FormatConditionRuleValue6
        GridFormatRule7.Name = "Format2"
        FormatConditionRuleValue7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(90, Byte), Integer))
        FormatConditionRuleValue7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue7.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue7.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue7.Appearance.Options.UseFont = True
        FormatConditionRuleValue7.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Less
        FormatConditionRuleValue7.PredefinedName = "Red Fill"
        FormatConditionRuleValue7.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule7.Rule = FormatConditionRuleValue7
        Me.GridView2.FormatRules.Add(GridFormatRule5)
        Me.GridView2.FormatRules.Add(GridFormatRule6)
        Me.GridView2.FormatRules.Add(GridFormatRule7)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView2.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsFind.AllowFindPanel = False
        Me.GridView2.OptionsFind.FindDelay = 100000
        Me.GridView2.OptionsFind.FindFilterColumns = "mehsul;barkod;kod"
        Me.GridView2.OptionsFind.ShowClearButton = False
        Me.GridView2.OptionsFind.ShowCloseButton = False
        Me.GridView2.OptionsFind.ShowFindButton = False
        Me.GridView2.OptionsFind.ShowSearchNavButtons = False
        Me.GridView2.OptionsLayout.StoreAllOptions = True
        Me.GridView2.OptionsLayout.StoreFormatRules = True
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsMenu.EnableGroupRowMenu = True
        Me.GridView2.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView2.OptionsMenu.ShowFooterItem = True
        Me.GridView2.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView2.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupedColumns = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colid1
        '
        Me.colid1.FieldName = "id"
        Me.colid1.Name = "colid1"
        Me.colid1.Visible = True
        Me.colid1.VisibleIndex = 0
        Me.colid1.Width = 57
        '
        'colidqaime1
        '
        Me.colidqaime1.FieldName = "idqaime"
        Me.colidqaime1.Name = "colidqaime1"
        '
        'colidmal
        '
        Me.colidmal.FieldName = "idmal"
        Me.colidmal.Name = "colidmal"
        '
        'colgiren
        '
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        '
        'colcixan
        '
        Me.colcixan.FieldName = "cixan"
        Me.colcixan.Name = "colcixan"
        '
        'colgirenqiymet
        '
        Me.colgirenqiymet.FieldName = "girenqiymet"
        Me.colgirenqiymet.Name = "colgirenqiymet"
        '
        'colcixanqiymet
        '
        Me.colcixanqiymet.FieldName = "cixanqiymet"
        Me.colcixanqiymet.Name = "colcixanqiymet"
        '
        'colmiqdar
        '
        Me.colmiqdar.Caption = "Miqdar"
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        Me.colmiqdar.Visible = True
        Me.colmiqdar.VisibleIndex = 3
        Me.colmiqdar.Width = 115
        '
        'colqiymet
        '
        Me.colqiymet.Caption = "Qiymət"
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        Me.colqiymet.Visible = True
        Me.colqiymet.VisibleIndex = 5
        Me.colqiymet.Width = 102
        '
        'colsatici
        '
        Me.colsatici.FieldName = "satici"
        Me.colsatici.Name = "colsatici"
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul"
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsul", "{0}")})
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 1
        Me.colmehsul.Width = 303
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkod"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        Me.colbarkod.Width = 141
        '
        'cololcu
        '
        Me.cololcu.Caption = "Ölçü"
        Me.cololcu.FieldName = "olcu"
        Me.cololcu.Name = "cololcu"
        Me.cololcu.Visible = True
        Me.cololcu.VisibleIndex = 4
        Me.cololcu.Width = 98
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SilinenhereketlerBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(3, 3)
        Me.GridControl1.LookAndFeel.SkinName = "The Bezier"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemTimeEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(929, 116)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidhereket, Me.colidqaime, Me.colidherekettip, Me.colidkart, Me.colidteyinat, Me.colmedaxil, Me.colmexaric, Me.colgorunenmebleg, Me.colidkassa, Me.colidcari, Me.colidodeme, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colqaimeno, Me.colqeydler, Me.colidistifadeci, Me.colsilinmesaat, Me.colherekettip, Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.FixedLineWidth = 3
        GridFormatRule4.Name = "Format0"
        FormatConditionRuleValue4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(107, Byte), Integer))
        FormatConditionRuleValue4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue4.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue4.Appearance.Options.UseFont = True
        FormatConditionRuleValue4.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue4.PredefinedName = "Red Fill"
        FormatConditionRuleValue4.Value1 = New Decimal(New Integer() {1, 0, 0, 0})
        GridFormatRule4.Rule = FormatConditionRuleValue4
        GridFormatRule8.Name = "Format1"
        FormatConditionRuleValue8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(49, Byte), Integer))
        FormatConditionRuleValue8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue8.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue8.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue8.Appearance.Options.UseFont = True
        FormatConditionRuleValue8.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue8.PredefinedName = "Strikeout Text"
        FormatConditionRuleValue8.Value1 = New Decimal(New Integer() {1, 0, 0, 0})
        GridFormatRule8.Rule = FormatConditionRuleValue8
        GridFormatRule9.Name = "Format2"
        FormatConditionRuleValue9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(90, Byte), Integer))
        FormatConditionRuleValue9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleValue9.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue9.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue9.Appearance.Options.UseFont = True
        FormatConditionRuleValue9.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue9.Condition = DevExpress.XtraEditors.FormatCondition.Less
        FormatConditionRuleValue9.PredefinedName = "Red Fill"
        FormatConditionRuleValue9.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule9.Rule = FormatConditionRuleValue9
        Me.GridView1.FormatRules.Add(GridFormatRule4)
        Me.GridView1.FormatRules.Add(GridFormatRule8)
        Me.GridView1.FormatRules.Add(GridFormatRule9)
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
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.EnableGroupRowMenu = True
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.coltarix1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 64
        '
        'colidhereket
        '
        Me.colidhereket.FieldName = "idhereket"
        Me.colidhereket.Name = "colidhereket"
        '
        'colidqaime
        '
        Me.colidqaime.FieldName = "idqaime"
        Me.colidqaime.Name = "colidqaime"
        '
        'colidherekettip
        '
        Me.colidherekettip.FieldName = "idherekettip"
        Me.colidherekettip.Name = "colidherekettip"
        '
        'colidkart
        '
        Me.colidkart.FieldName = "idkart"
        Me.colidkart.Name = "colidkart"
        '
        'colidteyinat
        '
        Me.colidteyinat.FieldName = "idteyinat"
        Me.colidteyinat.Name = "colidteyinat"
        '
        'colmedaxil
        '
        Me.colmedaxil.FieldName = "medaxil"
        Me.colmedaxil.Name = "colmedaxil"
        '
        'colmexaric
        '
        Me.colmexaric.FieldName = "mexaric"
        Me.colmexaric.Name = "colmexaric"
        '
        'colgorunenmebleg
        '
        Me.colgorunenmebleg.Caption = "Məbləğ"
        Me.colgorunenmebleg.FieldName = "gorunenmebleg"
        Me.colgorunenmebleg.Name = "colgorunenmebleg"
        Me.colgorunenmebleg.Visible = True
        Me.colgorunenmebleg.VisibleIndex = 5
        Me.colgorunenmebleg.Width = 58
        '
        'colidkassa
        '
        Me.colidkassa.FieldName = "idkassa"
        Me.colidkassa.Name = "colidkassa"
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        '
        'colidodeme
        '
        Me.colidodeme.FieldName = "idodeme"
        Me.colidodeme.Name = "colidodeme"
        '
        'coltarix1
        '
        Me.coltarix1.Caption = "Sənəd Tarixi"
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.Visible = True
        Me.coltarix1.VisibleIndex = 6
        Me.coltarix1.Width = 131
        '
        'coltarix2
        '
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        '
        'colsaat
        '
        Me.colsaat.Caption = "Sənəd Saatı"
        Me.colsaat.ColumnEdit = Me.RepositoryItemTimeEdit1
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.colsaat.Visible = True
        Me.colsaat.VisibleIndex = 7
        Me.colsaat.Width = 90
        '
        'RepositoryItemTimeEdit1
        '
        Me.RepositoryItemTimeEdit1.AutoHeight = False
        Me.RepositoryItemTimeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemTimeEdit1.Name = "RepositoryItemTimeEdit1"
        '
        'colqaimeno
        '
        Me.colqaimeno.Caption = "Qaimə Nö"
        Me.colqaimeno.FieldName = "qaimeno"
        Me.colqaimeno.Name = "colqaimeno"
        '
        'colqeydler
        '
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'colidistifadeci
        '
        Me.colidistifadeci.FieldName = "idistifadeci"
        Me.colidistifadeci.Name = "colidistifadeci"
        '
        'colsilinmesaat
        '
        Me.colsilinmesaat.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsilinmesaat.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.colsilinmesaat.AppearanceCell.Options.UseFont = True
        Me.colsilinmesaat.AppearanceCell.Options.UseForeColor = True
        Me.colsilinmesaat.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsilinmesaat.AppearanceHeader.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.colsilinmesaat.AppearanceHeader.Options.UseFont = True
        Me.colsilinmesaat.AppearanceHeader.Options.UseForeColor = True
        Me.colsilinmesaat.Caption = "Silinmə Tarixi"
        Me.colsilinmesaat.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.colsilinmesaat.DisplayFormat.FormatString = "d"
        Me.colsilinmesaat.FieldName = "silinmesaat"
        Me.colsilinmesaat.Name = "colsilinmesaat"
        Me.colsilinmesaat.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.colsilinmesaat.Visible = True
        Me.colsilinmesaat.VisibleIndex = 1
        Me.colsilinmesaat.Width = 176
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatString = ""
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.EditFormat.FormatString = ""
        Me.RepositoryItemDateEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colherekettip
        '
        Me.colherekettip.Caption = "Əməliyyat"
        Me.colherekettip.FieldName = "herekettip"
        Me.colherekettip.Name = "colherekettip"
        Me.colherekettip.Visible = True
        Me.colherekettip.VisibleIndex = 2
        Me.colherekettip.Width = 85
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Cari Hesab"
        Me.GridColumn1.FieldName = "cariad"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 207
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "İstifadəçi"
        Me.GridColumn2.FieldName = "istifadeci"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 116
        '
        'SilinenhereketlerTableAdapter
        '
        Me.SilinenhereketlerTableAdapter.ClearBeforeFill = True
        '
        'SilinensatislarTableAdapter
        '
        Me.SilinensatislarTableAdapter.ClearBeforeFill = True
        '
        'Silinensenedler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 596)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "Silinensenedler"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Silinən Sənədlər"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenhereketlersilinensatislarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenhereketlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Set_silinensenedler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTimeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Set_silinensenedler As set_silinensenedler
    Friend WithEvents SilinenhereketlerBindingSource As BindingSource
    Friend WithEvents SilinenhereketlerTableAdapter As set_silinensenedlerTableAdapters.silinenhereketlerTableAdapter
    Friend WithEvents SilinenhereketlersilinensatislarBindingSource As BindingSource
    Friend WithEvents SilinensatislarTableAdapter As set_silinensenedlerTableAdapters.silinensatislarTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidhereket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqaime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidherekettip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidteyinat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmedaxil As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmexaric As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgorunenmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkassa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidcari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidodeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaimeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsilinmesaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colherekettip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqaime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgirenqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixanqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiqdar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsatici As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cololcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Button1 As Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
End Class
