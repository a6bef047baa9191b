<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registerinformation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GunaGroupBox1 = New Guna.UI.WinForms.GunaGroupBox()
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.GunaLabel11 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel10 = New Guna.UI.WinForms.GunaLabel()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.GunaLabel9 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel8 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel7 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel6 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel5 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel4 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel3 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel2 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel1 = New Guna.UI.WinForms.GunaLabel()
        Me.txtqeyler = New Guna.UI.WinForms.GunaTextBox()
        Me.txtunvan = New Guna.UI.WinForms.GunaTextBox()
        Me.txtistifadeciad = New Guna.UI.WinForms.GunaTextBox()
        Me.txtlisenziyasay = New Guna.UI.WinForms.GunaTextBox()
        Me.txtqeydtarix = New Guna.UI.WinForms.GunaTextBox()
        Me.txttel = New Guna.UI.WinForms.GunaTextBox()
        Me.txtsahibkar = New Guna.UI.WinForms.GunaTextBox()
        Me.txtmueise = New Guna.UI.WinForms.GunaTextBox()
        Me.txtid = New Guna.UI.WinForms.GunaTextBox()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GunaGroupBox1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ColorScheme = CType(1, DevExpress.XtraBars.Ribbon.RibbonControlColorScheme)
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 1
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.SearchItemPosition = CType(3, DevExpress.XtraBars.Ribbon.SearchItemPosition)
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowItemCaptionsInCaptionBar = True
        Me.RibbonControl1.ShowItemCaptionsInPageHeader = True
        Me.RibbonControl1.ShowItemCaptionsInQAT = True
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = CType(1, DevExpress.XtraBars.Ribbon.ShowPageHeadersMode)
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(579, 41)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 503)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(114, 26)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Yenilə"
        '
        'GunaGroupBox1
        '
        Me.GunaGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GunaGroupBox1.BaseColor = System.Drawing.Color.White
        Me.GunaGroupBox1.BorderColor = System.Drawing.Color.Gainsboro
        Me.GunaGroupBox1.Controls.Add(Me.HyperlinkLabelControl1)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel11)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel10)
        Me.GunaGroupBox1.Controls.Add(Me.CheckEdit1)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel9)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel8)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel7)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel6)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel5)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel4)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel3)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel2)
        Me.GunaGroupBox1.Controls.Add(Me.GunaLabel1)
        Me.GunaGroupBox1.Controls.Add(Me.txtqeyler)
        Me.GunaGroupBox1.Controls.Add(Me.txtunvan)
        Me.GunaGroupBox1.Controls.Add(Me.txtistifadeciad)
        Me.GunaGroupBox1.Controls.Add(Me.txtlisenziyasay)
        Me.GunaGroupBox1.Controls.Add(Me.txtqeydtarix)
        Me.GunaGroupBox1.Controls.Add(Me.txttel)
        Me.GunaGroupBox1.Controls.Add(Me.txtsahibkar)
        Me.GunaGroupBox1.Controls.Add(Me.txtmueise)
        Me.GunaGroupBox1.Controls.Add(Me.txtid)
        Me.GunaGroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaGroupBox1.LineColor = System.Drawing.Color.Gainsboro
        Me.GunaGroupBox1.Location = New System.Drawing.Point(12, 53)
        Me.GunaGroupBox1.Name = "GunaGroupBox1"
        Me.GunaGroupBox1.Size = New System.Drawing.Size(555, 430)
        Me.GunaGroupBox1.TabIndex = 7
        Me.GunaGroupBox1.Text = "Müəsissə Qeydləri"
        Me.GunaGroupBox1.TextLocation = New System.Drawing.Point(10, 8)
        '
        'HyperlinkLabelControl1
        '
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(145, 367)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(110, 13)
        Me.HyperlinkLabelControl1.TabIndex = 26
        Me.HyperlinkLabelControl1.Text = "HyperlinkLabelControl1"
        '
        'GunaLabel11
        '
        Me.GunaLabel11.AutoSize = True
        Me.GunaLabel11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel11.Location = New System.Drawing.Point(12, 363)
        Me.GunaLabel11.Name = "GunaLabel11"
        Me.GunaLabel11.Size = New System.Drawing.Size(72, 17)
        Me.GunaLabel11.TabIndex = 25
        Me.GunaLabel11.Text = "Ödəniş link"
        '
        'GunaLabel10
        '
        Me.GunaLabel10.AutoSize = True
        Me.GunaLabel10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel10.Location = New System.Drawing.Point(20, 397)
        Me.GunaLabel10.Name = "GunaLabel10"
        Me.GunaLabel10.Size = New System.Drawing.Size(94, 17)
        Me.GunaLabel10.TabIndex = 23
        Me.GunaLabel10.Text = "Aylıq Ödənişli :"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Enabled = False
        Me.CheckEdit1.Location = New System.Drawing.Point(153, 397)
        Me.CheckEdit1.MenuManager = Me.RibbonControl1
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = ""
        Me.CheckEdit1.Size = New System.Drawing.Size(132, 20)
        Me.CheckEdit1.TabIndex = 9
        '
        'GunaLabel9
        '
        Me.GunaLabel9.AutoSize = True
        Me.GunaLabel9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel9.Location = New System.Drawing.Point(12, 323)
        Me.GunaLabel9.Name = "GunaLabel9"
        Me.GunaLabel9.Size = New System.Drawing.Size(61, 17)
        Me.GunaLabel9.TabIndex = 22
        Me.GunaLabel9.Text = "Qeydlər :"
        '
        'GunaLabel8
        '
        Me.GunaLabel8.AutoSize = True
        Me.GunaLabel8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel8.Location = New System.Drawing.Point(12, 289)
        Me.GunaLabel8.Name = "GunaLabel8"
        Me.GunaLabel8.Size = New System.Drawing.Size(51, 17)
        Me.GunaLabel8.TabIndex = 21
        Me.GunaLabel8.Text = "Ünvan :"
        '
        'GunaLabel7
        '
        Me.GunaLabel7.AutoSize = True
        Me.GunaLabel7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel7.Location = New System.Drawing.Point(12, 255)
        Me.GunaLabel7.Name = "GunaLabel7"
        Me.GunaLabel7.Size = New System.Drawing.Size(86, 17)
        Me.GunaLabel7.TabIndex = 20
        Me.GunaLabel7.Text = "İstifadəçi Ad :"
        '
        'GunaLabel6
        '
        Me.GunaLabel6.AutoSize = True
        Me.GunaLabel6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel6.Location = New System.Drawing.Point(12, 221)
        Me.GunaLabel6.Name = "GunaLabel6"
        Me.GunaLabel6.Size = New System.Drawing.Size(90, 17)
        Me.GunaLabel6.TabIndex = 19
        Me.GunaLabel6.Text = "Lisenziya Say :"
        '
        'GunaLabel5
        '
        Me.GunaLabel5.AutoSize = True
        Me.GunaLabel5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel5.Location = New System.Drawing.Point(12, 187)
        Me.GunaLabel5.Name = "GunaLabel5"
        Me.GunaLabel5.Size = New System.Drawing.Size(80, 17)
        Me.GunaLabel5.TabIndex = 18
        Me.GunaLabel5.Text = "Qeyd Tarixi :"
        '
        'GunaLabel4
        '
        Me.GunaLabel4.AutoSize = True
        Me.GunaLabel4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel4.Location = New System.Drawing.Point(12, 153)
        Me.GunaLabel4.Name = "GunaLabel4"
        Me.GunaLabel4.Size = New System.Drawing.Size(71, 17)
        Me.GunaLabel4.TabIndex = 17
        Me.GunaLabel4.Text = "Əlaqə Nö :"
        '
        'GunaLabel3
        '
        Me.GunaLabel3.AutoSize = True
        Me.GunaLabel3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel3.Location = New System.Drawing.Point(12, 119)
        Me.GunaLabel3.Name = "GunaLabel3"
        Me.GunaLabel3.Size = New System.Drawing.Size(65, 17)
        Me.GunaLabel3.TabIndex = 17
        Me.GunaLabel3.Text = "Sahibkar :"
        '
        'GunaLabel2
        '
        Me.GunaLabel2.AutoSize = True
        Me.GunaLabel2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel2.Location = New System.Drawing.Point(12, 85)
        Me.GunaLabel2.Name = "GunaLabel2"
        Me.GunaLabel2.Size = New System.Drawing.Size(69, 17)
        Me.GunaLabel2.TabIndex = 17
        Me.GunaLabel2.Text = "Müəsissə :"
        '
        'GunaLabel1
        '
        Me.GunaLabel1.AutoSize = True
        Me.GunaLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel1.Location = New System.Drawing.Point(12, 51)
        Me.GunaLabel1.Name = "GunaLabel1"
        Me.GunaLabel1.Size = New System.Drawing.Size(48, 17)
        Me.GunaLabel1.TabIndex = 8
        Me.GunaLabel1.Text = "İd Nö :"
        '
        'txtqeyler
        '
        Me.txtqeyler.BaseColor = System.Drawing.Color.White
        Me.txtqeyler.BorderColor = System.Drawing.Color.Silver
        Me.txtqeyler.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtqeyler.FocusedBaseColor = System.Drawing.Color.White
        Me.txtqeyler.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtqeyler.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtqeyler.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtqeyler.Location = New System.Drawing.Point(145, 314)
        Me.txtqeyler.Name = "txtqeyler"
        Me.txtqeyler.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtqeyler.ReadOnly = True
        Me.txtqeyler.SelectedText = ""
        Me.txtqeyler.Size = New System.Drawing.Size(398, 26)
        Me.txtqeyler.TabIndex = 16
        Me.txtqeyler.Text = "txtqeyler"
        '
        'txtunvan
        '
        Me.txtunvan.BaseColor = System.Drawing.Color.White
        Me.txtunvan.BorderColor = System.Drawing.Color.Silver
        Me.txtunvan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtunvan.FocusedBaseColor = System.Drawing.Color.White
        Me.txtunvan.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtunvan.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtunvan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtunvan.Location = New System.Drawing.Point(145, 280)
        Me.txtunvan.Name = "txtunvan"
        Me.txtunvan.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtunvan.ReadOnly = True
        Me.txtunvan.SelectedText = ""
        Me.txtunvan.Size = New System.Drawing.Size(398, 26)
        Me.txtunvan.TabIndex = 15
        Me.txtunvan.Text = "txtunvan"
        '
        'txtistifadeciad
        '
        Me.txtistifadeciad.BaseColor = System.Drawing.Color.White
        Me.txtistifadeciad.BorderColor = System.Drawing.Color.Silver
        Me.txtistifadeciad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtistifadeciad.FocusedBaseColor = System.Drawing.Color.White
        Me.txtistifadeciad.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtistifadeciad.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtistifadeciad.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtistifadeciad.Location = New System.Drawing.Point(145, 246)
        Me.txtistifadeciad.Name = "txtistifadeciad"
        Me.txtistifadeciad.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtistifadeciad.ReadOnly = True
        Me.txtistifadeciad.SelectedText = ""
        Me.txtistifadeciad.Size = New System.Drawing.Size(398, 26)
        Me.txtistifadeciad.TabIndex = 14
        Me.txtistifadeciad.Text = "txtistifadeciad"
        '
        'txtlisenziyasay
        '
        Me.txtlisenziyasay.BaseColor = System.Drawing.Color.White
        Me.txtlisenziyasay.BorderColor = System.Drawing.Color.Silver
        Me.txtlisenziyasay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtlisenziyasay.FocusedBaseColor = System.Drawing.Color.White
        Me.txtlisenziyasay.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtlisenziyasay.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtlisenziyasay.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtlisenziyasay.Location = New System.Drawing.Point(145, 212)
        Me.txtlisenziyasay.Name = "txtlisenziyasay"
        Me.txtlisenziyasay.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtlisenziyasay.ReadOnly = True
        Me.txtlisenziyasay.SelectedText = ""
        Me.txtlisenziyasay.Size = New System.Drawing.Size(398, 26)
        Me.txtlisenziyasay.TabIndex = 13
        Me.txtlisenziyasay.Text = "txtlisenziyasay"
        '
        'txtqeydtarix
        '
        Me.txtqeydtarix.BaseColor = System.Drawing.Color.White
        Me.txtqeydtarix.BorderColor = System.Drawing.Color.Silver
        Me.txtqeydtarix.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtqeydtarix.FocusedBaseColor = System.Drawing.Color.White
        Me.txtqeydtarix.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtqeydtarix.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtqeydtarix.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtqeydtarix.Location = New System.Drawing.Point(145, 178)
        Me.txtqeydtarix.Name = "txtqeydtarix"
        Me.txtqeydtarix.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtqeydtarix.ReadOnly = True
        Me.txtqeydtarix.SelectedText = ""
        Me.txtqeydtarix.Size = New System.Drawing.Size(398, 26)
        Me.txtqeydtarix.TabIndex = 12
        Me.txtqeydtarix.Text = "txtqeydtarix"
        '
        'txttel
        '
        Me.txttel.BaseColor = System.Drawing.Color.White
        Me.txttel.BorderColor = System.Drawing.Color.Silver
        Me.txttel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txttel.FocusedBaseColor = System.Drawing.Color.White
        Me.txttel.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txttel.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txttel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txttel.Location = New System.Drawing.Point(145, 144)
        Me.txttel.Name = "txttel"
        Me.txttel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txttel.ReadOnly = True
        Me.txttel.SelectedText = ""
        Me.txttel.Size = New System.Drawing.Size(398, 26)
        Me.txttel.TabIndex = 11
        Me.txttel.Text = "txttel"
        '
        'txtsahibkar
        '
        Me.txtsahibkar.BaseColor = System.Drawing.Color.White
        Me.txtsahibkar.BorderColor = System.Drawing.Color.Silver
        Me.txtsahibkar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsahibkar.FocusedBaseColor = System.Drawing.Color.White
        Me.txtsahibkar.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsahibkar.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtsahibkar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtsahibkar.Location = New System.Drawing.Point(145, 110)
        Me.txtsahibkar.Name = "txtsahibkar"
        Me.txtsahibkar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtsahibkar.ReadOnly = True
        Me.txtsahibkar.SelectedText = ""
        Me.txtsahibkar.Size = New System.Drawing.Size(398, 26)
        Me.txtsahibkar.TabIndex = 10
        Me.txtsahibkar.Text = "txtsahibkar"
        '
        'txtmueise
        '
        Me.txtmueise.BaseColor = System.Drawing.Color.White
        Me.txtmueise.BorderColor = System.Drawing.Color.Silver
        Me.txtmueise.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtmueise.FocusedBaseColor = System.Drawing.Color.White
        Me.txtmueise.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmueise.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtmueise.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtmueise.Location = New System.Drawing.Point(145, 76)
        Me.txtmueise.Name = "txtmueise"
        Me.txtmueise.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtmueise.ReadOnly = True
        Me.txtmueise.SelectedText = ""
        Me.txtmueise.Size = New System.Drawing.Size(398, 26)
        Me.txtmueise.TabIndex = 9
        Me.txtmueise.Text = "txtmueise"
        '
        'txtid
        '
        Me.txtid.BaseColor = System.Drawing.Color.White
        Me.txtid.BorderColor = System.Drawing.Color.Silver
        Me.txtid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtid.FocusedBaseColor = System.Drawing.Color.White
        Me.txtid.FocusedBorderColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtid.FocusedForeColor = System.Drawing.SystemColors.ControlText
        Me.txtid.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtid.Location = New System.Drawing.Point(145, 42)
        Me.txtid.Name = "txtid"
        Me.txtid.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtid.ReadOnly = True
        Me.txtid.SelectedText = ""
        Me.txtid.Size = New System.Drawing.Size(398, 26)
        Me.txtid.TabIndex = 8
        Me.txtid.Text = "txtid"
        '
        'registerinformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 557)
        Me.Controls.Add(Me.GunaGroupBox1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "registerinformation"
        Me.Ribbon = Me.RibbonControl1
        Me.RibbonVisibility = DevExpress.XtraBars.Ribbon.RibbonVisibility.Hidden
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Şirkət Qeydləri"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GunaGroupBox1.ResumeLayout(False)
        Me.GunaGroupBox1.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GunaGroupBox1 As Guna.UI.WinForms.GunaGroupBox
    Friend WithEvents txtistifadeciad As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtlisenziyasay As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtqeydtarix As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txttel As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtsahibkar As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtmueise As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtid As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtqeyler As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents txtunvan As Guna.UI.WinForms.GunaTextBox
    Friend WithEvents GunaLabel4 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel3 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel2 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel9 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel8 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel7 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel6 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel5 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GunaLabel10 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel11 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents HyperlinkLabelControl1 As DevExpress.XtraEditors.HyperlinkLabelControl
End Class
