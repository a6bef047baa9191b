<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class miqdarduzeltme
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
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.AmbarlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setmiqdar = New DorbeNia.setmiqdar()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.sayimSpinEdit4 = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.eksikSpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.artiqSpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.QaliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.qaliqSpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.Qaliq2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colambarad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SilməkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidservis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqaime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqaimetipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidherekettipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidhereket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixanqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgirenqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendrimsonracixanqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsatisqiymeti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledvmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsulad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AmbarmiqdarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalhereketTableAdapter = New DorbeNia.setmiqdarTableAdapters.malhereketTableAdapter()
        Me.QaliqTableAdapter = New DorbeNia.setmiqdarTableAdapters.qaliqTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setmiqdarTableAdapters.TableAdapterManager()
        Me.AmbarlarTableAdapter = New DorbeNia.setmiqdarTableAdapters.ambarlarTableAdapter()
        Me.AmbarmiqdarTableAdapter = New DorbeNia.setmiqdarTableAdapters.ambarmiqdarTableAdapter()
        Me.Qaliq2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qaliq2TableAdapter = New DorbeNia.setmiqdarTableAdapters.qaliq2TableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setmiqdar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sayimSpinEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eksikSpinEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.artiqSpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.qaliqSpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qaliq2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmbarmiqdarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qaliq2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.sayimSpinEdit4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.eksikSpinEdit3)
        Me.PanelControl1.Controls.Add(Me.artiqSpinEdit1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(960, 70)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(18, 12)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "Ambar"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(18, 32)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ambarad", "", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.AmbarlarBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "ambarad"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(136, 22)
        Me.LookUpEdit1.TabIndex = 11
        '
        'AmbarlarBindingSource
        '
        Me.AmbarlarBindingSource.DataMember = "ambarlar"
        Me.AmbarlarBindingSource.DataSource = Me.Setmiqdar
        '
        'Setmiqdar
        '
        Me.Setmiqdar.DataSetName = "setmiqdar"
        Me.Setmiqdar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(475, 12)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Mövcud Say"
        '
        'sayimSpinEdit4
        '
        Me.sayimSpinEdit4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sayimSpinEdit4.Location = New System.Drawing.Point(477, 32)
        Me.sayimSpinEdit4.Name = "sayimSpinEdit4"
        Me.sayimSpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sayimSpinEdit4.Size = New System.Drawing.Size(72, 22)
        Me.sayimSpinEdit4.TabIndex = 9
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(814, 31)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(48, 21)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Əlavə Et"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(578, 32)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(230, 22)
        Me.TextEdit1.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(578, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Qeydlər"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(380, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(27, 14)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Çıxış"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(276, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Giriş"
        '
        'eksikSpinEdit3
        '
        Me.eksikSpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.eksikSpinEdit3.Location = New System.Drawing.Point(380, 32)
        Me.eksikSpinEdit3.Name = "eksikSpinEdit3"
        Me.eksikSpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.eksikSpinEdit3.Size = New System.Drawing.Size(82, 22)
        Me.eksikSpinEdit3.TabIndex = 3
        '
        'artiqSpinEdit1
        '
        Me.artiqSpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.artiqSpinEdit1.Location = New System.Drawing.Point(276, 32)
        Me.artiqSpinEdit1.Name = "artiqSpinEdit1"
        Me.artiqSpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.artiqSpinEdit1.Size = New System.Drawing.Size(86, 22)
        Me.artiqSpinEdit1.TabIndex = 2
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(170, 32)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(96, 22)
        Me.DateEdit1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(170, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Tarix"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "LabelControl6"
        '
        'QaliqBindingSource
        '
        Me.QaliqBindingSource.DataMember = "qaliq"
        Me.QaliqBindingSource.DataSource = Me.Setmiqdar
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.qaliqSpinEdit2)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 487)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(960, 117)
        Me.PanelControl2.TabIndex = 7
        '
        'qaliqSpinEdit2
        '
        Me.qaliqSpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaliqBindingSource, "qaliq", True))
        Me.qaliqSpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.qaliqSpinEdit2.Enabled = False
        Me.qaliqSpinEdit2.Location = New System.Drawing.Point(409, 18)
        Me.qaliqSpinEdit2.Name = "qaliqSpinEdit2"
        Me.qaliqSpinEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Firebrick
        Me.qaliqSpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.qaliqSpinEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.qaliqSpinEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.qaliqSpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.qaliqSpinEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.qaliqSpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.qaliqSpinEdit2.Size = New System.Drawing.Size(152, 32)
        Me.qaliqSpinEdit2.TabIndex = 8
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.Qaliq2BindingSource1
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GridControl2.Location = New System.Drawing.Point(578, 2)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(380, 113)
        Me.GridControl2.TabIndex = 11
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'Qaliq2BindingSource1
        '
        Me.Qaliq2BindingSource1.DataMember = "qaliq2"
        Me.Qaliq2BindingSource1.DataSource = Me.Setmiqdar
        '
        'GridView2
        '
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colqaliq, Me.colidambar1, Me.colambarad, Me.colidmal1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsFind.AllowFindPanel = False
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Qal;q"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qaliq", "{0:0.##}")})
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 1
        '
        'colidambar1
        '
        Me.colidambar1.FieldName = "idambar"
        Me.colidambar1.Name = "colidambar1"
        '
        'colambarad
        '
        Me.colambarad.Caption = "Ambar"
        Me.colambarad.FieldName = "ambarad"
        Me.colambarad.Name = "colambarad"
        Me.colambarad.Visible = True
        Me.colambarad.VisibleIndex = 0
        '
        'colidmal1
        '
        Me.colidmal1.FieldName = "idmal"
        Me.colidmal1.Name = "colidmal1"
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.MalhereketBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 70)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(960, 417)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SilməkToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(110, 26)
        '
        'SilməkToolStripMenuItem
        '
        Me.SilməkToolStripMenuItem.Name = "SilməkToolStripMenuItem"
        Me.SilməkToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.SilməkToolStripMenuItem.Text = "Silmək"
        '
        'MalhereketBindingSource
        '
        Me.MalhereketBindingSource.DataMember = "malhereket"
        Me.MalhereketBindingSource.DataSource = Me.Setmiqdar
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidservis, Me.colidqaime, Me.colidqaimetipi, Me.colidherekettipi, Me.colidhereket, Me.colidcari, Me.colidambar, Me.colidmal, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colgiren, Me.colcixan, Me.colcixanqiymet, Me.colgirenqiymet, Me.colendrimsonracixanqiymet, Me.colsatisqiymeti, Me.colendirimfaiz, Me.colendirimmebleg, Me.coledv, Me.coledvmebleg, Me.colidistifadeci, Me.colbarkod, Me.colmiqdar, Me.colqiymet, Me.colmehsulad, Me.colnomre, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.AllowMruItems = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colidservis
        '
        Me.colidservis.FieldName = "idservis"
        Me.colidservis.Name = "colidservis"
        '
        'colidqaime
        '
        Me.colidqaime.FieldName = "idqaime"
        Me.colidqaime.Name = "colidqaime"
        '
        'colidqaimetipi
        '
        Me.colidqaimetipi.FieldName = "idqaimetipi"
        Me.colidqaimetipi.Name = "colidqaimetipi"
        '
        'colidherekettipi
        '
        Me.colidherekettipi.FieldName = "idherekettipi"
        Me.colidherekettipi.Name = "colidherekettipi"
        '
        'colidhereket
        '
        Me.colidhereket.FieldName = "idhereket"
        Me.colidhereket.Name = "colidhereket"
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        '
        'colidambar
        '
        Me.colidambar.FieldName = "idambar"
        Me.colidambar.Name = "colidambar"
        '
        'colidmal
        '
        Me.colidmal.FieldName = "idmal"
        Me.colidmal.Name = "colidmal"
        '
        'coltarix1
        '
        Me.coltarix1.Caption = "Tarix"
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.Visible = True
        Me.coltarix1.VisibleIndex = 1
        Me.coltarix1.Width = 115
        '
        'coltarix2
        '
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        '
        'colsaat
        '
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        '
        'colgiren
        '
        Me.colgiren.Caption = "Giriş"
        Me.colgiren.DisplayFormat.FormatString = "n2"
        Me.colgiren.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        Me.colgiren.Visible = True
        Me.colgiren.VisibleIndex = 3
        Me.colgiren.Width = 172
        '
        'colcixan
        '
        Me.colcixan.Caption = "Çıxış"
        Me.colcixan.DisplayFormat.FormatString = "n2"
        Me.colcixan.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcixan.FieldName = "cixan"
        Me.colcixan.Name = "colcixan"
        Me.colcixan.Visible = True
        Me.colcixan.VisibleIndex = 4
        Me.colcixan.Width = 164
        '
        'colcixanqiymet
        '
        Me.colcixanqiymet.FieldName = "cixanqiymet"
        Me.colcixanqiymet.Name = "colcixanqiymet"
        '
        'colgirenqiymet
        '
        Me.colgirenqiymet.FieldName = "girenqiymet"
        Me.colgirenqiymet.Name = "colgirenqiymet"
        '
        'colendrimsonracixanqiymet
        '
        Me.colendrimsonracixanqiymet.FieldName = "endrimsonracixanqiymet"
        Me.colendrimsonracixanqiymet.Name = "colendrimsonracixanqiymet"
        '
        'colsatisqiymeti
        '
        Me.colsatisqiymeti.FieldName = "satisqiymeti"
        Me.colsatisqiymeti.Name = "colsatisqiymeti"
        '
        'colendirimfaiz
        '
        Me.colendirimfaiz.FieldName = "endirimfaiz"
        Me.colendirimfaiz.Name = "colendirimfaiz"
        '
        'colendirimmebleg
        '
        Me.colendirimmebleg.FieldName = "endirimmebleg"
        Me.colendirimmebleg.Name = "colendirimmebleg"
        '
        'coledv
        '
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        '
        'coledvmebleg
        '
        Me.coledvmebleg.FieldName = "edvmebleg"
        Me.coledvmebleg.Name = "coledvmebleg"
        '
        'colidistifadeci
        '
        Me.colidistifadeci.FieldName = "idistifadeci"
        Me.colidistifadeci.Name = "colidistifadeci"
        '
        'colbarkod
        '
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        '
        'colmiqdar
        '
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        '
        'colqiymet
        '
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        '
        'colmehsulad
        '
        Me.colmehsulad.FieldName = "mehsulad"
        Me.colmehsulad.Name = "colmehsulad"
        '
        'colnomre
        '
        Me.colnomre.FieldName = "nomre"
        Me.colnomre.Name = "colnomre"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Qeyd"
        Me.GridColumn1.FieldName = "qeydler"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 219
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.BackColor = System.Drawing.Color.Tomato
        Me.GridColumn2.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn2.Caption = "Əvvəlki Qalıq"
        Me.GridColumn2.DisplayFormat.FormatString = "n2"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "sayimqaliq"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowShowHide = False
        Me.GridColumn2.Width = 126
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Ambar"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn3.FieldName = "idambar"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 175
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.AmbarmiqdarBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "ambarad"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'AmbarmiqdarBindingSource
        '
        Me.AmbarmiqdarBindingSource.DataMember = "ambarmiqdar"
        Me.AmbarmiqdarBindingSource.DataSource = Me.Setmiqdar
        '
        'MalhereketTableAdapter
        '
        Me.MalhereketTableAdapter.ClearBeforeFill = True
        '
        'QaliqTableAdapter
        '
        Me.QaliqTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.ambarmiqdarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.malhereketTableAdapter = Me.MalhereketTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setmiqdarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AmbarlarTableAdapter
        '
        Me.AmbarlarTableAdapter.ClearBeforeFill = True
        '
        'AmbarmiqdarTableAdapter
        '
        Me.AmbarmiqdarTableAdapter.ClearBeforeFill = True
        '
        'Qaliq2BindingSource
        '
        Me.Qaliq2BindingSource.DataMember = "qaliq2"
        Me.Qaliq2BindingSource.DataSource = Me.Setmiqdar
        '
        'Qaliq2TableAdapter
        '
        Me.Qaliq2TableAdapter.ClearBeforeFill = True
        '
        'miqdarduzeltme
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 604)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "miqdarduzeltme"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Miqdar Giriş Çıxış"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setmiqdar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sayimSpinEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eksikSpinEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.artiqSpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.qaliqSpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qaliq2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbarmiqdarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qaliq2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Setmiqdar As setmiqdar
    Friend WithEvents MalhereketBindingSource As BindingSource
    Friend WithEvents MalhereketTableAdapter As setmiqdarTableAdapters.malhereketTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidservis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqaime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqaimetipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidherekettipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidhereket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidcari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidambar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixanqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgirenqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendrimsonracixanqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsatisqiymeti As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimfaiz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledvmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiqdar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsulad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eksikSpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents artiqSpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents QaliqBindingSource As BindingSource
    Friend WithEvents QaliqTableAdapter As setmiqdarTableAdapters.qaliqTableAdapter
    Friend WithEvents TableAdapterManager As setmiqdarTableAdapters.TableAdapterManager
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents SilməkToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sayimSpinEdit4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmbarlarBindingSource As BindingSource
    Friend WithEvents AmbarlarTableAdapter As setmiqdarTableAdapters.ambarlarTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AmbarmiqdarBindingSource As BindingSource
    Friend WithEvents AmbarmiqdarTableAdapter As setmiqdarTableAdapters.ambarmiqdarTableAdapter
    Friend WithEvents qaliqSpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Qaliq2BindingSource As BindingSource
    Friend WithEvents Qaliq2TableAdapter As setmiqdarTableAdapters.qaliq2TableAdapter
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents Qaliq2BindingSource1 As BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidambar1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colambarad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmal1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
