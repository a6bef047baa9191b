<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yenicari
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
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.QeydtarixDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Email2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AktivCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.QeydlerTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UnvanTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Email1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AdsoyadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CariadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KoduTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IdSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IdqrubSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DatamagazaDataSet = New WeldaRio.datamagazaDataSet()
        Me.CarilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarilerTableAdapter = New WeldaRio.datamagazaDataSetTableAdapters.carilerTableAdapter()
        Me.CariqrublarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CariqrublarTableAdapter = New WeldaRio.datamagazaDataSetTableAdapters.cariqrublarTableAdapter()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnvanTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KoduTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdqrubSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatamagazaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CariqrublarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton8)
        Me.PanelControl1.Controls.Add(Me.SimpleButton6)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 445)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(567, 54)
        Me.PanelControl1.TabIndex = 1
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Location = New System.Drawing.Point(453, 19)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton8.TabIndex = 7
        Me.SimpleButton8.Text = "Çıxış"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Enabled = False
        Me.SimpleButton6.Location = New System.Drawing.Point(185, 19)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton6.TabIndex = 5
        Me.SimpleButton6.Text = "Yeni"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(12, 19)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "Saxla"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.QeydtarixDateEdit)
        Me.LayoutControl1.Controls.Add(Me.Email2TextEdit)
        Me.LayoutControl1.Controls.Add(Me.AktivCheckEdit)
        Me.LayoutControl1.Controls.Add(Me.QeydlerTextEdit)
        Me.LayoutControl1.Controls.Add(Me.UnvanTextEdit)
        Me.LayoutControl1.Controls.Add(Me.Email1TextEdit)
        Me.LayoutControl1.Controls.Add(Me.Tel2TextEdit)
        Me.LayoutControl1.Controls.Add(Me.Tel1TextEdit)
        Me.LayoutControl1.Controls.Add(Me.FirmaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.AdsoyadTextEdit)
        Me.LayoutControl1.Controls.Add(Me.CariadTextEdit)
        Me.LayoutControl1.Controls.Add(Me.KoduTextEdit)
        Me.LayoutControl1.Controls.Add(Me.IdSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdqrubSpinEdit)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(567, 445)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'QeydtarixDateEdit
        '
        Me.QeydtarixDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "qeydtarix", True))
        Me.QeydtarixDateEdit.EditValue = Nothing
        Me.QeydtarixDateEdit.Enabled = False
        Me.QeydtarixDateEdit.Location = New System.Drawing.Point(82, 248)
        Me.QeydtarixDateEdit.Name = "QeydtarixDateEdit"
        Me.QeydtarixDateEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.QeydtarixDateEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.QeydtarixDateEdit.Properties.Appearance.Options.UseBackColor = True
        Me.QeydtarixDateEdit.Properties.Appearance.Options.UseForeColor = True
        Me.QeydtarixDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Properties.Mask.EditMask = "t"
        Me.QeydtarixDateEdit.Size = New System.Drawing.Size(479, 20)
        Me.QeydtarixDateEdit.StyleController = Me.LayoutControl1
        Me.QeydtarixDateEdit.TabIndex = 19
        '
        'Email2TextEdit
        '
        Me.Email2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "email2", True))
        Me.Email2TextEdit.Location = New System.Drawing.Point(82, 204)
        Me.Email2TextEdit.Name = "Email2TextEdit"
        Me.Email2TextEdit.Size = New System.Drawing.Size(479, 20)
        Me.Email2TextEdit.StyleController = Me.LayoutControl1
        Me.Email2TextEdit.TabIndex = 17
        '
        'AktivCheckEdit
        '
        Me.AktivCheckEdit.Location = New System.Drawing.Point(6, 292)
        Me.AktivCheckEdit.Name = "AktivCheckEdit"
        Me.AktivCheckEdit.Properties.Caption = "Aktiv/Passiv"
        Me.AktivCheckEdit.Size = New System.Drawing.Size(555, 19)
        Me.AktivCheckEdit.StyleController = Me.LayoutControl1
        Me.AktivCheckEdit.TabIndex = 16
        '
        'QeydlerTextEdit
        '
        Me.QeydlerTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "qeydler", True))
        Me.QeydlerTextEdit.Location = New System.Drawing.Point(82, 270)
        Me.QeydlerTextEdit.Name = "QeydlerTextEdit"
        Me.QeydlerTextEdit.Size = New System.Drawing.Size(479, 20)
        Me.QeydlerTextEdit.StyleController = Me.LayoutControl1
        Me.QeydlerTextEdit.TabIndex = 15
        '
        'UnvanTextEdit
        '
        Me.UnvanTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "unvan", True))
        Me.UnvanTextEdit.Location = New System.Drawing.Point(82, 226)
        Me.UnvanTextEdit.Name = "UnvanTextEdit"
        Me.UnvanTextEdit.Size = New System.Drawing.Size(479, 20)
        Me.UnvanTextEdit.StyleController = Me.LayoutControl1
        Me.UnvanTextEdit.TabIndex = 14
        '
        'Email1TextEdit
        '
        Me.Email1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "email1", True))
        Me.Email1TextEdit.Location = New System.Drawing.Point(82, 182)
        Me.Email1TextEdit.Name = "Email1TextEdit"
        Me.Email1TextEdit.Size = New System.Drawing.Size(479, 20)
        Me.Email1TextEdit.StyleController = Me.LayoutControl1
        Me.Email1TextEdit.TabIndex = 13
        '
        'Tel2TextEdit
        '
        Me.Tel2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "tel2", True))
        Me.Tel2TextEdit.Location = New System.Drawing.Point(82, 160)
        Me.Tel2TextEdit.Name = "Tel2TextEdit"
        Me.Tel2TextEdit.Size = New System.Drawing.Size(479, 20)
        Me.Tel2TextEdit.StyleController = Me.LayoutControl1
        Me.Tel2TextEdit.TabIndex = 12
        '
        'Tel1TextEdit
        '
        Me.Tel1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "tel1", True))
        Me.Tel1TextEdit.Location = New System.Drawing.Point(82, 138)
        Me.Tel1TextEdit.Name = "Tel1TextEdit"
        Me.Tel1TextEdit.Size = New System.Drawing.Size(479, 20)
        Me.Tel1TextEdit.StyleController = Me.LayoutControl1
        Me.Tel1TextEdit.TabIndex = 11
        '
        'FirmaTextEdit
        '
        Me.FirmaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "firma", True))
        Me.FirmaTextEdit.Location = New System.Drawing.Point(82, 116)
        Me.FirmaTextEdit.Name = "FirmaTextEdit"
        Me.FirmaTextEdit.Size = New System.Drawing.Size(479, 20)
        Me.FirmaTextEdit.StyleController = Me.LayoutControl1
        Me.FirmaTextEdit.TabIndex = 10
        '
        'AdsoyadTextEdit
        '
        Me.AdsoyadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "adsoyad", True))
        Me.AdsoyadTextEdit.Location = New System.Drawing.Point(82, 94)
        Me.AdsoyadTextEdit.Name = "AdsoyadTextEdit"
        Me.AdsoyadTextEdit.Size = New System.Drawing.Size(479, 20)
        Me.AdsoyadTextEdit.StyleController = Me.LayoutControl1
        Me.AdsoyadTextEdit.TabIndex = 9
        '
        'CariadTextEdit
        '
        Me.CariadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "cariad", True))
        Me.CariadTextEdit.Location = New System.Drawing.Point(82, 50)
        Me.CariadTextEdit.Name = "CariadTextEdit"
        Me.CariadTextEdit.Size = New System.Drawing.Size(479, 20)
        Me.CariadTextEdit.StyleController = Me.LayoutControl1
        Me.CariadTextEdit.TabIndex = 7
        '
        'KoduTextEdit
        '
        Me.KoduTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "kodu", True))
        Me.KoduTextEdit.Location = New System.Drawing.Point(82, 28)
        Me.KoduTextEdit.Name = "KoduTextEdit"
        Me.KoduTextEdit.Size = New System.Drawing.Size(479, 20)
        Me.KoduTextEdit.StyleController = Me.LayoutControl1
        Me.KoduTextEdit.TabIndex = 6
        '
        'IdSpinEdit
        '
        Me.IdSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "id", True))
        Me.IdSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdSpinEdit.Location = New System.Drawing.Point(82, 6)
        Me.IdSpinEdit.Name = "IdSpinEdit"
        Me.IdSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IdSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IdSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.IdSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.IdSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.IdSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.IdSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdSpinEdit.Size = New System.Drawing.Size(479, 20)
        Me.IdSpinEdit.StyleController = Me.LayoutControl1
        Me.IdSpinEdit.TabIndex = 5
        '
        'IdqrubSpinEdit
        '
        Me.IdqrubSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CarilerBindingSource, "idqrub", True))
        Me.IdqrubSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdqrubSpinEdit.Location = New System.Drawing.Point(82, 72)
        Me.IdqrubSpinEdit.Name = "IdqrubSpinEdit"
        Me.IdqrubSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdqrubSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qrubad", "", 44, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdqrubSpinEdit.Properties.DataSource = Me.CariqrublarBindingSource
        Me.IdqrubSpinEdit.Properties.DisplayMember = "qrubad"
        Me.IdqrubSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.IdqrubSpinEdit.Properties.NullText = ""
        Me.IdqrubSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdqrubSpinEdit.Properties.ValueMember = "id"
        Me.IdqrubSpinEdit.Size = New System.Drawing.Size(479, 20)
        Me.IdqrubSpinEdit.StyleController = Me.LayoutControl1
        Me.IdqrubSpinEdit.TabIndex = 8
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem16, Me.LayoutControlItem12})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(567, 445)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.IdSpinEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem2.Text = "İd:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.KoduTextEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem3.Text = "Kodu:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CariadTextEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 44)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem4.Text = "Cari Hesab adı:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.IdqrubSpinEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem5.Text = "Qrubu:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.AdsoyadTextEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 88)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem6.Text = "Adı Soyadı:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.FirmaTextEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 110)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem7.Text = "Şirkət:"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.Tel1TextEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 132)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem8.Text = "1 Tel:"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.Tel2TextEdit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem9.Text = "2 Tel:"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.Email1TextEdit
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 176)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem10.Text = "1 Email:"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.UnvanTextEdit
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 220)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem11.Text = "Ünvan:"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.AktivCheckEdit
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 286)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(557, 149)
        Me.LayoutControlItem13.Text = "aktiv:"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.Email2TextEdit
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 198)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem14.Text = "2 Email:"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.QeydtarixDateEdit
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 242)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem16.Text = "Qeyd Tarixi:"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(73, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.QeydlerTextEdit
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 264)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(557, 22)
        Me.LayoutControlItem12.Text = "Qeydlər:"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(73, 13)
        '
        'DatamagazaDataSet
        '
        Me.DatamagazaDataSet.DataSetName = "datamagazaDataSet"
        Me.DatamagazaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CarilerBindingSource
        '
        Me.CarilerBindingSource.DataMember = "cariler"
        Me.CarilerBindingSource.DataSource = Me.DatamagazaDataSet
        '
        'CarilerTableAdapter
        '
        Me.CarilerTableAdapter.ClearBeforeFill = True
        '
        'CariqrublarBindingSource
        '
        Me.CariqrublarBindingSource.DataMember = "cariqrublar"
        Me.CariqrublarBindingSource.DataSource = Me.DatamagazaDataSet
        '
        'CariqrublarTableAdapter
        '
        Me.CariqrublarTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(93, 19)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(86, 23)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "Saxla Və Satış"
        '
        'yenicari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 499)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yenicari"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yeni Cari"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydlerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnvanTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdsoyadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KoduTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdqrubSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatamagazaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CariqrublarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents QeydtarixDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Email2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AktivCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents QeydlerTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnvanTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Email1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AdsoyadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CariadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KoduTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IdSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IdqrubSpinEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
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
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DatamagazaDataSet As WeldaRio.datamagazaDataSet
    Friend WithEvents CarilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarilerTableAdapter As WeldaRio.datamagazaDataSetTableAdapters.carilerTableAdapter
    Friend WithEvents CariqrublarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CariqrublarTableAdapter As WeldaRio.datamagazaDataSetTableAdapters.cariqrublarTableAdapter
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
