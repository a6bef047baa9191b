<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kassacixis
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Tarix2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.HereketlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setodemeler = New DorbeNia.setodemeler()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.IdteyinatSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TeyyinatlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.QaimenoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NomreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IdkassaSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.KassalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mexaricSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IdodemeSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.OdemetiplerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.CarilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HereketlerTableAdapter = New DorbeNia.setodemelerTableAdapters.hereketlerTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setodemelerTableAdapters.TableAdapterManager()
        Me.KassalarTableAdapter = New DorbeNia.setodemelerTableAdapters.kassalarTableAdapter()
        Me.OdemetiplerTableAdapter = New DorbeNia.setodemelerTableAdapters.odemetiplerTableAdapter()
        Me.CarilerTableAdapter = New DorbeNia.setodemelerTableAdapters.carilerTableAdapter()
        Me.TeyyinatlarTableAdapter = New DorbeNia.setodemelerTableAdapters.teyyinatlarTableAdapter()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.AyarTableAdapter = New DorbeNia.setodemelerTableAdapters.AyarTableAdapter()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.Tarix2DateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tarix2DateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HereketlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.IdteyinatSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeyyinatlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaimenoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomreTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdkassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mexaricSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdodemeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OdemetiplerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 307)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(457, 46)
        Me.Panel1.TabIndex = 0
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(370, 11)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Çıxış"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(187, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Qəbz"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(106, 11)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Yeni"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(25, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Saxla"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Tarix2DateEdit
        '
        Me.Tarix2DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "tarix1", True))
        Me.Tarix2DateEdit.EditValue = Nothing
        Me.Tarix2DateEdit.Location = New System.Drawing.Point(67, 6)
        Me.Tarix2DateEdit.Name = "Tarix2DateEdit"
        Me.Tarix2DateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tarix2DateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Tarix2DateEdit.Size = New System.Drawing.Size(384, 20)
        Me.Tarix2DateEdit.StyleController = Me.LayoutControl1
        Me.Tarix2DateEdit.TabIndex = 2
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
        Me.LayoutControl1.Controls.Add(Me.IdteyinatSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.QeydlerTextEdit)
        Me.LayoutControl1.Controls.Add(Me.Tarix2DateEdit)
        Me.LayoutControl1.Controls.Add(Me.QaimenoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.NomreTextEdit)
        Me.LayoutControl1.Controls.Add(Me.IdkassaSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.mexaricSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdodemeSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(509, 45, 650, 400)
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(457, 307)
        Me.LayoutControl1.TabIndex = 29
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'IdteyinatSpinEdit
        '
        Me.IdteyinatSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idteyinat", True))
        Me.IdteyinatSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdteyinatSpinEdit.Location = New System.Drawing.Point(67, 72)
        Me.IdteyinatSpinEdit.Name = "IdteyinatSpinEdit"
        Me.IdteyinatSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdteyinatSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("teyinatad", "", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdteyinatSpinEdit.Properties.DataSource = Me.TeyyinatlarBindingSource
        Me.IdteyinatSpinEdit.Properties.DisplayMember = "teyinatad"
        Me.IdteyinatSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdteyinatSpinEdit.Properties.NullText = ""
        Me.IdteyinatSpinEdit.Properties.ValueMember = "id"
        Me.IdteyinatSpinEdit.Size = New System.Drawing.Size(327, 20)
        Me.IdteyinatSpinEdit.StyleController = Me.LayoutControl1
        Me.IdteyinatSpinEdit.TabIndex = 27
        '
        'TeyyinatlarBindingSource
        '
        Me.TeyyinatlarBindingSource.DataMember = "teyyinatlar"
        Me.TeyyinatlarBindingSource.DataSource = Me.Setodemeler
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(67, 215)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(384, 20)
        Me.QeydlerTextEdit.StyleController = Me.LayoutControl1
        Me.QeydlerTextEdit.TabIndex = 12
        '
        'QaimenoTextEdit
        '
        Me.QaimenoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "qaimeno", True))
        Me.QaimenoTextEdit.Location = New System.Drawing.Point(67, 50)
        Me.QaimenoTextEdit.Name = "QaimenoTextEdit"
        Me.QaimenoTextEdit.Size = New System.Drawing.Size(384, 20)
        Me.QaimenoTextEdit.StyleController = Me.LayoutControl1
        Me.QaimenoTextEdit.TabIndex = 20
        '
        'NomreTextEdit
        '
        Me.NomreTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "nomre", True))
        Me.NomreTextEdit.Enabled = False
        Me.NomreTextEdit.Location = New System.Drawing.Point(67, 28)
        Me.NomreTextEdit.Name = "NomreTextEdit"
        Me.NomreTextEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.NomreTextEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.NomreTextEdit.Properties.Appearance.Options.UseBackColor = True
        Me.NomreTextEdit.Properties.Appearance.Options.UseForeColor = True
        Me.NomreTextEdit.Size = New System.Drawing.Size(384, 20)
        Me.NomreTextEdit.StyleController = Me.LayoutControl1
        Me.NomreTextEdit.TabIndex = 10
        '
        'IdkassaSpinEdit
        '
        Me.IdkassaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idkassa", True))
        Me.IdkassaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdkassaSpinEdit.Location = New System.Drawing.Point(67, 96)
        Me.IdkassaSpinEdit.Name = "IdkassaSpinEdit"
        Me.IdkassaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdkassaSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("kassaad", "Kassa", 49, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("kassakod", "Kodu", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdkassaSpinEdit.Properties.DataSource = Me.KassalarBindingSource
        Me.IdkassaSpinEdit.Properties.DisplayMember = "kassaad"
        Me.IdkassaSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdkassaSpinEdit.Properties.NullText = ""
        Me.IdkassaSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdkassaSpinEdit.Properties.ValueMember = "id"
        Me.IdkassaSpinEdit.Size = New System.Drawing.Size(384, 20)
        Me.IdkassaSpinEdit.StyleController = Me.LayoutControl1
        Me.IdkassaSpinEdit.TabIndex = 4
        '
        'KassalarBindingSource
        '
        Me.KassalarBindingSource.DataMember = "kassalar"
        Me.KassalarBindingSource.DataSource = Me.Setodemeler
        '
        'mexaricSpinEdit
        '
        Me.mexaricSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "mexaric", True))
        Me.mexaricSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.mexaricSpinEdit.Location = New System.Drawing.Point(67, 140)
        Me.mexaricSpinEdit.Name = "mexaricSpinEdit"
        Me.mexaricSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.mexaricSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.mexaricSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mexaricSpinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.mexaricSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.mexaricSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.mexaricSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.mexaricSpinEdit.Size = New System.Drawing.Size(384, 20)
        Me.mexaricSpinEdit.StyleController = Me.LayoutControl1
        Me.mexaricSpinEdit.TabIndex = 6
        '
        'IdodemeSpinEdit
        '
        Me.IdodemeSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HereketlerBindingSource, "idodeme", True))
        Me.IdodemeSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdodemeSpinEdit.Location = New System.Drawing.Point(67, 118)
        Me.IdodemeSpinEdit.Name = "IdodemeSpinEdit"
        Me.IdodemeSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdodemeSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("odemetip", "Ödəniş Tipi", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdodemeSpinEdit.Properties.DataSource = Me.OdemetiplerBindingSource
        Me.IdodemeSpinEdit.Properties.DisplayMember = "odemetip"
        Me.IdodemeSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdodemeSpinEdit.Properties.NullText = ""
        Me.IdodemeSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdodemeSpinEdit.Properties.ValueMember = "id"
        Me.IdodemeSpinEdit.Size = New System.Drawing.Size(384, 20)
        Me.IdodemeSpinEdit.StyleController = Me.LayoutControl1
        Me.IdodemeSpinEdit.TabIndex = 8
        '
        'OdemetiplerBindingSource
        '
        Me.OdemetiplerBindingSource.DataMember = "odemetipler"
        Me.OdemetiplerBindingSource.DataSource = Me.Setodemeler
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(396, 72)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(55, 22)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 28
        Me.SimpleButton1.Text = "***"
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.EmptySpaceItem1, Me.EmptySpaceItem2})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(457, 307)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.Tarix2DateEdit
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem1.Text = "Tarix"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.NomreTextEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem2.Text = "Nömrə"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.QaimenoTextEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 44)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem3.Text = "Qəbz Nö"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.IdteyinatSpinEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(390, 24)
        Me.LayoutControlItem4.Text = "Kateqoriyya"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.IdkassaSpinEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 90)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem5.Text = "Kassa"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.IdodemeSpinEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 112)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem6.Text = "Ödəniş Tipi"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.mexaricSpinEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 134)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem7.Text = "Məbləğ"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.QeydlerTextEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 209)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(447, 22)
        Me.LayoutControlItem8.Text = "Qeydlər"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.SimpleButton1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(390, 66)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(57, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 231)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(447, 66)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 156)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(447, 53)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'CarilerBindingSource
        '
        Me.CarilerBindingSource.DataMember = "cariler"
        Me.CarilerBindingSource.DataSource = Me.Setodemeler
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
        'kassacixis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 353)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.Panel1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kassacixis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kassa Məxaric"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Tarix2DateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tarix2DateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HereketlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setodemeler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.IdteyinatSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeyyinatlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaimenoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomreTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdkassaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KassalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mexaricSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdodemeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OdemetiplerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Setodemeler As DorbeNia.setodemeler
    Friend WithEvents HereketlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HereketlerTableAdapter As DorbeNia.setodemelerTableAdapters.hereketlerTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setodemelerTableAdapters.TableAdapterManager
    Friend WithEvents Tarix2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents mexaricSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IdkassaSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NomreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents IdodemeSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents KassalarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KassalarTableAdapter As DorbeNia.setodemelerTableAdapters.kassalarTableAdapter
    Friend WithEvents OdemetiplerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OdemetiplerTableAdapter As DorbeNia.setodemelerTableAdapters.odemetiplerTableAdapter
    Friend WithEvents CarilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarilerTableAdapter As DorbeNia.setodemelerTableAdapters.carilerTableAdapter
    Friend WithEvents QaimenoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TeyyinatlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TeyyinatlarTableAdapter As DorbeNia.setodemelerTableAdapters.teyyinatlarTableAdapter
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents IdteyinatSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AyarTableAdapter As DorbeNia.setodemelerTableAdapters.AyarTableAdapter
    Friend WithEvents AyarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
