<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ayarlar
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
        Dim StokkodLabel As System.Windows.Forms.Label
        Dim Ean13Label As System.Windows.Forms.Label
        Dim Ean8Label As System.Windows.Forms.Label
        Dim KgdepartamentLabel As System.Windows.Forms.Label
        Dim EddepartamentLabel As System.Windows.Forms.Label
        Dim SabitedvLabel As System.Windows.Forms.Label
        Dim PluLabel As System.Windows.Forms.Label
        Dim AlisnoLabel As System.Windows.Forms.Label
        Dim SatisnoLabel As System.Windows.Forms.Label
        Dim MedaxilnoLabel As System.Windows.Forms.Label
        Dim MexaricnoLabel As System.Windows.Forms.Label
        Dim AlisqaytarLabel As System.Windows.Forms.Label
        Dim SatisqaytarLabel As System.Windows.Forms.Label
        Dim SirketadLabel As System.Windows.Forms.Label
        Dim UnvanLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim Tel2Label As System.Windows.Forms.Label
        Dim VoenLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setayar = New DorbeNia.setayar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PluSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.EddepartamentSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.KgdepartamentSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Ean8TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Ean13TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.StokkodTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SatisqaytarSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AlisqaytarSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.MexaricnoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.MedaxilnoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SatisnoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AlisnoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.VoenTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SirketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tel2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Tel1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UnvanTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SirketadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.AyarTableAdapter = New DorbeNia.setayarTableAdapters.AyarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setayarTableAdapters.TableAdapterManager()
        Me.SirketTableAdapter = New DorbeNia.setayarTableAdapters.sirketTableAdapter()
        StokkodLabel = New System.Windows.Forms.Label()
        Ean13Label = New System.Windows.Forms.Label()
        Ean8Label = New System.Windows.Forms.Label()
        KgdepartamentLabel = New System.Windows.Forms.Label()
        EddepartamentLabel = New System.Windows.Forms.Label()
        SabitedvLabel = New System.Windows.Forms.Label()
        PluLabel = New System.Windows.Forms.Label()
        AlisnoLabel = New System.Windows.Forms.Label()
        SatisnoLabel = New System.Windows.Forms.Label()
        MedaxilnoLabel = New System.Windows.Forms.Label()
        MexaricnoLabel = New System.Windows.Forms.Label()
        AlisqaytarLabel = New System.Windows.Forms.Label()
        SatisqaytarLabel = New System.Windows.Forms.Label()
        SirketadLabel = New System.Windows.Forms.Label()
        UnvanLabel = New System.Windows.Forms.Label()
        Tel1Label = New System.Windows.Forms.Label()
        Tel2Label = New System.Windows.Forms.Label()
        VoenLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EddepartamentSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KgdepartamentSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ean8TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ean13TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StokkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.SatisqaytarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlisqaytarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MexaricnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedaxilnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SatisnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlisnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.VoenTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnvanTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketadTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StokkodLabel
        '
        StokkodLabel.AutoSize = True
        StokkodLabel.Location = New System.Drawing.Point(50, 29)
        StokkodLabel.Name = "StokkodLabel"
        StokkodLabel.Size = New System.Drawing.Size(66, 13)
        StokkodLabel.TabIndex = 0
        StokkodLabel.Text = "Stok kodu :"
        '
        'Ean13Label
        '
        Ean13Label.AutoSize = True
        Ean13Label.Location = New System.Drawing.Point(28, 107)
        Ean13Label.Name = "Ean13Label"
        Ean13Label.Size = New System.Drawing.Size(86, 13)
        Ean13Label.TabIndex = 2
        Ean13Label.Text = "Barkod Ean 13 :"
        '
        'Ean8Label
        '
        Ean8Label.AutoSize = True
        Ean8Label.Location = New System.Drawing.Point(34, 81)
        Ean8Label.Name = "Ean8Label"
        Ean8Label.Size = New System.Drawing.Size(80, 13)
        Ean8Label.TabIndex = 4
        Ean8Label.Text = "Barkod Ean 8 :"
        '
        'KgdepartamentLabel
        '
        KgdepartamentLabel.AutoSize = True
        KgdepartamentLabel.Location = New System.Drawing.Point(54, 135)
        KgdepartamentLabel.Name = "KgdepartamentLabel"
        KgdepartamentLabel.Size = New System.Drawing.Size(59, 13)
        KgdepartamentLabel.TabIndex = 6
        KgdepartamentLabel.Text = "Tərəzi Kg :"
        '
        'EddepartamentLabel
        '
        EddepartamentLabel.AutoSize = True
        EddepartamentLabel.Location = New System.Drawing.Point(41, 161)
        EddepartamentLabel.Name = "EddepartamentLabel"
        EddepartamentLabel.Size = New System.Drawing.Size(74, 13)
        EddepartamentLabel.TabIndex = 8
        EddepartamentLabel.Text = "Tərəzi Ədəd :"
        '
        'SabitedvLabel
        '
        SabitedvLabel.AutoSize = True
        SabitedvLabel.Location = New System.Drawing.Point(52, 55)
        SabitedvLabel.Name = "SabitedvLabel"
        SabitedvLabel.Size = New System.Drawing.Size(62, 13)
        SabitedvLabel.TabIndex = 10
        SabitedvLabel.Text = "Sabit Ədv :"
        '
        'PluLabel
        '
        PluLabel.AutoSize = True
        PluLabel.Location = New System.Drawing.Point(56, 187)
        PluLabel.Name = "PluLabel"
        PluLabel.Size = New System.Drawing.Size(59, 13)
        PluLabel.TabIndex = 12
        PluLabel.Text = "Plu Kodu :"
        '
        'AlisnoLabel
        '
        AlisnoLabel.AutoSize = True
        AlisnoLabel.Location = New System.Drawing.Point(85, 28)
        AlisnoLabel.Name = "AlisnoLabel"
        AlisnoLabel.Size = New System.Drawing.Size(49, 13)
        AlisnoLabel.TabIndex = 0
        AlisnoLabel.Text = "Alış Nö :"
        '
        'SatisnoLabel
        '
        SatisnoLabel.AutoSize = True
        SatisnoLabel.Location = New System.Drawing.Point(78, 80)
        SatisnoLabel.Name = "SatisnoLabel"
        SatisnoLabel.Size = New System.Drawing.Size(55, 13)
        SatisnoLabel.TabIndex = 2
        SatisnoLabel.Text = "Satış Nö :"
        '
        'MedaxilnoLabel
        '
        MedaxilnoLabel.AutoSize = True
        MedaxilnoLabel.Location = New System.Drawing.Point(37, 132)
        MedaxilnoLabel.Name = "MedaxilnoLabel"
        MedaxilnoLabel.Size = New System.Drawing.Size(100, 13)
        MedaxilnoLabel.TabIndex = 4
        MedaxilnoLabel.Text = "Mədaxil Qəbz Nö :"
        '
        'MexaricnoLabel
        '
        MexaricnoLabel.AutoSize = True
        MexaricnoLabel.Location = New System.Drawing.Point(36, 158)
        MexaricnoLabel.Name = "MexaricnoLabel"
        MexaricnoLabel.Size = New System.Drawing.Size(99, 13)
        MexaricnoLabel.TabIndex = 6
        MexaricnoLabel.Text = "Məxaric Qəbz Nö :"
        '
        'AlisqaytarLabel
        '
        AlisqaytarLabel.AutoSize = True
        AlisqaytarLabel.Location = New System.Drawing.Point(37, 54)
        AlisqaytarLabel.Name = "AlisqaytarLabel"
        AlisqaytarLabel.Size = New System.Drawing.Size(100, 13)
        AlisqaytarLabel.TabIndex = 8
        AlisqaytarLabel.Text = "Alış Qaytarma Nö :"
        '
        'SatisqaytarLabel
        '
        SatisqaytarLabel.AutoSize = True
        SatisqaytarLabel.Location = New System.Drawing.Point(30, 106)
        SatisqaytarLabel.Name = "SatisqaytarLabel"
        SatisqaytarLabel.Size = New System.Drawing.Size(106, 13)
        SatisqaytarLabel.TabIndex = 10
        SatisqaytarLabel.Text = "Satış Qaytarma Nö :"
        '
        'SirketadLabel
        '
        SirketadLabel.AutoSize = True
        SirketadLabel.Location = New System.Drawing.Point(20, 30)
        SirketadLabel.Name = "SirketadLabel"
        SirketadLabel.Size = New System.Drawing.Size(70, 13)
        SirketadLabel.TabIndex = 0
        SirketadLabel.Text = "Mağaza Ad :"
        '
        'UnvanLabel
        '
        UnvanLabel.AutoSize = True
        UnvanLabel.Location = New System.Drawing.Point(28, 56)
        UnvanLabel.Name = "UnvanLabel"
        UnvanLabel.Size = New System.Drawing.Size(46, 13)
        UnvanLabel.TabIndex = 2
        UnvanLabel.Text = "Ünvan :"
        '
        'Tel1Label
        '
        Tel1Label.AutoSize = True
        Tel1Label.Location = New System.Drawing.Point(40, 82)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.Size = New System.Drawing.Size(36, 13)
        Tel1Label.TabIndex = 4
        Tel1Label.Text = "Tel 1 :"
        '
        'Tel2Label
        '
        Tel2Label.AutoSize = True
        Tel2Label.Location = New System.Drawing.Point(40, 108)
        Tel2Label.Name = "Tel2Label"
        Tel2Label.Size = New System.Drawing.Size(36, 13)
        Tel2Label.TabIndex = 6
        Tel2Label.Text = "Tel 2 :"
        '
        'VoenLabel
        '
        VoenLabel.AutoSize = True
        VoenLabel.Location = New System.Drawing.Point(34, 134)
        VoenLabel.Name = "VoenLabel"
        VoenLabel.Size = New System.Drawing.Size(39, 13)
        VoenLabel.TabIndex = 8
        VoenLabel.Text = "Vöen :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(45, 213)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(70, 13)
        Label2.TabIndex = 12
        Label2.Text = "Satıcı Kodu :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(30, 242)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(86, 13)
        Label4.TabIndex = 24
        Label4.Text = "Satışlarda Ədv :"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 405)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(798, 47)
        Me.Panel1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(93, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Çıxış"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Saxla"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(798, 405)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Me.CheckEdit1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextEdit1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PluSpinEdit)
        Me.TabPage1.Controls.Add(Me.EddepartamentSpinEdit)
        Me.TabPage1.Controls.Add(Me.KgdepartamentSpinEdit)
        Me.TabPage1.Controls.Add(Me.Ean8TextEdit)
        Me.TabPage1.Controls.Add(Me.Ean13TextEdit)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Me.StokkodTextEdit)
        Me.TabPage1.Controls.Add(PluLabel)
        Me.TabPage1.Controls.Add(SabitedvLabel)
        Me.TabPage1.Controls.Add(EddepartamentLabel)
        Me.TabPage1.Controls.Add(KgdepartamentLabel)
        Me.TabPage1.Controls.Add(Ean8Label)
        Me.TabPage1.Controls.Add(Ean13Label)
        Me.TabPage1.Controls.Add(StokkodLabel)
        Me.TabPage1.Controls.Add(Me.SpinEdit1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(790, 379)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Məhsul Ayar"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "edvsatis", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(136, 239)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = ""
        Me.CheckEdit1.Size = New System.Drawing.Size(36, 19)
        Me.CheckEdit1.TabIndex = 23
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setayar
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(375, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Satıcı Kodları İlk 3 Rəqəmi 239 olmalıdır"
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "sabitedv", True))
        Me.TextEdit1.Location = New System.Drawing.Point(136, 52)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(233, 20)
        Me.TextEdit1.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(375, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 20
        '
        'PluSpinEdit
        '
        Me.PluSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "plu", True))
        Me.PluSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PluSpinEdit.Location = New System.Drawing.Point(136, 184)
        Me.PluSpinEdit.Name = "PluSpinEdit"
        Me.PluSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.PluSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.PluSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PluSpinEdit.Size = New System.Drawing.Size(233, 20)
        Me.PluSpinEdit.TabIndex = 19
        '
        'EddepartamentSpinEdit
        '
        Me.EddepartamentSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "eddepartament", True))
        Me.EddepartamentSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EddepartamentSpinEdit.Location = New System.Drawing.Point(136, 158)
        Me.EddepartamentSpinEdit.Name = "EddepartamentSpinEdit"
        Me.EddepartamentSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.EddepartamentSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.EddepartamentSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EddepartamentSpinEdit.Size = New System.Drawing.Size(233, 20)
        Me.EddepartamentSpinEdit.TabIndex = 18
        '
        'KgdepartamentSpinEdit
        '
        Me.KgdepartamentSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "kgdepartament", True))
        Me.KgdepartamentSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KgdepartamentSpinEdit.Location = New System.Drawing.Point(136, 132)
        Me.KgdepartamentSpinEdit.Name = "KgdepartamentSpinEdit"
        Me.KgdepartamentSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.KgdepartamentSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.KgdepartamentSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.KgdepartamentSpinEdit.Size = New System.Drawing.Size(233, 20)
        Me.KgdepartamentSpinEdit.TabIndex = 17
        '
        'Ean8TextEdit
        '
        Me.Ean8TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "ean8", True))
        Me.Ean8TextEdit.Location = New System.Drawing.Point(136, 78)
        Me.Ean8TextEdit.Name = "Ean8TextEdit"
        Me.Ean8TextEdit.Size = New System.Drawing.Size(233, 20)
        Me.Ean8TextEdit.TabIndex = 16
        '
        'Ean13TextEdit
        '
        Me.Ean13TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "ean13", True))
        Me.Ean13TextEdit.Location = New System.Drawing.Point(136, 106)
        Me.Ean13TextEdit.Name = "Ean13TextEdit"
        Me.Ean13TextEdit.Size = New System.Drawing.Size(233, 20)
        Me.Ean13TextEdit.TabIndex = 15
        '
        'StokkodTextEdit
        '
        Me.StokkodTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "stokkod", True))
        Me.StokkodTextEdit.Location = New System.Drawing.Point(136, 26)
        Me.StokkodTextEdit.Name = "StokkodTextEdit"
        Me.StokkodTextEdit.Size = New System.Drawing.Size(233, 20)
        Me.StokkodTextEdit.TabIndex = 13
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "saticibaslamakod", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(136, 210)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SpinEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.SpinEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.SpinEdit1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.SpinEdit1.Size = New System.Drawing.Size(233, 20)
        Me.SpinEdit1.TabIndex = 19
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(SatisqaytarLabel)
        Me.TabPage3.Controls.Add(Me.SatisqaytarSpinEdit)
        Me.TabPage3.Controls.Add(AlisqaytarLabel)
        Me.TabPage3.Controls.Add(Me.AlisqaytarSpinEdit)
        Me.TabPage3.Controls.Add(MexaricnoLabel)
        Me.TabPage3.Controls.Add(Me.MexaricnoSpinEdit)
        Me.TabPage3.Controls.Add(MedaxilnoLabel)
        Me.TabPage3.Controls.Add(Me.MedaxilnoSpinEdit)
        Me.TabPage3.Controls.Add(SatisnoLabel)
        Me.TabPage3.Controls.Add(Me.SatisnoSpinEdit)
        Me.TabPage3.Controls.Add(AlisnoLabel)
        Me.TabPage3.Controls.Add(Me.AlisnoSpinEdit)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(790, 316)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Qaimə Ayar"
        '
        'SatisqaytarSpinEdit
        '
        Me.SatisqaytarSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "satisqaytar", True))
        Me.SatisqaytarSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SatisqaytarSpinEdit.Location = New System.Drawing.Point(141, 103)
        Me.SatisqaytarSpinEdit.Name = "SatisqaytarSpinEdit"
        Me.SatisqaytarSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.SatisqaytarSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SatisqaytarSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SatisqaytarSpinEdit.Size = New System.Drawing.Size(221, 20)
        Me.SatisqaytarSpinEdit.TabIndex = 11
        '
        'AlisqaytarSpinEdit
        '
        Me.AlisqaytarSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "alisqaytar", True))
        Me.AlisqaytarSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AlisqaytarSpinEdit.Location = New System.Drawing.Point(141, 51)
        Me.AlisqaytarSpinEdit.Name = "AlisqaytarSpinEdit"
        Me.AlisqaytarSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AlisqaytarSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.AlisqaytarSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlisqaytarSpinEdit.Size = New System.Drawing.Size(221, 20)
        Me.AlisqaytarSpinEdit.TabIndex = 9
        '
        'MexaricnoSpinEdit
        '
        Me.MexaricnoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "mexaricno", True))
        Me.MexaricnoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MexaricnoSpinEdit.Location = New System.Drawing.Point(141, 155)
        Me.MexaricnoSpinEdit.Name = "MexaricnoSpinEdit"
        Me.MexaricnoSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.MexaricnoSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.MexaricnoSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MexaricnoSpinEdit.Size = New System.Drawing.Size(221, 20)
        Me.MexaricnoSpinEdit.TabIndex = 7
        '
        'MedaxilnoSpinEdit
        '
        Me.MedaxilnoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "medaxilno", True))
        Me.MedaxilnoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MedaxilnoSpinEdit.Location = New System.Drawing.Point(141, 129)
        Me.MedaxilnoSpinEdit.Name = "MedaxilnoSpinEdit"
        Me.MedaxilnoSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.MedaxilnoSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.MedaxilnoSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MedaxilnoSpinEdit.Size = New System.Drawing.Size(221, 20)
        Me.MedaxilnoSpinEdit.TabIndex = 5
        '
        'SatisnoSpinEdit
        '
        Me.SatisnoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "satisno", True))
        Me.SatisnoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SatisnoSpinEdit.Location = New System.Drawing.Point(141, 77)
        Me.SatisnoSpinEdit.Name = "SatisnoSpinEdit"
        Me.SatisnoSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.SatisnoSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SatisnoSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SatisnoSpinEdit.Size = New System.Drawing.Size(221, 20)
        Me.SatisnoSpinEdit.TabIndex = 3
        '
        'AlisnoSpinEdit
        '
        Me.AlisnoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AyarBindingSource, "alisno", True))
        Me.AlisnoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AlisnoSpinEdit.Location = New System.Drawing.Point(141, 25)
        Me.AlisnoSpinEdit.Name = "AlisnoSpinEdit"
        Me.AlisnoSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AlisnoSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.AlisnoSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlisnoSpinEdit.Size = New System.Drawing.Size(221, 20)
        Me.AlisnoSpinEdit.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(VoenLabel)
        Me.TabPage2.Controls.Add(Me.VoenTextEdit)
        Me.TabPage2.Controls.Add(Tel2Label)
        Me.TabPage2.Controls.Add(Me.Tel2TextEdit)
        Me.TabPage2.Controls.Add(Tel1Label)
        Me.TabPage2.Controls.Add(Me.Tel1TextEdit)
        Me.TabPage2.Controls.Add(UnvanLabel)
        Me.TabPage2.Controls.Add(Me.UnvanTextEdit)
        Me.TabPage2.Controls.Add(SirketadLabel)
        Me.TabPage2.Controls.Add(Me.SirketadTextEdit)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(790, 316)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Müəsissə"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'VoenTextEdit
        '
        Me.VoenTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SirketBindingSource, "voen", True))
        Me.VoenTextEdit.Location = New System.Drawing.Point(100, 131)
        Me.VoenTextEdit.Name = "VoenTextEdit"
        Me.VoenTextEdit.Size = New System.Drawing.Size(270, 20)
        Me.VoenTextEdit.TabIndex = 9
        '
        'SirketBindingSource
        '
        Me.SirketBindingSource.DataMember = "sirket"
        Me.SirketBindingSource.DataSource = Me.Setayar
        '
        'Tel2TextEdit
        '
        Me.Tel2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SirketBindingSource, "tel2", True))
        Me.Tel2TextEdit.Location = New System.Drawing.Point(100, 105)
        Me.Tel2TextEdit.Name = "Tel2TextEdit"
        Me.Tel2TextEdit.Size = New System.Drawing.Size(270, 20)
        Me.Tel2TextEdit.TabIndex = 7
        '
        'Tel1TextEdit
        '
        Me.Tel1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SirketBindingSource, "tel1", True))
        Me.Tel1TextEdit.Location = New System.Drawing.Point(100, 79)
        Me.Tel1TextEdit.Name = "Tel1TextEdit"
        Me.Tel1TextEdit.Size = New System.Drawing.Size(270, 20)
        Me.Tel1TextEdit.TabIndex = 5
        '
        'UnvanTextEdit
        '
        Me.UnvanTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SirketBindingSource, "unvan", True))
        Me.UnvanTextEdit.Location = New System.Drawing.Point(100, 53)
        Me.UnvanTextEdit.Name = "UnvanTextEdit"
        Me.UnvanTextEdit.Size = New System.Drawing.Size(270, 20)
        Me.UnvanTextEdit.TabIndex = 3
        '
        'SirketadTextEdit
        '
        Me.SirketadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SirketBindingSource, "sirketad", True))
        Me.SirketadTextEdit.Enabled = False
        Me.SirketadTextEdit.Location = New System.Drawing.Point(100, 27)
        Me.SirketadTextEdit.Name = "SirketadTextEdit"
        Me.SirketadTextEdit.Size = New System.Drawing.Size(270, 20)
        Me.SirketadTextEdit.TabIndex = 1
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Me.AyarTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.sirketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SirketTableAdapter
        '
        Me.SirketTableAdapter.ClearBeforeFill = True
        '
        'ayarlar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 452)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ayarlar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ayarlar"
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EddepartamentSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KgdepartamentSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ean8TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ean13TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StokkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.SatisqaytarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlisqaytarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MexaricnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedaxilnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SatisnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlisnoSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.VoenTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tel1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnvanTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketadTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Setayar As DorbeNia.setayar
    Friend WithEvents AyarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AyarTableAdapter As DorbeNia.setayarTableAdapters.AyarTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setayarTableAdapters.TableAdapterManager
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MexaricnoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MedaxilnoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SatisnoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AlisnoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SatisqaytarSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AlisqaytarSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents StokkodTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PluSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents EddepartamentSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents KgdepartamentSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Ean8TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ean13TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SirketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SirketTableAdapter As DorbeNia.setayarTableAdapters.sirketTableAdapter
    Friend WithEvents VoenTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Tel1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnvanTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SirketadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
End Class
