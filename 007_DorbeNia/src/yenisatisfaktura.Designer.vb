Imports DevExpress.XtraBars
Partial Class yenisatisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(yenisatisfaktura))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtqaime = New DevExpress.XtraEditors.TextEdit()
        Me.QaimelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New DorbeNia.setperakende()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.idcarispinedit = New DevExpress.XtraEditors.LookUpEdit()
        Me.CarisiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende1 = New DorbeNia.setperakende()
        Me.toplamacheckedit = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnprinter = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsave_close = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.edvspin = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.yekunspin = New DevExpress.XtraEditors.SpinEdit()
        Me.meblegspin = New DevExpress.XtraEditors.SpinEdit()
        Me.faizspin = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.endirimspin = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtqeyd = New DevExpress.XtraEditors.TextEdit()
        Me.PerakendemalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerakendemalhereketTableAdapter = New DorbeNia.setperakendeTableAdapters.PerakendemalhereketTableAdapter()
        Me.MehsulaxtarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulaxtarTableAdapter = New DorbeNia.setperakendeTableAdapters.mehsulaxtarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setperakendeTableAdapters.TableAdapterManager()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AyarTableAdapter = New DorbeNia.setperakendeTableAdapters.AyarTableAdapter()
        Me.MehsulqaliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MehsulqaliqTableAdapter = New DorbeNia.setperakendeTableAdapters.mehsulqaliqTableAdapter()
        Me.QaimelerTableAdapter = New DorbeNia.setperakendeTableAdapters.QaimelerTableAdapter()
        Me.CarisiyahiTableAdapter = New DorbeNia.setperakendeTableAdapters.CarisiyahiTableAdapter()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidhereket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colgirenqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colendirimfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colendirimmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatisqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMehsulad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MehsulolcuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.menfetqiymetgridcol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridcolumnicsay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvattype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.MehsulolcuTableAdapter = New DorbeNia.setperakendeTableAdapters.mehsulolcuTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtqaime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idcarispinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.toplamacheckedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.edvspin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yekunspin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meblegspin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.faizspin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.endirimspin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtqeyd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulqaliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.txtqaime)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.idcarispinedit)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1049, 149)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(444, 19)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl12.TabIndex = 17
        Me.LabelControl12.Text = "LabelControl12"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(344, 14)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(46, 23)
        Me.SimpleButton4.TabIndex = 4
        Me.SimpleButton4.Text = "***"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(120, 107)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Size = New System.Drawing.Size(209, 26)
        Me.TextEdit2.TabIndex = 3
        '
        'txtqaime
        '
        Me.txtqaime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "nomre", True))
        Me.txtqaime.Enabled = False
        Me.txtqaime.Location = New System.Drawing.Point(120, 75)
        Me.txtqaime.Name = "txtqaime"
        Me.txtqaime.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqaime.Properties.Appearance.Options.UseFont = True
        Me.txtqaime.Size = New System.Drawing.Size(209, 26)
        Me.txtqaime.TabIndex = 3
        '
        'QaimelerBindingSource
        '
        Me.QaimelerBindingSource.DataMember = "Qaimeler"
        Me.QaimelerBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "tarix1", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(120, 45)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(209, 24)
        Me.DateEdit1.TabIndex = 2
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(22, 110)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(76, 17)
        Me.LabelControl11.TabIndex = 1
        Me.LabelControl11.Text = "Faktura Nö :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(22, 49)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 17)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Tarix :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(22, 78)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 17)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Qaimə Nö :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(22, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(74, 17)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Cari Hesab :"
        '
        'idcarispinedit
        '
        Me.idcarispinedit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "idcari", True))
        Me.idcarispinedit.Location = New System.Drawing.Point(120, 13)
        Me.idcarispinedit.Name = "idcarispinedit"
        Me.idcarispinedit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idcarispinedit.Properties.Appearance.Options.UseFont = True
        Me.idcarispinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.idcarispinedit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cariad", "", 41, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qaliq", "", 34, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.idcarispinedit.Properties.DataSource = Me.CarisiyahiBindingSource
        Me.idcarispinedit.Properties.DisplayMember = "cariad"
        Me.idcarispinedit.Properties.NullText = ""
        Me.idcarispinedit.Properties.ValueMember = "id"
        Me.idcarispinedit.Size = New System.Drawing.Size(209, 26)
        Me.idcarispinedit.TabIndex = 0
        '
        'CarisiyahiBindingSource
        '
        Me.CarisiyahiBindingSource.DataMember = "Carisiyahi"
        Me.CarisiyahiBindingSource.DataSource = Me.Setperakende1
        '
        'Setperakende1
        '
        Me.Setperakende1.DataSetName = "setperakende"
        Me.Setperakende1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'toplamacheckedit
        '
        Me.toplamacheckedit.EditValue = True
        Me.toplamacheckedit.Location = New System.Drawing.Point(406, 16)
        Me.toplamacheckedit.Name = "toplamacheckedit"
        Me.toplamacheckedit.Properties.Caption = "Məhsullar Toplansın"
        Me.toplamacheckedit.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.toplamacheckedit.Size = New System.Drawing.Size(132, 20)
        Me.toplamacheckedit.TabIndex = 5
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.toplamacheckedit)
        Me.PanelControl2.Controls.Add(Me.SpinEdit2)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 149)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1049, 50)
        Me.PanelControl2.TabIndex = 1
        '
        'SpinEdit2
        '
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(320, 12)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.DisplayFormat.FormatString = "n0"
        Me.SpinEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Size = New System.Drawing.Size(69, 26)
        Me.SpinEdit2.TabIndex = 7
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(120, 12)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(194, 26)
        Me.TextEdit1.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(22, 16)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(80, 17)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Barkod Oxud"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(439, 6)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton1.Size = New System.Drawing.Size(58, 28)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "Endirim"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Location = New System.Drawing.Point(25, 6)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton5.Size = New System.Drawing.Size(67, 28)
        Me.SimpleButton5.TabIndex = 6
        Me.SimpleButton5.Text = "Məhsullar"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.Location = New System.Drawing.Point(330, 6)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton10.Size = New System.Drawing.Size(92, 28)
        Me.SimpleButton10.TabIndex = 6
        Me.SimpleButton10.Text = "Stok Audit Log"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.Location = New System.Drawing.Point(194, 6)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton9.Size = New System.Drawing.Size(121, 28)
        Me.SimpleButton9.TabIndex = 6
        Me.SimpleButton9.Text = "Məhsul Hərəkətləri"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Location = New System.Drawing.Point(102, 6)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton7.Size = New System.Drawing.Size(86, 28)
        Me.SimpleButton7.TabIndex = 6
        Me.SimpleButton7.Text = "Yeni Məhsul"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.SimpleButton3)
        Me.PanelControl3.Controls.Add(Me.btnprinter)
        Me.PanelControl3.Controls.Add(Me.btnsave_close)
        Me.PanelControl3.Controls.Add(Me.btnsave)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 513)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1049, 54)
        Me.PanelControl3.TabIndex = 2
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Enabled = False
        Me.SimpleButton3.Location = New System.Drawing.Point(285, 14)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(85, 28)
        Me.SimpleButton3.TabIndex = 6
        Me.SimpleButton3.Text = "Excel yarad"
        '
        'btnprinter
        '
        Me.btnprinter.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprinter.Appearance.Options.UseFont = True
        Me.btnprinter.Enabled = False
        Me.btnprinter.Location = New System.Drawing.Point(194, 14)
        Me.btnprinter.Name = "btnprinter"
        Me.btnprinter.Size = New System.Drawing.Size(85, 28)
        Me.btnprinter.TabIndex = 5
        Me.btnprinter.Text = "Çap"
        '
        'btnsave_close
        '
        Me.btnsave_close.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave_close.Appearance.Options.UseFont = True
        Me.btnsave_close.Location = New System.Drawing.Point(93, 14)
        Me.btnsave_close.Name = "btnsave_close"
        Me.btnsave_close.Size = New System.Drawing.Size(95, 28)
        Me.btnsave_close.TabIndex = 5
        Me.btnsave_close.Text = "Saxla Və Çıxış"
        '
        'btnsave
        '
        Me.btnsave.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Appearance.Options.UseFont = True
        Me.btnsave.Location = New System.Drawing.Point(12, 14)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 28)
        Me.btnsave.TabIndex = 5
        Me.btnsave.Text = "Saxla"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.PanelControl5)
        Me.PanelControl4.Controls.Add(Me.LabelControl9)
        Me.PanelControl4.Controls.Add(Me.txtqeyd)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 331)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1049, 182)
        Me.PanelControl4.TabIndex = 3
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.edvspin)
        Me.PanelControl5.Controls.Add(Me.LabelControl10)
        Me.PanelControl5.Controls.Add(Me.yekunspin)
        Me.PanelControl5.Controls.Add(Me.meblegspin)
        Me.PanelControl5.Controls.Add(Me.faizspin)
        Me.PanelControl5.Controls.Add(Me.LabelControl8)
        Me.PanelControl5.Controls.Add(Me.LabelControl7)
        Me.PanelControl5.Controls.Add(Me.endirimspin)
        Me.PanelControl5.Controls.Add(Me.LabelControl6)
        Me.PanelControl5.Controls.Add(Me.LabelControl5)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl5.Location = New System.Drawing.Point(801, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(246, 178)
        Me.PanelControl5.TabIndex = 6
        '
        'edvspin
        '
        Me.edvspin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "edvtoplam", True))
        Me.edvspin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edvspin.Location = New System.Drawing.Point(126, 42)
        Me.edvspin.Name = "edvspin"
        Me.edvspin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edvspin.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edvspin.Properties.Appearance.Options.UseBackColor = True
        Me.edvspin.Properties.Appearance.Options.UseFont = True
        Me.edvspin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edvspin.Properties.DisplayFormat.FormatString = "n2"
        Me.edvspin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.edvspin.Properties.EditFormat.FormatString = "n2"
        Me.edvspin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.edvspin.Properties.MaskSettings.Set("mask", "n2")
        Me.edvspin.Properties.ReadOnly = True
        Me.edvspin.Size = New System.Drawing.Size(100, 26)
        Me.edvspin.TabIndex = 7
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(72, 46)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(25, 17)
        Me.LabelControl10.TabIndex = 8
        Me.LabelControl10.Text = "Ədv"
        '
        'yekunspin
        '
        Me.yekunspin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "yekunmebleg", True))
        Me.yekunspin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.yekunspin.Location = New System.Drawing.Point(126, 134)
        Me.yekunspin.Name = "yekunspin"
        Me.yekunspin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.yekunspin.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yekunspin.Properties.Appearance.Options.UseBackColor = True
        Me.yekunspin.Properties.Appearance.Options.UseFont = True
        Me.yekunspin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.yekunspin.Properties.DisplayFormat.FormatString = "n2"
        Me.yekunspin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.yekunspin.Properties.EditFormat.FormatString = "n2"
        Me.yekunspin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.yekunspin.Properties.MaskSettings.Set("mask", "n2")
        Me.yekunspin.Properties.ReadOnly = True
        Me.yekunspin.Size = New System.Drawing.Size(100, 26)
        Me.yekunspin.TabIndex = 0
        '
        'meblegspin
        '
        Me.meblegspin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "mebleg", True))
        Me.meblegspin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.meblegspin.Location = New System.Drawing.Point(126, 11)
        Me.meblegspin.Name = "meblegspin"
        Me.meblegspin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.meblegspin.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.meblegspin.Properties.Appearance.Options.UseBackColor = True
        Me.meblegspin.Properties.Appearance.Options.UseFont = True
        Me.meblegspin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.meblegspin.Properties.DisplayFormat.FormatString = "n2"
        Me.meblegspin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.meblegspin.Properties.EditFormat.FormatString = "n2"
        Me.meblegspin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.meblegspin.Properties.MaskSettings.Set("mask", "n2")
        Me.meblegspin.Properties.ReadOnly = True
        Me.meblegspin.Size = New System.Drawing.Size(100, 26)
        Me.meblegspin.TabIndex = 0
        '
        'faizspin
        '
        Me.faizspin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "endirimfaiz", True))
        Me.faizspin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.faizspin.Location = New System.Drawing.Point(126, 74)
        Me.faizspin.Name = "faizspin"
        Me.faizspin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.faizspin.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faizspin.Properties.Appearance.Options.UseBackColor = True
        Me.faizspin.Properties.Appearance.Options.UseFont = True
        Me.faizspin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.faizspin.Properties.DisplayFormat.FormatString = "n2"
        Me.faizspin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.faizspin.Properties.EditFormat.FormatString = "n2"
        Me.faizspin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.faizspin.Properties.MaskSettings.Set("mask", "n2")
        Me.faizspin.Properties.ReadOnly = True
        Me.faizspin.Size = New System.Drawing.Size(100, 26)
        Me.faizspin.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(59, 138)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(38, 17)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Yekun"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(49, 108)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 17)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "Endirim"
        '
        'endirimspin
        '
        Me.endirimspin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "endirim", True))
        Me.endirimspin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.endirimspin.Location = New System.Drawing.Point(126, 104)
        Me.endirimspin.Name = "endirimspin"
        Me.endirimspin.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.endirimspin.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.endirimspin.Properties.Appearance.Options.UseBackColor = True
        Me.endirimspin.Properties.Appearance.Options.UseFont = True
        Me.endirimspin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.endirimspin.Properties.DisplayFormat.FormatString = "n2"
        Me.endirimspin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.endirimspin.Properties.EditFormat.FormatString = "n2"
        Me.endirimspin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.endirimspin.Properties.MaskSettings.Set("mask", "n2")
        Me.endirimspin.Properties.ReadOnly = True
        Me.endirimspin.Size = New System.Drawing.Size(100, 26)
        Me.endirimspin.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(19, 78)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 17)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Endirim faiz "
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(51, 15)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(46, 17)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Məbləğ"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(22, 18)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(35, 15)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "Qeyd :"
        '
        'txtqeyd
        '
        Me.txtqeyd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtqeyd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.QaimelerBindingSource, "qeydler", True))
        Me.txtqeyd.Location = New System.Drawing.Point(76, 14)
        Me.txtqeyd.Name = "txtqeyd"
        Me.txtqeyd.Size = New System.Drawing.Size(695, 22)
        Me.txtqeyd.TabIndex = 4
        '
        'PerakendemalhereketBindingSource
        '
        Me.PerakendemalhereketBindingSource.DataMember = "Perakendemalhereket"
        Me.PerakendemalhereketBindingSource.DataSource = Me.Setperakende
        '
        'PerakendemalhereketTableAdapter
        '
        Me.PerakendemalhereketTableAdapter.ClearBeforeFill = True
        '
        'MehsulaxtarBindingSource
        '
        Me.MehsulaxtarBindingSource.DataMember = "mehsulaxtar"
        Me.MehsulaxtarBindingSource.DataSource = Me.Setperakende
        '
        'MehsulaxtarTableAdapter
        '
        Me.MehsulaxtarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.PerakendemalhereketTableAdapter = Me.PerakendemalhereketTableAdapter
        Me.TableAdapterManager.QaimelerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setperakende
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'MehsulqaliqBindingSource
        '
        Me.MehsulqaliqBindingSource.DataMember = "mehsulqaliq"
        Me.MehsulqaliqBindingSource.DataSource = Me.Setperakende
        '
        'MehsulqaliqTableAdapter
        '
        Me.MehsulqaliqTableAdapter.ClearBeforeFill = True
        '
        'QaimelerTableAdapter
        '
        Me.QaimelerTableAdapter.ClearBeforeFill = True
        '
        'CarisiyahiTableAdapter
        '
        Me.CarisiyahiTableAdapter.ClearBeforeFill = True
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.SimpleButton6)
        Me.PanelControl6.Controls.Add(Me.SimpleButton2)
        Me.PanelControl6.Controls.Add(Me.SimpleButton1)
        Me.PanelControl6.Controls.Add(Me.SimpleButton5)
        Me.PanelControl6.Controls.Add(Me.SimpleButton7)
        Me.PanelControl6.Controls.Add(Me.SimpleButton10)
        Me.PanelControl6.Controls.Add(Me.SimpleButton9)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 199)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(1049, 43)
        Me.PanelControl6.TabIndex = 6
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Location = New System.Drawing.Point(582, 6)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton6.Size = New System.Drawing.Size(126, 28)
        Me.SimpleButton6.TabIndex = 18
        Me.SimpleButton6.Text = "Excelden import"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Question
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(508, 6)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton2.Size = New System.Drawing.Size(59, 28)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "Ədv"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.PerakendemalhereketBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 242)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemSpinEdit1, Me.RepositoryItemSpinEdit2, Me.RepositoryItemSpinEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(1049, 89)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.SystemColors.Window
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.AppearancePrint.Preview.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidhereket, Me.colidcari, Me.colidambar, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colgiren, Me.colmiqdar, Me.colgirenqiymet, Me.colqiymet, Me.colendirimfaiz, Me.colendirimmebleg, Me.coledv, Me.colbarkod, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colSatisqiymet, Me.colMehsulad, Me.colidmal, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn11, Me.GridColumn19, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.menfetqiymetgridcol, Me.gridcolumnicsay, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.colqaliq, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.colvattype, Me.GridColumn34})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.GridView1.OptionsBehavior.UnboundColumnExpressionEditorMode = DevExpress.XtraEditors.ExpressionEditorMode.AutoComplete
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.OptionsColumn.AllowEdit = False
        Me.colid.OptionsColumn.AllowShowHide = False
        Me.colid.Width = 85
        '
        'colidhereket
        '
        Me.colidhereket.FieldName = "idqaime"
        Me.colidhereket.Name = "colidhereket"
        Me.colidhereket.OptionsColumn.AllowEdit = False
        Me.colidhereket.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        Me.colidcari.OptionsColumn.AllowEdit = False
        Me.colidcari.OptionsColumn.AllowShowHide = False
        '
        'colidambar
        '
        Me.colidambar.FieldName = "idambar"
        Me.colidambar.Name = "colidambar"
        Me.colidambar.OptionsColumn.AllowEdit = False
        Me.colidambar.OptionsColumn.AllowShowHide = False
        '
        'coltarix1
        '
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.OptionsColumn.AllowEdit = False
        Me.coltarix1.OptionsColumn.AllowShowHide = False
        '
        'coltarix2
        '
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        Me.coltarix2.OptionsColumn.AllowEdit = False
        Me.coltarix2.OptionsColumn.AllowShowHide = False
        '
        'colsaat
        '
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.OptionsColumn.AllowEdit = False
        Me.colsaat.OptionsColumn.AllowShowHide = False
        '
        'colgiren
        '
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        Me.colgiren.OptionsColumn.AllowEdit = False
        Me.colgiren.OptionsColumn.AllowShowHide = False
        '
        'colmiqdar
        '
        Me.colmiqdar.AppearanceCell.Options.UseTextOptions = True
        Me.colmiqdar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmiqdar.AppearanceHeader.Options.UseTextOptions = True
        Me.colmiqdar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmiqdar.Caption = "Miqdar"
        Me.colmiqdar.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colmiqdar.DisplayFormat.FormatString = "n2"
        Me.colmiqdar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        Me.colmiqdar.OptionsColumn.AllowShowHide = False
        Me.colmiqdar.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colmiqdar.ShowUnboundExpressionMenu = True
        Me.colmiqdar.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "miqdar", "{0:0.##}")})
        Me.colmiqdar.Visible = True
        Me.colmiqdar.VisibleIndex = 2
        Me.colmiqdar.Width = 97
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colgirenqiymet
        '
        Me.colgirenqiymet.FieldName = "girenqiymet"
        Me.colgirenqiymet.Name = "colgirenqiymet"
        Me.colgirenqiymet.OptionsColumn.AllowEdit = False
        Me.colgirenqiymet.OptionsColumn.AllowShowHide = False
        '
        'colqiymet
        '
        Me.colqiymet.AppearanceCell.Options.UseTextOptions = True
        Me.colqiymet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqiymet.AppearanceHeader.Options.UseTextOptions = True
        Me.colqiymet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqiymet.Caption = "Qiymət"
        Me.colqiymet.ColumnEdit = Me.RepositoryItemSpinEdit2
        Me.colqiymet.DisplayFormat.FormatString = "n2"
        Me.colqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        Me.colqiymet.OptionsColumn.AllowShowHide = False
        Me.colqiymet.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqiymet.ShowUnboundExpressionMenu = True
        Me.colqiymet.Visible = True
        Me.colqiymet.VisibleIndex = 3
        Me.colqiymet.Width = 121
        '
        'RepositoryItemSpinEdit2
        '
        Me.RepositoryItemSpinEdit2.AutoHeight = False
        Me.RepositoryItemSpinEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit2.DisplayFormat.FormatString = "n0"
        Me.RepositoryItemSpinEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit2.EditFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'colendirimfaiz
        '
        Me.colendirimfaiz.AppearanceCell.Options.UseTextOptions = True
        Me.colendirimfaiz.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colendirimfaiz.AppearanceHeader.Options.UseTextOptions = True
        Me.colendirimfaiz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colendirimfaiz.Caption = "Endirim %"
        Me.colendirimfaiz.ColumnEdit = Me.RepositoryItemSpinEdit3
        Me.colendirimfaiz.DisplayFormat.FormatString = "n2"
        Me.colendirimfaiz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirimfaiz.FieldName = "endirimfaiz"
        Me.colendirimfaiz.Name = "colendirimfaiz"
        Me.colendirimfaiz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colendirimfaiz.ShowUnboundExpressionMenu = True
        Me.colendirimfaiz.Visible = True
        Me.colendirimfaiz.VisibleIndex = 6
        Me.colendirimfaiz.Width = 104
        '
        'RepositoryItemSpinEdit3
        '
        Me.RepositoryItemSpinEdit3.AutoHeight = False
        Me.RepositoryItemSpinEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit3.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit3.EditFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'colendirimmebleg
        '
        Me.colendirimmebleg.AppearanceCell.Options.UseTextOptions = True
        Me.colendirimmebleg.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colendirimmebleg.AppearanceHeader.Options.UseTextOptions = True
        Me.colendirimmebleg.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colendirimmebleg.Caption = "Endirim Məbləği"
        Me.colendirimmebleg.DisplayFormat.FormatString = "n2"
        Me.colendirimmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirimmebleg.FieldName = "endirimmeblegi"
        Me.colendirimmebleg.Name = "colendirimmebleg"
        Me.colendirimmebleg.ShowUnboundExpressionMenu = True
        Me.colendirimmebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "endirimmeblegi", "{0:n2}")})
        Me.colendirimmebleg.UnboundExpression = "[qiymet] * [endirimfaiz] / (100 + [edv])"
        Me.colendirimmebleg.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colendirimmebleg.Width = 93
        '
        'coledv
        '
        Me.coledv.AppearanceCell.Options.UseTextOptions = True
        Me.coledv.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coledv.AppearanceHeader.Options.UseTextOptions = True
        Me.coledv.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coledv.Caption = "Ədv"
        Me.coledv.DisplayFormat.FormatString = "n"
        Me.coledv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        Me.coledv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coledv.ShowUnboundExpressionMenu = True
        Me.coledv.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.coledv.Visible = True
        Me.coledv.VisibleIndex = 4
        Me.coledv.Width = 61
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkodu"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.OptionsColumn.AllowEdit = False
        Me.colbarkod.OptionsColumn.AllowShowHide = False
        Me.colbarkod.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 0
        Me.colbarkod.Width = 149
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Ədv Xaric Qiymət"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "toplama"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.ShowUnboundExpressionMenu = True
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "toplama", "{0:0.##}")})
        Me.GridColumn1.UnboundExpression = "[qiymet] / (1 + [edv] / 100)"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "cixan"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowShowHide = False
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "girenqiymet"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowShowHide = False
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "cixanqiymet"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowShowHide = False
        '
        'colSatisqiymet
        '
        Me.colSatisqiymet.AppearanceCell.Options.UseTextOptions = True
        Me.colSatisqiymet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSatisqiymet.Caption = "Satış qiymet1"
        Me.colSatisqiymet.FieldName = "Satisqiymet"
        Me.colSatisqiymet.Name = "colSatisqiymet"
        Me.colSatisqiymet.OptionsColumn.AllowEdit = False
        Me.colSatisqiymet.OptionsColumn.AllowShowHide = False
        '
        'colMehsulad
        '
        Me.colMehsulad.Caption = "Məhsul Adı"
        Me.colMehsulad.FieldName = "mehsulad"
        Me.colMehsulad.Name = "colMehsulad"
        Me.colMehsulad.OptionsColumn.AllowEdit = False
        Me.colMehsulad.OptionsColumn.AllowFocus = False
        Me.colMehsulad.OptionsColumn.AllowShowHide = False
        Me.colMehsulad.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colMehsulad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsulad", "{0} Çeşid")})
        Me.colMehsulad.Visible = True
        Me.colMehsulad.VisibleIndex = 1
        Me.colMehsulad.Width = 197
        '
        'colidmal
        '
        Me.colidmal.FieldName = "idmal"
        Me.colidmal.Name = "colidmal"
        Me.colidmal.OptionsColumn.AllowEdit = False
        Me.colidmal.OptionsColumn.AllowShowHide = False
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Endirimli Qiymət"
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "endirimliqiymet"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.ShowUnboundExpressionMenu = True
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kdvsizqiymet", "{0:0.##}")})
        Me.GridColumn5.UnboundExpression = "[GridColumn15] / (1 + [edv] / 100)"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Ədv Məbləği"
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "kdvmeblegi"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.ShowUnboundExpressionMenu = True
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "kdvmeblegi", "{0:n2}")})
        Me.GridColumn6.UnboundExpression = "1 * [GridColumn15] - [endirimliqiymet]"
        Me.GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Ümumi Toplam"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "Umumitoplam"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.ShowUnboundExpressionMenu = True
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Umumitoplam", "{0:n2}")})
        Me.GridColumn7.UnboundExpression = "[miqdar] * [qiymet]"
        Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn7.Width = 97
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Ədv Toplam"
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "edvtoplam"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.ShowUnboundExpressionMenu = True
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "edvtoplam", "{0:0.##}")})
        Me.GridColumn8.UnboundExpression = "[kdvmeblegi] * [miqdar]"
        Me.GridColumn8.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.FieldName = "idistifadeci"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowShowHide = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "GridColumn12"
        Me.GridColumn12.FieldName = "nomre"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowShowHide = False
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "Endirim Məbləği"
        Me.GridColumn13.FieldName = "endirimmebleg"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowShowHide = False
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "Ədv Məbləği"
        Me.GridColumn14.FieldName = "edvmebleg"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowShowHide = False
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "E\Qiymət"
        Me.GridColumn15.DisplayFormat.FormatString = "n2"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "GridColumn15"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.ShowUnboundExpressionMenu = True
        Me.GridColumn15.UnboundExpression = "1 * [qiymet] * (100 - [endirimfaiz]) / 100"
        Me.GridColumn15.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn15.Width = 114
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "Toplam"
        Me.GridColumn16.DisplayFormat.FormatString = "n2"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "GridColumn16"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.OptionsColumn.AllowShowHide = False
        Me.GridColumn16.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn16.ShowUnboundExpressionMenu = True
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn16", "{0:n2}")})
        Me.GridColumn16.UnboundExpression = "[miqdar] * [GridColumn15]"
        Me.GridColumn16.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        Me.GridColumn16.Width = 87
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "Yekun endirim toplam"
        Me.GridColumn17.DisplayFormat.FormatString = "n2"
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn17.FieldName = "GridColumn17"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.ShowUnboundExpressionMenu = True
        Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn17", "{0:n2}")})
        Me.GridColumn17.UnboundExpression = "[miqdar] * [qiymet] * ([endirimfaiz] / 100)"
        Me.GridColumn17.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "Endirim sonra satilan qiymet"
        Me.GridColumn18.FieldName = "endrimsonracixanqiymet"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowShowHide = False
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "itemqodetype"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowShowHide = False
        '
        'GridColumn19
        '
        Me.GridColumn19.FieldName = "itemquantytpye"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowShowHide = False
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Ölçü"
        Me.GridColumn21.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn21.FieldName = "idolcu"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowFocus = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.MehsulolcuBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "olcu"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'MehsulolcuBindingSource
        '
        Me.MehsulolcuBindingSource.DataMember = "mehsulolcu"
        Me.MehsulolcuBindingSource.DataSource = Me.Setperakende
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "idqaimetipi"
        Me.GridColumn22.FieldName = "idqaimetipi"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowShowHide = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "GridColumn23"
        Me.GridColumn23.FieldName = "idkassasilinme"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowShowHide = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "GridColumn24"
        Me.GridColumn24.FieldName = "silinme"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowShowHide = False
        '
        'GridColumn25
        '
        Me.GridColumn25.FieldName = "qeydler"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowShowHide = False
        '
        'menfetqiymetgridcol
        '
        Me.menfetqiymetgridcol.Caption = "GridColumn26"
        Me.menfetqiymetgridcol.FieldName = "menfetqiymet"
        Me.menfetqiymetgridcol.Name = "menfetqiymetgridcol"
        Me.menfetqiymetgridcol.OptionsColumn.AllowShowHide = False
        '
        'gridcolumnicsay
        '
        Me.gridcolumnicsay.FieldName = "icsay"
        Me.gridcolumnicsay.Name = "gridcolumnicsay"
        Me.gridcolumnicsay.OptionsColumn.AllowEdit = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "İç Miqdar"
        Me.GridColumn26.FieldName = "GridColumn26"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.UnboundExpression = "[miqdar] * [icsay]"
        Me.GridColumn26.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "İç Qiymət"
        Me.GridColumn27.FieldName = "GridColumn27"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.UnboundExpression = "[GridColumn15] / [icsay]"
        Me.GridColumn27.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Kodu"
        Me.GridColumn28.CustomizationCaption = "Kod"
        Me.GridColumn28.FieldName = "kod"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Qaliq"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.OptionsColumn.AllowEdit = False
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "idsatici"
        Me.GridColumn29.FieldName = "idsatici"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.AllowFocus = False
        Me.GridColumn29.OptionsColumn.AllowShowHide = False
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Satıcı"
        Me.GridColumn30.FieldName = "satici"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Setir Toplam"
        Me.GridColumn31.FieldName = "setirtoplam"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.AllowFocus = False
        Me.GridColumn31.OptionsColumn.AllowShowHide = False
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "İadə Sətr Toplam"
        Me.GridColumn32.FieldName = "iadesetirtoplam"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.AllowFocus = False
        Me.GridColumn32.OptionsColumn.AllowShowHide = False
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Satış Qiymət 2"
        Me.GridColumn33.FieldName = "sqiymet2"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn33.Width = 42
        '
        'colvattype
        '
        Me.colvattype.Caption = "Ədv Tipi"
        Me.colvattype.FieldName = "vattype"
        Me.colvattype.Name = "colvattype"
        '
        'GridColumn34
        '
        Me.GridColumn34.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowIncrementalSearch = False
        Me.GridColumn34.OptionsColumn.AllowMove = False
        Me.GridColumn34.OptionsColumn.AllowShowHide = False
        Me.GridColumn34.OptionsColumn.AllowSize = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 8
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        EditorButtonImageOptions1.Image = CType(resources.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'MehsulolcuTableAdapter
        '
        Me.MehsulolcuTableAdapter.ClearBeforeFill = True
        '
        'yenisatisfaktura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1049, 567)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "yenisatisfaktura"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satış Faktura"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtqaime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idcarispinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.toplamacheckedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.edvspin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yekunspin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meblegspin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.faizspin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.endirimspin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtqeyd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
