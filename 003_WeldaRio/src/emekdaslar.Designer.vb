<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class emekdaslar
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.EmekdasliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.EmekdasliqTableAdapter = New WeldaRio.setperakendeTableAdapters.EmekdasliqTableAdapter()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaticiadsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmagaza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydtarixi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmekdasliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(888, 54)
        Me.PanelControl1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(344, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Satış ekranında bütün məhsullara seçilən satıcı təyyin olunur"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(70, 14)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(210, 22)
        Me.TextEdit1.TabIndex = 0
        '
        'EmekdasliqBindingSource
        '
        Me.EmekdasliqBindingSource.DataMember = "Emekdasliq"
        Me.EmekdasliqBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmekdasliqTableAdapter
        '
        Me.EmekdasliqTableAdapter.ClearBeforeFill = True
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colsaticiadsoyad, Me.colbarkod, Me.colaktiv, Me.colidmagaza, Me.colqeydtarixi})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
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
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colsaticiadsoyad
        '
        Me.colsaticiadsoyad.Caption = "Satıcı"
        Me.colsaticiadsoyad.FieldName = "saticiadsoyad"
        Me.colsaticiadsoyad.Name = "colsaticiadsoyad"
        Me.colsaticiadsoyad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "saticiadsoyad", "{0}")})
        Me.colsaticiadsoyad.Visible = True
        Me.colsaticiadsoyad.VisibleIndex = 1
        Me.colsaticiadsoyad.Width = 268
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Kodu"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        Me.colbarkod.Width = 177
        '
        'colaktiv
        '
        Me.colaktiv.Caption = "Aktiv"
        Me.colaktiv.FieldName = "aktiv"
        Me.colaktiv.Name = "colaktiv"
        Me.colaktiv.Visible = True
        Me.colaktiv.VisibleIndex = 3
        Me.colaktiv.Width = 177
        '
        'colidmagaza
        '
        Me.colidmagaza.FieldName = "idmagaza"
        Me.colidmagaza.Name = "colidmagaza"
        '
        'colqeydtarixi
        '
        Me.colqeydtarixi.Caption = "Qeyd Tarixi"
        Me.colqeydtarixi.DisplayFormat.FormatString = "d"
        Me.colqeydtarixi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colqeydtarixi.FieldName = "qeydtarixi"
        Me.colqeydtarixi.Name = "colqeydtarixi"
        Me.colqeydtarixi.Visible = True
        Me.colqeydtarixi.VisibleIndex = 4
        Me.colqeydtarixi.Width = 182
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.EmekdasliqBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(12, 84)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(888, 412)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'emekdaslar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 508)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "emekdaslar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satıcılar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmekdasliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Setperakende As WeldaRio.setperakende
    Friend WithEvents EmekdasliqBindingSource As BindingSource
    Friend WithEvents EmekdasliqTableAdapter As WeldaRio.setperakendeTableAdapters.EmekdasliqTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaticiadsoyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmagaza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydtarixi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As Label
End Class
