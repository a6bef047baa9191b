<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class carilersecim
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.Setcariler = New DorbeNia.setcariler()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CarisiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunvan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydtarix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CarisiyahiTableAdapter = New DorbeNia.setcarilerTableAdapters.CarisiyahiTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniCariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DəyişdirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setcariler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.TextEdit1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 56)
        Me.Panel1.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(70, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(241, 22)
        Me.TextEdit1.TabIndex = 0
        '
        'Setcariler
        '
        Me.Setcariler.DataSetName = "setcariler"
        Me.Setcariler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CarisiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 56)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(955, 468)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'CarisiyahiBindingSource
        '
        Me.CarisiyahiBindingSource.DataMember = "Carisiyahi"
        Me.CarisiyahiBindingSource.DataSource = Me.Setcariler
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidqrub, Me.colkodu, Me.colcariad, Me.coladsoyad, Me.colfirma, Me.coltel1, Me.coltel2, Me.colemail1, Me.colemail2, Me.colunvan, Me.colqeydler, Me.colaktiv, Me.colqeydtarix, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 54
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
        Me.colkodu.Width = 103
        '
        'colcariad
        '
        Me.colcariad.Caption = "Cari Hesab"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cariad", "{0}")})
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 2
        Me.colcariad.Width = 103
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Ad Soyad"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        Me.coladsoyad.Visible = True
        Me.coladsoyad.VisibleIndex = 3
        Me.coladsoyad.Width = 103
        '
        'colfirma
        '
        Me.colfirma.Caption = "Firma"
        Me.colfirma.FieldName = "firma"
        Me.colfirma.Name = "colfirma"
        Me.colfirma.Visible = True
        Me.colfirma.VisibleIndex = 4
        Me.colfirma.Width = 103
        '
        'coltel1
        '
        Me.coltel1.Caption = "Tel 1"
        Me.coltel1.FieldName = "tel1"
        Me.coltel1.Name = "coltel1"
        Me.coltel1.Visible = True
        Me.coltel1.VisibleIndex = 5
        Me.coltel1.Width = 103
        '
        'coltel2
        '
        Me.coltel2.Caption = "Tel 2"
        Me.coltel2.FieldName = "tel2"
        Me.coltel2.Name = "coltel2"
        '
        'colemail1
        '
        Me.colemail1.Caption = "Email"
        Me.colemail1.FieldName = "email1"
        Me.colemail1.Name = "colemail1"
        '
        'colemail2
        '
        Me.colemail2.Caption = "Email 2"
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
        Me.colqeydler.Caption = "Qeydlər"
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'colaktiv
        '
        Me.colaktiv.Caption = "Aktiv"
        Me.colaktiv.FieldName = "aktiv"
        Me.colaktiv.Name = "colaktiv"
        Me.colaktiv.OptionsFilter.AllowAutoFilter = False
        Me.colaktiv.OptionsFilter.AllowFilter = False
        Me.colaktiv.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[False]
        Me.colaktiv.Visible = True
        Me.colaktiv.VisibleIndex = 6
        Me.colaktiv.Width = 103
        '
        'colqeydtarix
        '
        Me.colqeydtarix.Caption = "Qeyd Tarixi"
        Me.colqeydtarix.FieldName = "qeydtarix"
        Me.colqeydtarix.Name = "colqeydtarix"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Qrubu"
        Me.GridColumn1.FieldName = "qrubad"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        Me.GridColumn1.Width = 109
        '
        'CarisiyahiTableAdapter
        '
        Me.CarisiyahiTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniCariToolStripMenuItem, Me.DəyişdirToolStripMenuItem, Me.SiyahınıYeniləToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(169, 70)
        '
        'YeniCariToolStripMenuItem
        '
        Me.YeniCariToolStripMenuItem.Name = "YeniCariToolStripMenuItem"
        Me.YeniCariToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.YeniCariToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.YeniCariToolStripMenuItem.Text = "Yeni Cari"
        '
        'DəyişdirToolStripMenuItem
        '
        Me.DəyişdirToolStripMenuItem.Name = "DəyişdirToolStripMenuItem"
        Me.DəyişdirToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.DəyişdirToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DəyişdirToolStripMenuItem.Text = "Düzəliş Et"
        '
        'SiyahınıYeniləToolStripMenuItem
        '
        Me.SiyahınıYeniləToolStripMenuItem.Name = "SiyahınıYeniləToolStripMenuItem"
        Me.SiyahınıYeniləToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.SiyahınıYeniləToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SiyahınıYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'carilersecim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 524)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Panel1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "carilersecim"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carilər Seçim Ekranı"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setcariler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents Setcariler As setcariler
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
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
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydtarix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CarisiyahiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarisiyahiTableAdapter As DorbeNia.setcarilerTableAdapters.CarisiyahiTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents YeniCariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DəyişdirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
