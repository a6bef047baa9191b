Partial Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TerminalayarBindingSource = New System.Windows.Forms.BindingSource()
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.barkodtapilmasaCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.acilisdaekranCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CheckEdit9 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit6 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit5 = New DevExpress.XtraEditors.CheckEdit()
        Me.qeydcheckedit = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.Setayar = New WeldaRio.setayar()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qebzcixsinCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit11 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit10 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.TextBoxFactoryNumber = New DevExpress.XtraEditors.TextEdit()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource()
        Me.TextBoxPin = New DevExpress.XtraEditors.TextEdit()
        Me.TextBoxPort = New DevExpress.XtraEditors.TextEdit()
        Me.TextBoxEndpoint = New DevExpress.XtraEditors.TextEdit()
        Me.TextBoxRole = New DevExpress.XtraEditors.TextEdit()
        Me.TableAdapterManager = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.TerminalayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter()
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        Me.SirketBindingSource = New System.Windows.Forms.BindingSource()
        Me.SirketTableAdapter = New WeldaRio.setayarTableAdapters.sirketTableAdapter()
        Me.TableAdapterManager1 = New WeldaRio.setayarTableAdapters.TableAdapterManager()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barkodtapilmasaCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.acilisdaekranCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qeydcheckedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qebzcixsinCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxFactoryNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxPin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEndpoint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxRole.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 25)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl3.TabIndex = 30
        Me.LabelControl3.Text = "Ambar Kodu :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "Kassa Kodu :"
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TerminalayarBindingSource, "idambar", True))
        Me.TextEdit3.Location = New System.Drawing.Point(121, 22)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(230, 22)
        Me.TextEdit3.TabIndex = 28
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'barkodtapilmasaCheckEdit
        '
        Me.barkodtapilmasaCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TerminalayarBindingSource, "ses", True))
        Me.barkodtapilmasaCheckEdit.Location = New System.Drawing.Point(15, 200)
        Me.barkodtapilmasaCheckEdit.Name = "barkodtapilmasaCheckEdit"
        Me.barkodtapilmasaCheckEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.barkodtapilmasaCheckEdit.Properties.Caption = "Barkod tapılmıyanda Səsli Xəbərdrlıq Etsin"
        Me.barkodtapilmasaCheckEdit.Size = New System.Drawing.Size(239, 20)
        Me.barkodtapilmasaCheckEdit.TabIndex = 26
        '
        'acilisdaekranCheckEdit
        '
        Me.acilisdaekranCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TerminalayarBindingSource, "fulekran", True))
        Me.acilisdaekranCheckEdit.Location = New System.Drawing.Point(14, 173)
        Me.acilisdaekranCheckEdit.Name = "acilisdaekranCheckEdit"
        Me.acilisdaekranCheckEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.acilisdaekranCheckEdit.Properties.Caption = "Açılışda Bütün Ekran Açılsın"
        Me.acilisdaekranCheckEdit.Size = New System.Drawing.Size(287, 20)
        Me.acilisdaekranCheckEdit.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TerminalayarBindingSource, "kassaad", True))
        Me.TextEdit1.Location = New System.Drawing.Point(121, 50)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(230, 22)
        Me.TextEdit1.TabIndex = 27
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(97, 453)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(76, 27)
        Me.SimpleButton2.TabIndex = 33
        Me.SimpleButton2.Text = "Çıxış"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(15, 453)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(76, 27)
        Me.SimpleButton1.TabIndex = 32
        Me.SimpleButton1.Text = "Saxla"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(303, 105)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(48, 22)
        Me.SimpleButton3.TabIndex = 36
        Me.SimpleButton3.Text = " Dizayn"
        '
        'TextEdit2
        '
        Me.TextEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TerminalayarBindingSource, "cek", True))
        Me.TextEdit2.Location = New System.Drawing.Point(121, 106)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(176, 22)
        Me.TextEdit2.TabIndex = 35
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(736, 522)
        Me.TabControl1.TabIndex = 37
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckEdit9)
        Me.TabPage2.Controls.Add(Me.CheckEdit6)
        Me.TabPage2.Controls.Add(Me.CheckEdit5)
        Me.TabPage2.Controls.Add(Me.qeydcheckedit)
        Me.TabPage2.Controls.Add(Me.CheckEdit4)
        Me.TabPage2.Controls.Add(Me.CheckEdit3)
        Me.TabPage2.Controls.Add(Me.CheckEdit2)
        Me.TabPage2.Controls.Add(Me.CheckEdit1)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.qebzcixsinCheckEdit)
        Me.TabPage2.Controls.Add(Me.LabelControl4)
        Me.TabPage2.Controls.Add(Me.LabelControl2)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.TextEdit1)
        Me.TabPage2.Controls.Add(Me.SimpleButton2)
        Me.TabPage2.Controls.Add(Me.SimpleButton3)
        Me.TabPage2.Controls.Add(Me.SimpleButton1)
        Me.TabPage2.Controls.Add(Me.LabelControl1)
        Me.TabPage2.Controls.Add(Me.TextEdit2)
        Me.TabPage2.Controls.Add(Me.TextEdit3)
        Me.TabPage2.Controls.Add(Me.LabelControl3)
        Me.TabPage2.Controls.Add(Me.barkodtapilmasaCheckEdit)
        Me.TabPage2.Controls.Add(Me.acilisdaekranCheckEdit)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(728, 496)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Parametrə"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckEdit9
        '
        Me.CheckEdit9.Location = New System.Drawing.Point(15, 374)
        Me.CheckEdit9.Name = "CheckEdit9"
        Me.CheckEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckEdit9.Properties.Caption = "İşarə Qoysanız Ehtiyat Nüxsə Xəbərdarlığı Ana Ekranda Görünəcək"
        Me.CheckEdit9.Size = New System.Drawing.Size(352, 20)
        Me.CheckEdit9.TabIndex = 55
        '
        'CheckEdit6
        '
        Me.CheckEdit6.Location = New System.Drawing.Point(14, 348)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckEdit6.Properties.Caption = "İşarə Qoysanız Satış Siyahısı  Məhsul Adına Görə Böyüyəcək"
        Me.CheckEdit6.Size = New System.Drawing.Size(352, 20)
        Me.CheckEdit6.TabIndex = 52
        '
        'CheckEdit5
        '
        Me.CheckEdit5.Location = New System.Drawing.Point(14, 324)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckEdit5.Properties.Caption = "Bu terminalda barkod oxuyucudan istifade olunur"
        Me.CheckEdit5.Size = New System.Drawing.Size(278, 20)
        Me.CheckEdit5.TabIndex = 51
        '
        'qeydcheckedit
        '
        Me.qeydcheckedit.Location = New System.Drawing.Point(14, 300)
        Me.qeydcheckedit.Name = "qeydcheckedit"
        Me.qeydcheckedit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.qeydcheckedit.Properties.Caption = "Satışda Qeyd Pəncərəsi Aktiv Olsun"
        Me.qeydcheckedit.Size = New System.Drawing.Size(278, 20)
        Me.qeydcheckedit.TabIndex = 50
        '
        'CheckEdit4
        '
        Me.CheckEdit4.Location = New System.Drawing.Point(15, 275)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckEdit4.Properties.Caption = "Satışda məhsullar toplansın"
        Me.CheckEdit4.Size = New System.Drawing.Size(278, 20)
        Me.CheckEdit4.TabIndex = 49
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(15, 250)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckEdit3.Properties.Caption = "Satışda miqdar qalığı görünsün"
        Me.CheckEdit3.Size = New System.Drawing.Size(278, 20)
        Me.CheckEdit3.TabIndex = 48
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(15, 225)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckEdit2.Properties.Caption = "Qalığı olmuyan məhsullar satılmasın"
        Me.CheckEdit2.Size = New System.Drawing.Size(278, 20)
        Me.CheckEdit2.TabIndex = 47
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(345, 148)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Fərqli ödəmə aktiv"
        Me.CheckEdit1.Size = New System.Drawing.Size(130, 20)
        Me.CheckEdit1.TabIndex = 42
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(269, 460)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Mağaza Topdan"
        '
        'qebzcixsinCheckEdit
        '
        Me.qebzcixsinCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TerminalayarBindingSource, "qebzcixsin", True))
        Me.qebzcixsinCheckEdit.Location = New System.Drawing.Point(15, 148)
        Me.qebzcixsinCheckEdit.Name = "qebzcixsinCheckEdit"
        Me.qebzcixsinCheckEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.qebzcixsinCheckEdit.Properties.Caption = "Satışda Qəbz Verilsin"
        Me.qebzcixsinCheckEdit.Size = New System.Drawing.Size(287, 20)
        Me.qebzcixsinCheckEdit.TabIndex = 40
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(15, 109)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl4.TabIndex = 39
        Me.LabelControl4.Text = "Qəbz Dizayn :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(15, 81)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl2.TabIndex = 38
        Me.LabelControl2.Text = "Qəbz Printeri :"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(121, 78)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(230, 21)
        Me.ComboBox1.TabIndex = 37
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LabelControl13)
        Me.TabPage1.Controls.Add(Me.LabelControl12)
        Me.TabPage1.Controls.Add(Me.LabelControl11)
        Me.TabPage1.Controls.Add(Me.LabelControl9)
        Me.TabPage1.Controls.Add(Me.LabelControl8)
        Me.TabPage1.Controls.Add(Me.LabelControl7)
        Me.TabPage1.Controls.Add(Me.LabelControl6)
        Me.TabPage1.Controls.Add(Me.CheckEdit11)
        Me.TabPage1.Controls.Add(Me.CheckEdit10)
        Me.TabPage1.Controls.Add(Me.SimpleButton7)
        Me.TabPage1.Controls.Add(Me.SimpleButton6)
        Me.TabPage1.Controls.Add(Me.LabelControl10)
        Me.TabPage1.Controls.Add(Me.SimpleButton5)
        Me.TabPage1.Controls.Add(Me.TextBoxFactoryNumber)
        Me.TabPage1.Controls.Add(Me.TextBoxPin)
        Me.TabPage1.Controls.Add(Me.TextBoxPort)
        Me.TabPage1.Controls.Add(Me.TextBoxEndpoint)
        Me.TabPage1.Controls.Add(Me.TextBoxRole)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(728, 496)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Kassa Integrasiya"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(393, 130)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(177, 15)
        Me.LabelControl13.TabIndex = 13
        Me.LabelControl13.Text = "Wizar sunmi port 9876 olmalidir"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.Location = New System.Drawing.Point(393, 164)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(277, 33)
        Me.LabelControl12.TabIndex = 12
        Me.LabelControl12.Text = "Kassada və terminalda  API açarı eyni olmalıdır"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(27, 262)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl11.TabIndex = 11
        Me.LabelControl11.Text = "Seriya :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(27, 174)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(92, 17)
        Me.LabelControl9.TabIndex = 11
        Me.LabelControl9.Text = "Password Key :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(27, 217)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(75, 17)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "User Name :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(27, 130)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(34, 17)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Port :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(27, 89)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(63, 17)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "İp Adresi :"
        '
        'CheckEdit11
        '
        Me.CheckEdit11.Location = New System.Drawing.Point(366, 20)
        Me.CheckEdit11.Name = "CheckEdit11"
        Me.CheckEdit11.Properties.Caption = "WizarPOS  Sunmi "
        Me.CheckEdit11.Size = New System.Drawing.Size(130, 20)
        Me.CheckEdit11.TabIndex = 10
        '
        'CheckEdit10
        '
        Me.CheckEdit10.Location = New System.Drawing.Point(203, 20)
        Me.CheckEdit10.Name = "CheckEdit10"
        Me.CheckEdit10.Properties.Caption = "CashPOS  Sunmi "
        Me.CheckEdit10.Size = New System.Drawing.Size(123, 20)
        Me.CheckEdit10.TabIndex = 10
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Location = New System.Drawing.Point(96, 434)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(92, 30)
        Me.SimpleButton7.TabIndex = 9
        Me.SimpleButton7.Text = "Test Login"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Location = New System.Drawing.Point(27, 434)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(54, 30)
        Me.SimpleButton6.TabIndex = 9
        Me.SimpleButton6.Text = "Ping"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(27, 333)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(0, 20)
        Me.LabelControl10.TabIndex = 1
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Location = New System.Drawing.Point(203, 434)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(163, 30)
        Me.SimpleButton5.TabIndex = 6
        Me.SimpleButton5.Text = "Ayarlar Saxla"
        '
        'TextBoxFactoryNumber
        '
        Me.TextBoxFactoryNumber.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.NbaayarBindingSource, "cashseri", True))
        Me.TextBoxFactoryNumber.Enabled = False
        Me.TextBoxFactoryNumber.Location = New System.Drawing.Point(127, 256)
        Me.TextBoxFactoryNumber.Name = "TextBoxFactoryNumber"
        Me.TextBoxFactoryNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFactoryNumber.Properties.Appearance.Options.UseFont = True
        Me.TextBoxFactoryNumber.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TextBoxFactoryNumber.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextBoxFactoryNumber.Size = New System.Drawing.Size(239, 28)
        Me.TextBoxFactoryNumber.TabIndex = 5
        '
        'NbaayarBindingSource
        '
        Me.NbaayarBindingSource.DataMember = "nbaayar"
        Me.NbaayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'TextBoxPin
        '
        Me.TextBoxPin.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.NbaayarBindingSource, "userpin", True))
        Me.TextBoxPin.Enabled = False
        Me.TextBoxPin.Location = New System.Drawing.Point(127, 168)
        Me.TextBoxPin.Name = "TextBoxPin"
        Me.TextBoxPin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPin.Properties.Appearance.Options.UseFont = True
        Me.TextBoxPin.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TextBoxPin.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextBoxPin.Size = New System.Drawing.Size(239, 28)
        Me.TextBoxPin.TabIndex = 4
        '
        'TextBoxPort
        '
        Me.TextBoxPort.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.NbaayarBindingSource, "port", True))
        Me.TextBoxPort.Location = New System.Drawing.Point(127, 124)
        Me.TextBoxPort.Name = "TextBoxPort"
        Me.TextBoxPort.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPort.Properties.Appearance.Options.UseFont = True
        Me.TextBoxPort.Size = New System.Drawing.Size(239, 28)
        Me.TextBoxPort.TabIndex = 2
        '
        'TextBoxEndpoint
        '
        Me.TextBoxEndpoint.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.NbaayarBindingSource, "ip", True))
        Me.TextBoxEndpoint.Location = New System.Drawing.Point(127, 83)
        Me.TextBoxEndpoint.Name = "TextBoxEndpoint"
        Me.TextBoxEndpoint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEndpoint.Properties.Appearance.Options.UseFont = True
        Me.TextBoxEndpoint.Size = New System.Drawing.Size(239, 28)
        Me.TextBoxEndpoint.TabIndex = 0
        '
        'TextBoxRole
        '
        Me.TextBoxRole.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.NbaayarBindingSource, "userad", True))
        Me.TextBoxRole.Enabled = False
        Me.TextBoxRole.Location = New System.Drawing.Point(127, 211)
        Me.TextBoxRole.Name = "TextBoxRole"
        Me.TextBoxRole.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRole.Properties.Appearance.Options.UseFont = True
        Me.TextBoxRole.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TextBoxRole.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextBoxRole.Size = New System.Drawing.Size(239, 28)
        Me.TextBoxRole.TabIndex = 3
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.nbaayarTableAdapter = Nothing
        Me.TableAdapterManager.terminalayarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'NbaayarTableAdapter
        '
        Me.NbaayarTableAdapter.ClearBeforeFill = True
        '
        'SirketBindingSource
        '
        Me.SirketBindingSource.DataMember = "sirket"
        Me.SirketBindingSource.DataSource = Me.Setayar
        '
        'SirketTableAdapter
        '
        Me.SirketTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AyarTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.kassalarTableAdapter = Nothing
        Me.TableAdapterManager1.sirketTableAdapter = Me.SirketTableAdapter
        Me.TableAdapterManager1.UpdateOrder = WeldaRio.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PerakendeAyarControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 522)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "PerakendeAyarControl"
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barkodtapilmasaCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.acilisdaekranCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qeydcheckedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qebzcixsinCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxFactoryNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxPin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEndpoint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxRole.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
