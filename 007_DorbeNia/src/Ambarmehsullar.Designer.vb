<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ambarmehsullar
    Inherits System.Windows.Forms.Form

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
        Me.Guna2GradientPanel1 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2CheckBox3 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2CheckBox2 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.Guna2CheckBox1 = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.QaliqTarixiLabel = New DevExpress.XtraEditors.LabelControl()
        Me.QaliqTarixiDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.TarixiGosterButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Guna2GradientPanel2 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Anbarqaliq2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setsatis_raporlar = New DorbeNia.setsatis_raporlar()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkateqoriya = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colplu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidolcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkateqoriyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqrubad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidtedaukcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsqiymet2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Guna2ShadowForm1 = New Guna.UI2.WinForms.Guna2ShadowForm(Me.components)
        Me.Anbarqaliq2TableAdapter = New DorbeNia.setsatis_raporlarTableAdapters.Anbarqaliq2TableAdapter()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Guna2GradientPanel1.SuspendLayout()
        Me.Guna2GradientPanel2.SuspendLayout()
        CType(Me.QaliqTarixiDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaliqTarixiDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anbarqaliq2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setsatis_raporlar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2GradientPanel1
        '
        Me.Guna2GradientPanel1.Controls.Add(Me.TarixiGosterButton)
        Me.Guna2GradientPanel1.Controls.Add(Me.QaliqTarixiDateEdit)
        Me.Guna2GradientPanel1.Controls.Add(Me.QaliqTarixiLabel)
        Me.Guna2GradientPanel1.Controls.Add(Me.LabelControl4)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2CheckBox3)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2CheckBox2)
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2CheckBox1)
        Me.Guna2GradientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2GradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2GradientPanel1.Name = "Guna2GradientPanel1"
        Me.Guna2GradientPanel1.ShadowDecoration.Parent = Me.Guna2GradientPanel1
        Me.Guna2GradientPanel1.Size = New System.Drawing.Size(846, 94)
        Me.Guna2GradientPanel1.TabIndex = 0
        '
        'Guna2CheckBox3
        '
        Me.Guna2CheckBox3.AutoSize = True
        Me.Guna2CheckBox3.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CheckBox3.CheckedState.BorderRadius = 2
        Me.Guna2CheckBox3.CheckedState.BorderThickness = 0
        Me.Guna2CheckBox3.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CheckBox3.Location = New System.Drawing.Point(12, 21)
        Me.Guna2CheckBox3.Name = "Guna2CheckBox3"
        Me.Guna2CheckBox3.Size = New System.Drawing.Size(101, 17)
        Me.Guna2CheckBox3.TabIndex = 1
        Me.Guna2CheckBox3.Text = "Bütün məhsullar"
        Me.Guna2CheckBox3.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2CheckBox3.UncheckedState.BorderRadius = 2
        Me.Guna2CheckBox3.UncheckedState.BorderThickness = 0
        Me.Guna2CheckBox3.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2CheckBox3.UseVisualStyleBackColor = True
        '
        'Guna2CheckBox2
        '
        Me.Guna2CheckBox2.AutoSize = True
        Me.Guna2CheckBox2.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CheckBox2.CheckedState.BorderRadius = 2
        Me.Guna2CheckBox2.CheckedState.BorderThickness = 0
        Me.Guna2CheckBox2.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CheckBox2.Location = New System.Drawing.Point(275, 21)
        Me.Guna2CheckBox2.Name = "Guna2CheckBox2"
        Me.Guna2CheckBox2.Size = New System.Drawing.Size(99, 17)
        Me.Guna2CheckBox2.TabIndex = 0
        Me.Guna2CheckBox2.Text = "Mənfi məhsullar"
        Me.Guna2CheckBox2.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2CheckBox2.UncheckedState.BorderRadius = 2
        Me.Guna2CheckBox2.UncheckedState.BorderThickness = 0
        Me.Guna2CheckBox2.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2CheckBox2.UseVisualStyleBackColor = True
        '
        'Guna2CheckBox1
        '
        Me.Guna2CheckBox1.AutoSize = True
        Me.Guna2CheckBox1.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CheckBox1.CheckedState.BorderRadius = 2
        Me.Guna2CheckBox1.CheckedState.BorderThickness = 0
        Me.Guna2CheckBox1.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CheckBox1.Location = New System.Drawing.Point(141, 21)
        Me.Guna2CheckBox1.Name = "Guna2CheckBox1"
        Me.Guna2CheckBox1.Size = New System.Drawing.Size(108, 17)
        Me.Guna2CheckBox1.TabIndex = 0
        Me.Guna2CheckBox1.Text = "Müsbət məhsullar"
        Me.Guna2CheckBox1.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2CheckBox1.UncheckedState.BorderRadius = 2
        Me.Guna2CheckBox1.UncheckedState.BorderThickness = 0
        Me.Guna2CheckBox1.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2CheckBox1.UseVisualStyleBackColor = True
        '
        'QaliqTarixiLabel
        '
        Me.QaliqTarixiLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QaliqTarixiLabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.QaliqTarixiLabel.Appearance.Options.UseFont = True
        Me.QaliqTarixiLabel.Location = New System.Drawing.Point(509, 20)
        Me.QaliqTarixiLabel.Name = "QaliqTarixiLabel"
        Me.QaliqTarixiLabel.Size = New System.Drawing.Size(71, 15)
        Me.QaliqTarixiLabel.TabIndex = 3
        Me.QaliqTarixiLabel.Text = "Qalıq tarixi:"
        '
        'QaliqTarixiDateEdit
        '
        Me.QaliqTarixiDateEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QaliqTarixiDateEdit.EditValue = Nothing
        Me.QaliqTarixiDateEdit.Location = New System.Drawing.Point(587, 17)
        Me.QaliqTarixiDateEdit.Name = "QaliqTarixiDateEdit"
        Me.QaliqTarixiDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.QaliqTarixiDateEdit.Properties.Appearance.Options.UseFont = True
        Me.QaliqTarixiDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QaliqTarixiDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QaliqTarixiDateEdit.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        Me.QaliqTarixiDateEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.QaliqTarixiDateEdit.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        Me.QaliqTarixiDateEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.QaliqTarixiDateEdit.Properties.Mask.EditMask = "dd.MM.yyyy"
        Me.QaliqTarixiDateEdit.Size = New System.Drawing.Size(130, 22)
        Me.QaliqTarixiDateEdit.TabIndex = 4
        '
        'TarixiGosterButton
        '
        Me.TarixiGosterButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TarixiGosterButton.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TarixiGosterButton.Appearance.Options.UseFont = True
        Me.TarixiGosterButton.Location = New System.Drawing.Point(726, 16)
        Me.TarixiGosterButton.Name = "TarixiGosterButton"
        Me.TarixiGosterButton.Size = New System.Drawing.Size(108, 24)
        Me.TarixiGosterButton.TabIndex = 5
        Me.TarixiGosterButton.Text = "Tarixi göstər"
        '
        'Guna2GradientPanel2
        '
        Me.Guna2GradientPanel2.Controls.Add(Me.LabelControl3)
        Me.Guna2GradientPanel2.Controls.Add(Me.LabelControl2)
        Me.Guna2GradientPanel2.Controls.Add(Me.LabelControl1)
        Me.Guna2GradientPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2GradientPanel2.Location = New System.Drawing.Point(0, 429)
        Me.Guna2GradientPanel2.Name = "Guna2GradientPanel2"
        Me.Guna2GradientPanel2.ShadowDecoration.Parent = Me.Guna2GradientPanel2
        Me.Guna2GradientPanel2.Size = New System.Drawing.Size(846, 175)
        Me.Guna2GradientPanel2.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 99)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(53, 17)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Cesidsay"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 60)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 17)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Satistoplam"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 17)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Alistoplam"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.Anbarqaliq2BindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 94)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemGridLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(846, 335)
        Me.GridControl1.TabIndex = 8
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'Anbarqaliq2BindingSource
        '
        Me.Anbarqaliq2BindingSource.DataMember = "Anbarqaliq2"
        Me.Anbarqaliq2BindingSource.DataSource = Me.Setsatis_raporlar
        '
        'Setsatis_raporlar
        '
        Me.Setsatis_raporlar.DataSetName = "setsatis_raporlar"
        Me.Setsatis_raporlar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colmehsul, Me.colqaliq, Me.colidqrub, Me.colidkateqoriya, Me.colkod, Me.colbarkod, Me.colref, Me.colaqiymet, Me.colsqiymet, Me.colplu, Me.coledv, Me.colmarka, Me.colmodel, Me.colidolcu, Me.cololcu, Me.colkateqoriyad, Me.colqrubad, Me.colidtedaukcu, Me.colcariad, Me.colaktiv, Me.colsqiymet2})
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
        Me.GridView1.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFilter.AllowFilterIncrementalSearch = False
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
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul ad"
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 0
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Qalıq"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 8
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
        Me.colkod.Visible = True
        Me.colkod.VisibleIndex = 1
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkod"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        '
        'colref
        '
        Me.colref.FieldName = "ref"
        Me.colref.Name = "colref"
        '
        'colaqiymet
        '
        Me.colaqiymet.Caption = "Alış qiymət"
        Me.colaqiymet.FieldName = "aqiymet"
        Me.colaqiymet.Name = "colaqiymet"
        Me.colaqiymet.Visible = True
        Me.colaqiymet.VisibleIndex = 6
        '
        'colsqiymet
        '
        Me.colsqiymet.Caption = "Satış qiymət"
        Me.colsqiymet.FieldName = "sqiymet"
        Me.colsqiymet.Name = "colsqiymet"
        Me.colsqiymet.Visible = True
        Me.colsqiymet.VisibleIndex = 7
        '
        'colplu
        '
        Me.colplu.FieldName = "plu"
        Me.colplu.Name = "colplu"
        '
        'coledv
        '
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        '
        'colmarka
        '
        Me.colmarka.FieldName = "marka"
        Me.colmarka.Name = "colmarka"
        '
        'colmodel
        '
        Me.colmodel.FieldName = "model"
        Me.colmodel.Name = "colmodel"
        '
        'colidolcu
        '
        Me.colidolcu.FieldName = "idolcu"
        Me.colidolcu.Name = "colidolcu"
        '
        'cololcu
        '
        Me.cololcu.Caption = "Ölçü"
        Me.cololcu.FieldName = "olcu"
        Me.cololcu.Name = "cololcu"
        Me.cololcu.Visible = True
        Me.cololcu.VisibleIndex = 4
        '
        'colkateqoriyad
        '
        Me.colkateqoriyad.FieldName = "kateqoriyad"
        Me.colkateqoriyad.Name = "colkateqoriyad"
        '
        'colqrubad
        '
        Me.colqrubad.Caption = "Qrubu"
        Me.colqrubad.FieldName = "qrubad"
        Me.colqrubad.Name = "colqrubad"
        Me.colqrubad.Visible = True
        Me.colqrubad.VisibleIndex = 5
        '
        'colidtedaukcu
        '
        Me.colidtedaukcu.FieldName = "idtedaukcu"
        Me.colidtedaukcu.Name = "colidtedaukcu"
        '
        'colcariad
        '
        Me.colcariad.Caption = "Tədarükcü"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 3
        '
        'colaktiv
        '
        Me.colaktiv.FieldName = "aktiv"
        Me.colaktiv.Name = "colaktiv"
        '
        'colsqiymet2
        '
        Me.colsqiymet2.FieldName = "sqiymet2"
        Me.colsqiymet2.Name = "colsqiymet2"
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "p0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit1.DisplayMember = "qaimetipi"
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        Me.RepositoryItemGridLookUpEdit1.PopupView = Me.GridView2
        Me.RepositoryItemGridLookUpEdit1.ValueMember = "id"
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'Anbarqaliq2TableAdapter
        '
        Me.Anbarqaliq2TableAdapter.ClearBeforeFill = True
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(18, 61)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(76, 20)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Alistoplam"
        '
        'Ambarmehsullar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 604)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Guna2GradientPanel2)
        Me.Controls.Add(Me.Guna2GradientPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Ambarmehsullar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Qalıq məhsullar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Guna2GradientPanel1.ResumeLayout(False)
        Me.Guna2GradientPanel1.PerformLayout()
        Me.Guna2GradientPanel2.ResumeLayout(False)
        Me.Guna2GradientPanel2.PerformLayout()
        CType(Me.QaliqTarixiDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaliqTarixiDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anbarqaliq2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setsatis_raporlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2GradientPanel1 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents Guna2GradientPanel2 As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents Guna2CheckBox3 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox2 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents Guna2CheckBox1 As Guna.UI2.WinForms.Guna2CheckBox
    Friend WithEvents QaliqTarixiLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents QaliqTarixiDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TarixiGosterButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Guna2ShadowForm1 As Guna.UI2.WinForms.Guna2ShadowForm
    Friend WithEvents Setsatis_raporlar As DorbeNia.setsatis_raporlar
    Friend WithEvents Anbarqaliq2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Anbarqaliq2TableAdapter As DorbeNia.setsatis_raporlarTableAdapters.Anbarqaliq2TableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqrub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkateqoriya As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidolcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cololcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkateqoriyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqrubad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidtedaukcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsqiymet2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
