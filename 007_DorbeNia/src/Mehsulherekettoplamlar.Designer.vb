<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mehsulherekettoplamlar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mehsulherekettoplamlar))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.UspMehsulPivotFullBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setmehsul = New DorbeNia.setmehsul()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMehsulAd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlış = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlışQaytama = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatış = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatisQaytarma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQaiməsizGiriş = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQaiməsizÇıxış = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSayim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQalanMiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.Usp_MehsulPivotFullTableAdapter = New DorbeNia.setmehsulTableAdapters.usp_MehsulPivotFullTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UspMehsulPivotFullBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(912, 100)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(245, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 20)
        Me.LabelControl1.TabIndex = 1
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(116, 41)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(98, 33)
        Me.SimpleButton2.TabIndex = 0
        Me.SimpleButton2.Text = "Excel Yarad"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 41)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(98, 33)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Yüklə"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.UspMehsulPivotFullBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 100)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(912, 495)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'UspMehsulPivotFullBindingSource
        '
        Me.UspMehsulPivotFullBindingSource.DataMember = "usp_MehsulPivotFull"
        Me.UspMehsulPivotFullBindingSource.DataSource = Me.Setmehsul
        '
        'Setmehsul
        '
        Me.Setmehsul.DataSetName = "setmehsul"
        Me.Setmehsul.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMehsulAd, Me.colBarkod, Me.colAlış, Me.colAlışQaytama, Me.colSatış, Me.colSatisQaytarma, Me.colQaiməsizGiriş, Me.colQaiməsizÇıxış, Me.colSayim, Me.colQalanMiqdar})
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
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colMehsulAd
        '
        Me.colMehsulAd.FieldName = "Mehsul Ad"
        Me.colMehsulAd.Name = "colMehsulAd"
        Me.colMehsulAd.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Mehsul Ad", "Çeşid  {0}")})
        Me.colMehsulAd.Visible = True
        Me.colMehsulAd.VisibleIndex = 0
        '
        'colBarkod
        '
        Me.colBarkod.FieldName = "Barkod"
        Me.colBarkod.Name = "colBarkod"
        Me.colBarkod.Visible = True
        Me.colBarkod.VisibleIndex = 1
        '
        'colAlış
        '
        Me.colAlış.FieldName = "Alış"
        Me.colAlış.Name = "colAlış"
        Me.colAlış.Visible = True
        Me.colAlış.VisibleIndex = 2
        '
        'colAlışQaytama
        '
        Me.colAlışQaytama.FieldName = "Alış  Qaytama"
        Me.colAlışQaytama.Name = "colAlışQaytama"
        Me.colAlışQaytama.Visible = True
        Me.colAlışQaytama.VisibleIndex = 3
        '
        'colSatış
        '
        Me.colSatış.FieldName = "Satış"
        Me.colSatış.Name = "colSatış"
        Me.colSatış.Visible = True
        Me.colSatış.VisibleIndex = 4
        '
        'colSatisQaytarma
        '
        Me.colSatisQaytarma.FieldName = "Satis Qaytarma"
        Me.colSatisQaytarma.Name = "colSatisQaytarma"
        Me.colSatisQaytarma.Visible = True
        Me.colSatisQaytarma.VisibleIndex = 5
        '
        'colQaiməsizGiriş
        '
        Me.colQaiməsizGiriş.FieldName = "Qaiməsiz Giriş"
        Me.colQaiməsizGiriş.Name = "colQaiməsizGiriş"
        Me.colQaiməsizGiriş.Visible = True
        Me.colQaiməsizGiriş.VisibleIndex = 6
        '
        'colQaiməsizÇıxış
        '
        Me.colQaiməsizÇıxış.FieldName = "Qaiməsiz Çıxış"
        Me.colQaiməsizÇıxış.Name = "colQaiməsizÇıxış"
        Me.colQaiməsizÇıxış.Visible = True
        Me.colQaiməsizÇıxış.VisibleIndex = 7
        '
        'colSayim
        '
        Me.colSayim.FieldName = "Sayim"
        Me.colSayim.Name = "colSayim"
        Me.colSayim.Visible = True
        Me.colSayim.VisibleIndex = 8
        '
        'colQalanMiqdar
        '
        Me.colQalanMiqdar.FieldName = "Qalan Miqdar"
        Me.colQalanMiqdar.Name = "colQalanMiqdar"
        Me.colQalanMiqdar.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Qalan Miqdar", "Miqdar toplam  {0:0.##}")})
        Me.colQalanMiqdar.Visible = True
        Me.colQalanMiqdar.VisibleIndex = 9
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
        'Usp_MehsulPivotFullTableAdapter
        '
        Me.Usp_MehsulPivotFullTableAdapter.ClearBeforeFill = True
        '
        'Mehsulherekettoplamlar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 595)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "Mehsulherekettoplamlar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Məhsul hərəkət toplamları"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UspMehsulPivotFullBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents Setmehsul As DorbeNia.setmehsul
    Friend WithEvents UspMehsulPivotFullBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Usp_MehsulPivotFullTableAdapter As DorbeNia.setmehsulTableAdapters.usp_MehsulPivotFullTableAdapter
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colMehsulAd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlış As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlışQaytama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatış As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatisQaytarma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQaiməsizGiriş As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQaiməsizÇıxış As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSayim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQalanMiqdar As DevExpress.XtraGrid.Columns.GridColumn
End Class
