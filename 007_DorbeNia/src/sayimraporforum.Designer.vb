<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sayimraporforum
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sayimraporforum))
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DizaynToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.eksikspinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.artiqspinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SayimhesabatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sayimdataset = New DorbeNia.sayimdataset()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgirenqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colevvelkiqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsayimqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SayimhesabatTableAdapter = New DorbeNia.sayimdatasetTableAdapters.sayimhesabatTableAdapter()
        Me.Report1 = New FastReport.Report()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.eksikspinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artiqspinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SayimhesabatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sayimdataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1028, 77)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.SimpleButton4.Location = New System.Drawing.Point(752, 12)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(84, 21)
        Me.SimpleButton4.TabIndex = 4
        Me.SimpleButton4.Text = "Çap et"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DizaynToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(110, 26)
        '
        'DizaynToolStripMenuItem
        '
        Me.DizaynToolStripMenuItem.Name = "DizaynToolStripMenuItem"
        Me.DizaynToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.DizaynToolStripMenuItem.Text = "Dizayn"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Location = New System.Drawing.Point(932, 12)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(84, 21)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Text = "Pdf yarad"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(842, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(84, 21)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Excel yarad"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(258, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(84, 21)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Yenilə"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(141, 12)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit2.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit2.Properties.CalendarTimeProperties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Size = New System.Drawing.Size(111, 22)
        Me.DateEdit2.TabIndex = 0
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(21, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit1.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit1.Properties.CalendarTimeProperties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Size = New System.Drawing.Size(114, 22)
        Me.DateEdit1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.eksikspinEdit)
        Me.PanelControl2.Controls.Add(Me.artiqspinEdit)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 442)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1028, 125)
        Me.PanelControl2.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(819, 58)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Əksik toplam"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(819, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Artıq toplam"
        '
        'eksikspinEdit
        '
        Me.eksikspinEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eksikspinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.eksikspinEdit.Location = New System.Drawing.Point(916, 54)
        Me.eksikspinEdit.Name = "eksikspinEdit"
        Me.eksikspinEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eksikspinEdit.Properties.Appearance.Options.UseFont = True
        Me.eksikspinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("eksikspinEdit.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.eksikspinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.eksikspinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.eksikspinEdit.Properties.EditFormat.FormatString = "n2"
        Me.eksikspinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.eksikspinEdit.Properties.MaskSettings.Set("mask", "n2")
        Me.eksikspinEdit.Properties.ReadOnly = True
        Me.eksikspinEdit.Size = New System.Drawing.Size(100, 26)
        Me.eksikspinEdit.TabIndex = 0
        '
        'artiqspinEdit
        '
        Me.artiqspinEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.artiqspinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.artiqspinEdit.Location = New System.Drawing.Point(916, 19)
        Me.artiqspinEdit.Name = "artiqspinEdit"
        Me.artiqspinEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.artiqspinEdit.Properties.Appearance.Options.UseFont = True
        Me.artiqspinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("artiqspinEdit.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.artiqspinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.artiqspinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.artiqspinEdit.Properties.EditFormat.FormatString = "n2"
        Me.artiqspinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.artiqspinEdit.Properties.MaskSettings.Set("mask", "n2")
        Me.artiqspinEdit.Properties.ReadOnly = True
        Me.artiqspinEdit.Size = New System.Drawing.Size(100, 26)
        Me.artiqspinEdit.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SayimhesabatBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 77)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1028, 365)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SayimhesabatBindingSource
        '
        Me.SayimhesabatBindingSource.DataMember = "sayimhesabat"
        Me.SayimhesabatBindingSource.DataSource = Me.Sayimdataset
        '
        'Sayimdataset
        '
        Me.Sayimdataset.DataSetName = "sayimdataset"
        Me.Sayimdataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colmehsul, Me.colbarkod, Me.colkod, Me.colgiren, Me.colcixan, Me.colgirenqiymet, Me.colevvelkiqaliq, Me.colsayimqaliq, Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 45
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul"
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.OptionsColumn.AllowEdit = False
        Me.colmehsul.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsul", "{0}  Çeşid")})
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 1
        Me.colmehsul.Width = 94
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkod"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.OptionsColumn.AllowEdit = False
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        Me.colbarkod.Width = 94
        '
        'colkod
        '
        Me.colkod.Caption = "Kod"
        Me.colkod.FieldName = "kod"
        Me.colkod.Name = "colkod"
        Me.colkod.OptionsColumn.AllowEdit = False
        Me.colkod.Visible = True
        Me.colkod.VisibleIndex = 3
        Me.colkod.Width = 94
        '
        'colgiren
        '
        Me.colgiren.Caption = "Artıq miqdar"
        Me.colgiren.DisplayFormat.FormatString = "n2"
        Me.colgiren.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        Me.colgiren.OptionsColumn.AllowEdit = False
        Me.colgiren.Visible = True
        Me.colgiren.VisibleIndex = 4
        Me.colgiren.Width = 94
        '
        'colcixan
        '
        Me.colcixan.Caption = "Əksik miqdar"
        Me.colcixan.DisplayFormat.FormatString = "n2"
        Me.colcixan.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcixan.FieldName = "cixan"
        Me.colcixan.Name = "colcixan"
        Me.colcixan.OptionsColumn.AllowEdit = False
        Me.colcixan.Visible = True
        Me.colcixan.VisibleIndex = 5
        Me.colcixan.Width = 94
        '
        'colgirenqiymet
        '
        Me.colgirenqiymet.Caption = "Alış qiymət"
        Me.colgirenqiymet.DisplayFormat.FormatString = "n2"
        Me.colgirenqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgirenqiymet.FieldName = "girenqiymet"
        Me.colgirenqiymet.Name = "colgirenqiymet"
        Me.colgirenqiymet.OptionsColumn.AllowEdit = False
        Me.colgirenqiymet.Visible = True
        Me.colgirenqiymet.VisibleIndex = 6
        Me.colgirenqiymet.Width = 94
        '
        'colevvelkiqaliq
        '
        Me.colevvelkiqaliq.Caption = "Əvvəlki say"
        Me.colevvelkiqaliq.DisplayFormat.FormatString = "n2"
        Me.colevvelkiqaliq.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colevvelkiqaliq.FieldName = "evvelkiqaliq"
        Me.colevvelkiqaliq.Name = "colevvelkiqaliq"
        Me.colevvelkiqaliq.OptionsColumn.AllowEdit = False
        Me.colevvelkiqaliq.Visible = True
        Me.colevvelkiqaliq.VisibleIndex = 7
        Me.colevvelkiqaliq.Width = 94
        '
        'colsayimqaliq
        '
        Me.colsayimqaliq.Caption = "Mövcud say"
        Me.colsayimqaliq.DisplayFormat.FormatString = "n2"
        Me.colsayimqaliq.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsayimqaliq.FieldName = "sayimqaliq"
        Me.colsayimqaliq.Name = "colsayimqaliq"
        Me.colsayimqaliq.OptionsColumn.AllowEdit = False
        Me.colsayimqaliq.Visible = True
        Me.colsayimqaliq.VisibleIndex = 8
        Me.colsayimqaliq.Width = 94
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Artıq toplam"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn1", "{0:0.##}")})
        Me.GridColumn1.UnboundDataType = GetType(Decimal)
        Me.GridColumn1.UnboundExpression = "[giren] * [girenqiymet]"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 9
        Me.GridColumn1.Width = 94
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Əksik toplam"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn2", "{0:0.##}")})
        Me.GridColumn2.UnboundDataType = GetType(Decimal)
        Me.GridColumn2.UnboundExpression = "[cixan] * [girenqiymet]"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 10
        Me.GridColumn2.Width = 109
        '
        'SayimhesabatTableAdapter
        '
        Me.SayimhesabatTableAdapter.ClearBeforeFill = True
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'sayimraporforum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 567)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "sayimraporforum"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sayım rapor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.eksikspinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.artiqspinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SayimhesabatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sayimdataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Sayimdataset As sayimdataset
    Friend WithEvents SayimhesabatBindingSource As BindingSource
    Friend WithEvents SayimhesabatTableAdapter As sayimdatasetTableAdapters.sayimhesabatTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgirenqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colevvelkiqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsayimqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eksikspinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents artiqspinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents DizaynToolStripMenuItem As ToolStripMenuItem
End Class
