<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mexaric1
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
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Tarix1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.HereketlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setodemeler = New DorbeNia.setodemeler()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.IdteyinatSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TeyyinatlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.QaimenoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IdcariSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.CarilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdkassaSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.KassalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdodemeSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.OdemetiplerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MexaricSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.HereketlerTableAdapter = New DorbeNia.setodemelerTableAdapters.hereketlerTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setodemelerTableAdapters.TableAdapterManager()
        Me.KassalarTableAdapter = New DorbeNia.setodemelerTableAdapters.kassalarTableAdapter()
        Me.OdemetiplerTableAdapter = New DorbeNia.setodemelerTableAdapters.odemetiplerTableAdapter()
        Me.CarilerTableAdapter = New DorbeNia.setodemelerTableAdapters.carilerTableAdapter()
        Me.TeyyinatlarTableAdapter = New DorbeNia.setodemelerTableAdapters.teyyinatlarTableAdapter()
        Me.AyarTableAdapter = New DorbeNia.setodemelerTableAdapters.AyarTableAdapter()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.Tarix1DateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarix1DateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HereketlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.IdteyinatSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeyyinatlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaimenoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdcariSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdkassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdodemeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OdemetiplerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MexaricSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 321)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(485, 46)
        Me.Panel1.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(404, 11)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Çıxış"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(93, 11)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Yeni"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Saxla"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Tarix1DateEdit
        '
        Me.Tarix1DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "tarix1", True))
        Me.Tarix1DateEdit.EditValue = Nothing
        Me.Tarix1DateEdit.Location = New System.Drawing.Point(65, 29)
        Me.Tarix1DateEdit.Name = "Tarix1DateEdit"
        Me.Tarix1DateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tarix1DateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tarix1DateEdit.Size = New System.Drawing.Size(414, 20)
        Me.Tarix1DateEdit.StyleController = Me.LayoutControl1
        Me.Tarix1DateEdit.TabIndex = 2
        '
        'HereketlerBindingSource
        '
        Me.HereketlerBindingSource.DataMember = "hereketler"
        Me.HereketlerBindingSource.DataSource = Me.Setodemeler
        '
        'Setodemeler
        '
        Me.Setodemeler.DataSetName = "setodemeler"
        Me.Setodemeler.Locale = New System.Globalization.CultureInfo("az-Latn-AZ")
        Me.Setodemeler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.IdteyinatSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.Tarix1DateEdit)
        Me.LayoutControl1.Controls.Add(Me.ButtonEdit1)
        Me.LayoutControl1.Controls.Add(Me.QaimenoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.IdcariSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdkassaSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdodemeSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.MexaricSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.QeydlerTextEdit)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(485, 313)
        Me.LayoutControl1.TabIndex = 35
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoEllipsis = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(6, 288)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(473, 19)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 22
        '
        'IdteyinatSpinEdit
        '
        Me.IdteyinatSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idteyinat", True))
        Me.IdteyinatSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdteyinatSpinEdit.Location = New System.Drawing.Point(65, 119)
        Me.IdteyinatSpinEdit.Name = "IdteyinatSpinEdit"
        Me.IdteyinatSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdteyinatSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("teyinatad", "", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdteyinatSpinEdit.Properties.DataSource = Me.TeyyinatlarBindingSource
        Me.IdteyinatSpinEdit.Properties.DisplayMember = "teyinatad"
        Me.IdteyinatSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdteyinatSpinEdit.Properties.NullText = ""
        Me.IdteyinatSpinEdit.Properties.ValueMember = "id"
        Me.IdteyinatSpinEdit.Size = New System.Drawing.Size(333, 20)
        Me.IdteyinatSpinEdit.StyleController = Me.LayoutControl1
        Me.IdteyinatSpinEdit.TabIndex = 33
        '
        'TeyyinatlarBindingSource
        '
        Me.TeyyinatlarBindingSource.DataMember = "teyyinatlar"
        Me.TeyyinatlarBindingSource.DataSource = Me.Setodemeler
        '
        'ButtonEdit1
        '
        Me.ButtonEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "nomre", True))
        Me.ButtonEdit1.Enabled = False
        Me.ButtonEdit1.Location = New System.Drawing.Point(65, 51)
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ButtonEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ButtonEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ButtonEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEdit1.Size = New System.Drawing.Size(414, 20)
        Me.ButtonEdit1.StyleController = Me.LayoutControl1
        Me.ButtonEdit1.TabIndex = 21
        '
        'QaimenoTextEdit
        '
        Me.QaimenoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "qaimeno", True))
        Me.QaimenoTextEdit.Location = New System.Drawing.Point(65, 73)
        Me.QaimenoTextEdit.Name = "QaimenoTextEdit"
        Me.QaimenoTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.QaimenoTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.QaimenoTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.QaimenoTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.QaimenoTextEdit.Size = New System.Drawing.Size(414, 20)
        Me.QaimenoTextEdit.StyleController = Me.LayoutControl1
        Me.QaimenoTextEdit.TabIndex = 20
        '
        'IdcariSpinEdit
        '
        Me.IdcariSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idcari", True))
        Me.IdcariSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdcariSpinEdit.Enabled = False
        Me.IdcariSpinEdit.Location = New System.Drawing.Point(65, 95)
        Me.IdcariSpinEdit.Name = "IdcariSpinEdit"
        Me.IdcariSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IdcariSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IdcariSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.IdcariSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.IdcariSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdcariSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cariad", "Cari Hesab", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("kodu", "Kodu", 33, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdcariSpinEdit.Properties.DataSource = Me.CarilerBindingSource
        Me.IdcariSpinEdit.Properties.DisplayMember = "cariad"
        Me.IdcariSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdcariSpinEdit.Properties.NullText = ""
        Me.IdcariSpinEdit.Properties.PopupSizeable = False
        Me.IdcariSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdcariSpinEdit.Properties.ValueMember = "id"
        Me.IdcariSpinEdit.Size = New System.Drawing.Size(333, 20)
        Me.IdcariSpinEdit.StyleController = Me.LayoutControl1
        Me.IdcariSpinEdit.TabIndex = 17
        '
        'CarilerBindingSource
        '
        Me.CarilerBindingSource.DataMember = "cariler"
        Me.CarilerBindingSource.DataSource = Me.Setodemeler
        '
        'IdkassaSpinEdit
        '
        Me.IdkassaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idkassa", True))
        Me.IdkassaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdkassaSpinEdit.Location = New System.Drawing.Point(65, 143)
        Me.IdkassaSpinEdit.Name = "IdkassaSpinEdit"
        Me.IdkassaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdkassaSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("kassaad", "Kassa", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("kassakod", "Kodu", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdkassaSpinEdit.Properties.DataSource = Me.KassalarBindingSource
        Me.IdkassaSpinEdit.Properties.DisplayMember = "kassaad"
        Me.IdkassaSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdkassaSpinEdit.Properties.NullText = ""
        Me.IdkassaSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdkassaSpinEdit.Properties.ValueMember = "id"
        Me.IdkassaSpinEdit.Size = New System.Drawing.Size(414, 20)
        Me.IdkassaSpinEdit.StyleController = Me.LayoutControl1
        Me.IdkassaSpinEdit.TabIndex = 4
        '
        'KassalarBindingSource
        '
        Me.KassalarBindingSource.DataMember = "kassalar"
        Me.KassalarBindingSource.DataSource = Me.Setodemeler
        '
        'IdodemeSpinEdit
        '
        Me.IdodemeSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idodeme", True))
        Me.IdodemeSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdodemeSpinEdit.Location = New System.Drawing.Point(65, 165)
        Me.IdodemeSpinEdit.Name = "IdodemeSpinEdit"
        Me.IdodemeSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdodemeSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("odemetip", "Ödəniş Tipi", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdodemeSpinEdit.Properties.DataSource = Me.OdemetiplerBindingSource
        Me.IdodemeSpinEdit.Properties.DisplayMember = "odemetip"
        Me.IdodemeSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdodemeSpinEdit.Properties.NullText = ""
        Me.IdodemeSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdodemeSpinEdit.Properties.ValueMember = "id"
        Me.IdodemeSpinEdit.Size = New System.Drawing.Size(414, 20)
        Me.IdodemeSpinEdit.StyleController = Me.LayoutControl1
        Me.IdodemeSpinEdit.TabIndex = 8
        '
        'OdemetiplerBindingSource
        '
        Me.OdemetiplerBindingSource.DataMember = "odemetipler"
        Me.OdemetiplerBindingSource.DataSource = Me.Setodemeler
        '
        'MexaricSpinEdit
        '
        Me.MexaricSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "mexaric", True))
        Me.MexaricSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MexaricSpinEdit.Location = New System.Drawing.Point(65, 187)
        Me.MexaricSpinEdit.Name = "MexaricSpinEdit"
        Me.MexaricSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.MexaricSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.MexaricSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MexaricSpinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.MexaricSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MexaricSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.MexaricSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.MexaricSpinEdit.Size = New System.Drawing.Size(414, 20)
        Me.MexaricSpinEdit.StyleController = Me.LayoutControl1
        Me.MexaricSpinEdit.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(400, 95)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(79, 22)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 34
        Me.SimpleButton1.Text = "Cari Seçim"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(400, 119)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(79, 22)
        Me.SimpleButton2.StyleController = Me.LayoutControl1
        Me.SimpleButton2.TabIndex = 35
        Me.SimpleButton2.Text = "***"
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(65, 222)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(414, 19)
        Me.QeydlerTextEdit.StyleController = Me.LayoutControl1
        Me.QeydlerTextEdit.TabIndex = 12
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.EmptySpaceItem3, Me.LayoutControlItem12, Me.EmptySpaceItem2, Me.LayoutControlItem3, Me.LayoutControlItem2})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(485, 313)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Tarix1DateEdit
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(475, 22)
        Me.LayoutControlItem1.Text = "Tarix"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.IdcariSpinEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 89)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(394, 24)
        Me.LayoutControlItem4.Text = "Cari Hesab"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.IdteyinatSpinEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 113)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(394, 24)
        Me.LayoutControlItem5.Text = "Kateqoriya"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.IdkassaSpinEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 137)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(475, 22)
        Me.LayoutControlItem6.Text = "Kassa"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.IdodemeSpinEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 159)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(475, 22)
        Me.LayoutControlItem7.Text = "Ödəniş"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.MexaricSpinEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 181)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(475, 22)
        Me.LayoutControlItem8.Text = "Məbləğ"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.SimpleButton1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(394, 89)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(81, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.SimpleButton2
        Me.LayoutControlItem10.Location = New System.Drawing.Point(394, 113)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(81, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.QeydlerTextEdit
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 216)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(475, 21)
        Me.LayoutControlItem11.Text = "Qeydlər"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(55, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 237)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(475, 45)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 203)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(475, 13)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.LabelControl1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 282)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(475, 21)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(475, 23)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.QaimenoTextEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 67)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(475, 22)
        Me.LayoutControlItem3.Text = "Qəbz Nö"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ButtonEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 45)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(475, 22)
        Me.LayoutControlItem2.Text = "Nömrə"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(55, 13)
        '
        'FormAssistant1
        '
        '
        'HereketlerTableAdapter
        '
        Me.HereketlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.cariilkinqaliqTableAdapter = Nothing
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.hereketler1TableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Me.HereketlerTableAdapter
        Me.TableAdapterManager.kassalarTableAdapter = Nothing
        Me.TableAdapterManager.odemetiplerTableAdapter = Nothing
        Me.TableAdapterManager.teyyinatlarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setodemelerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KassalarTableAdapter
        '
        Me.KassalarTableAdapter.ClearBeforeFill = True
        '
        'OdemetiplerTableAdapter
        '
        Me.OdemetiplerTableAdapter.ClearBeforeFill = True
        '
        'CarilerTableAdapter
        '
        Me.CarilerTableAdapter.ClearBeforeFill = True
        '
        'TeyyinatlarTableAdapter
        '
        Me.TeyyinatlarTableAdapter.ClearBeforeFill = True
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setodemeler
        '
        'mexaric1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 367)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mexaric1"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cari Hesab Məxaric Qəbzi"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Tarix1DateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarix1DateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HereketlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.IdteyinatSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeyyinatlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaimenoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdcariSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdkassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdodemeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OdemetiplerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MexaricSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Setodemeler As DorbeNia.setodemeler
    Friend WithEvents HereketlerBindingSource As BindingSource
    Friend WithEvents HereketlerTableAdapter As DorbeNia.setodemelerTableAdapters.hereketlerTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setodemelerTableAdapters.TableAdapterManager
    Friend WithEvents Tarix1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MexaricSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IdkassaSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Button6 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents IdodemeSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IdcariSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents KassalarBindingSource As BindingSource
    Friend WithEvents KassalarTableAdapter As DorbeNia.setodemelerTableAdapters.kassalarTableAdapter
    Friend WithEvents OdemetiplerBindingSource As BindingSource
    Friend WithEvents OdemetiplerTableAdapter As DorbeNia.setodemelerTableAdapters.odemetiplerTableAdapter
    Friend WithEvents CarilerBindingSource As BindingSource
    Friend WithEvents CarilerTableAdapter As DorbeNia.setodemelerTableAdapters.carilerTableAdapter
    Friend WithEvents QaimenoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TeyyinatlarBindingSource As BindingSource
    Friend WithEvents TeyyinatlarTableAdapter As DorbeNia.setodemelerTableAdapters.teyyinatlarTableAdapter
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents AyarTableAdapter As DorbeNia.setodemelerTableAdapters.AyarTableAdapter
    Friend WithEvents AyarBindingSource As BindingSource
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IdteyinatSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
