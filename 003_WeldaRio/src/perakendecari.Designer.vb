<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class perakendecari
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(perakendecari))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PerakendecailerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfirma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunvan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqrubad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PerakendecailerTableAdapter = New WeldaRio.setperakendeTableAdapters.PerakendecailerTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerakendecailerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(912, 47)
        Me.PanelControl1.TabIndex = 1
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(640, 13)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton4.TabIndex = 5
        Me.SimpleButton4.Text = "Ödəniş Et"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(559, 13)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Ödəniş Al"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(451, 13)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Düzəliş"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(370, 13)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Yeni"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(80, 15)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(223, 22)
        Me.TextEdit1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 65)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(912, 475)
        Me.PanelControl2.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PerakendecailerBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(908, 471)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PerakendecailerBindingSource
        '
        Me.PerakendecailerBindingSource.DataMember = "Perakendecailer"
        Me.PerakendecailerBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidqrub, Me.colkodu, Me.colcariad, Me.coladsoyad, Me.colfirma, Me.coltel1, Me.coltel2, Me.colemail1, Me.colemail2, Me.colunvan, Me.colqeydler, Me.colqaliq, Me.colqrubad})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.ParserKind = DevExpress.Data.Filtering.FindPanelParserKind.Advanced
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Default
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
        '
        'colcariad
        '
        Me.colcariad.Caption = "Cari hesab adı"
        Me.colcariad.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colcariad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "cariad", "{0}")})
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 2
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.ContextImageOptions.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.ContextImageOptions.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Adı Soyadı"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        Me.coladsoyad.Visible = True
        Me.coladsoyad.VisibleIndex = 3
        '
        'colfirma
        '
        Me.colfirma.Caption = "Şirkət"
        Me.colfirma.FieldName = "firma"
        Me.colfirma.Name = "colfirma"
        Me.colfirma.Visible = True
        Me.colfirma.VisibleIndex = 4
        '
        'coltel1
        '
        Me.coltel1.Caption = "1 Tel"
        Me.coltel1.FieldName = "tel1"
        Me.coltel1.Name = "coltel1"
        Me.coltel1.Visible = True
        Me.coltel1.VisibleIndex = 5
        '
        'coltel2
        '
        Me.coltel2.Caption = "2 Tel"
        Me.coltel2.FieldName = "tel2"
        Me.coltel2.Name = "coltel2"
        Me.coltel2.Visible = True
        Me.coltel2.VisibleIndex = 6
        '
        'colemail1
        '
        Me.colemail1.Caption = "1 Email"
        Me.colemail1.FieldName = "email1"
        Me.colemail1.Name = "colemail1"
        Me.colemail1.Visible = True
        Me.colemail1.VisibleIndex = 7
        '
        'colemail2
        '
        Me.colemail2.Caption = "2 Email"
        Me.colemail2.FieldName = "email2"
        Me.colemail2.Name = "colemail2"
        Me.colemail2.Visible = True
        Me.colemail2.VisibleIndex = 8
        '
        'colunvan
        '
        Me.colunvan.Caption = "Ünvan"
        Me.colunvan.FieldName = "unvan"
        Me.colunvan.Name = "colunvan"
        Me.colunvan.Visible = True
        Me.colunvan.VisibleIndex = 9
        '
        'colqeydler
        '
        Me.colqeydler.Caption = "Qeydlər"
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        Me.colqeydler.Visible = True
        Me.colqeydler.VisibleIndex = 10
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Hesab qalıq"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 11
        '
        'colqrubad
        '
        Me.colqrubad.Caption = "Qrubu"
        Me.colqrubad.FieldName = "qrubad"
        Me.colqrubad.Name = "colqrubad"
        Me.colqrubad.Visible = True
        Me.colqrubad.VisibleIndex = 12
        '
        'PerakendecailerTableAdapter
        '
        Me.PerakendecailerTableAdapter.ClearBeforeFill = True
        '
        'perakendecari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 552)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "perakendecari"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pərakəndə cari hesablar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerakendecailerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Setperakende As WeldaRio.setperakende
    Friend WithEvents PerakendecailerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerakendecailerTableAdapter As WeldaRio.setperakendeTableAdapters.PerakendecailerTableAdapter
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
    Friend WithEvents colqrubad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
