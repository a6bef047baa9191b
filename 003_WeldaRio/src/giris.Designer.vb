Partial Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FadeTransition1 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(giris))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Guna2TextBox1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.btnLoginPasswordEnter = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber0 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber9 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordCleanNumbers = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber6 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber2 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber8 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber3 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber4 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber7 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber5 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.btnLoginPasswordNumber1 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnclose = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btnlogout = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btnparametr = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btnsatis = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btnhesabat = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btntarixce = New Guna.UI2.WinForms.Guna2TileButton()
        Me.reporttapbage = New DevExpress.XtraTab.XtraTabPage()
        Me.Reportsusercontrol1 = New WeldaRio.reportsusercontrol()
        Me.cashpostabpage = New DevExpress.XtraTab.XtraTabPage()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ButtonOpenShift = New Guna.UI2.WinForms.Guna2TileButton()
        Me.Buttonsales = New Guna.UI2.WinForms.Guna2TileButton()
        Me.ButtonCloseShift = New Guna.UI2.WinForms.Guna2TileButton()
        Me.XReportbutton = New Guna.UI2.WinForms.Guna2TileButton()
        Me.Gunazethesabat = New Guna.UI2.WinForms.Guna2TileButton()
        Me.GunaAdvenceTileButton4 = New Guna.UI2.WinForms.Guna2TileButton()
        Me.Guna2TileButton1 = New Guna.UI2.WinForms.Guna2TileButton()
        Me.GunaAdvenceTileButton3 = New Guna.UI2.WinForms.Guna2TileButton()
        Me.Guna2TileButton7 = New Guna.UI2.WinForms.Guna2TileButton()
        Me.LabelLogin = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.HtmlContentControl1 = New DevExpress.XtraEditors.HtmlContentControl()
        Me.application_version = New DevExpress.XtraEditors.LabelControl()
        Me.lisencelabel = New DevExpress.XtraEditors.LabelControl()
        Me.IstifadecilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setgiris = New WeldaRio.setgiris()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.IstifadecilerTableAdapter = New WeldaRio.setgirisTableAdapters.istifadecilerTableAdapter()
        Me.SirketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SirketTableAdapter = New WeldaRio.setgirisTableAdapters.sirketTableAdapter()
        Me.TableAdapterManager = New WeldaRio.setgirisTableAdapters.TableAdapterManager()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.SelahiyetlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelahiyetlerTableAdapter = New WeldaRio.setgirisTableAdapters.selahiyetlerTableAdapter()
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        Me.TableAdapterManager1 = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManager2 = New WeldaRio.setayarTableAdapters.TableAdapterManager()
        Me.TerminalayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter()
        Me.SaleResponseDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setayar = New WeldaRio.setayar()
        Me.SirketBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SirketTableAdapter1 = New WeldaRio.setayarTableAdapters.sirketTableAdapter()
        Me.Setsatisqaime = New WeldaRio.setsatisqaime()
        Me.DemoqaimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DemoqaimeTableAdapter = New WeldaRio.setsatisqaimeTableAdapters.DemoqaimeTableAdapter()
        Me.TableAdapterManager3 = New WeldaRio.setsatisqaimeTableAdapters.TableAdapterManager()
        Me.Report1 = New FastReport.Report()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.backuplabel = New DevExpress.XtraEditors.LabelControl()
        Me.FluentDesignFormControl1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.lisensebarctaticitem = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem6 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem4 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem5 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.reporttapbage.SuspendLayout()
        Me.cashpostabpage.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.HtmlContentControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setgiris, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleResponseDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SirketBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setsatisqaime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DemoqaimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(992, 666)
        Me.XtraTabControl1.TabIndex = 16
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.reporttapbage, Me.cashpostabpage, Me.XtraTabPage3})
        Me.XtraTabControl1.Transition.AllowTransition = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Transition.TransitionType = FadeTransition1
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.AutoScroll = True
        Me.XtraTabPage1.Controls.Add(Me.PictureBox1)
        Me.XtraTabPage1.Controls.Add(Me.Guna2TextBox1)
        Me.XtraTabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.XtraTabPage1.Controls.Add(Me.HyperlinkLabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(990, 635)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SelviRo_transparent_FINAL__2_
        Me.PictureBox1.Location = New System.Drawing.Point(75, 190)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(491, 239)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'Guna2TextBox1
        '
        Me.Guna2TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2TextBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Guna2TextBox1.BorderRadius = 14
        Me.Guna2TextBox1.BorderThickness = 1
        Me.Guna2TextBox1.FillColor = System.Drawing.Color.White
        Me.Guna2TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Guna2TextBox1.DefaultText = ""
        Me.Guna2TextBox1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Guna2TextBox1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Guna2TextBox1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2TextBox1.DisabledState.Parent = Me.Guna2TextBox1
        Me.Guna2TextBox1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2TextBox1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Guna2TextBox1.FocusedState.Parent = Me.Guna2TextBox1
        Me.Guna2TextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TextBox1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Guna2TextBox1.HoverState.Parent = Me.Guna2TextBox1
        Me.Guna2TextBox1.Location = New System.Drawing.Point(618, 76)
        Me.Guna2TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Guna2TextBox1.Name = "Guna2TextBox1"
        Me.Guna2TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Guna2TextBox1.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Guna2TextBox1.PlaceholderText = "Pin Kodu Daxil Edin"
        Me.Guna2TextBox1.SelectedText = ""
        Me.Guna2TextBox1.ShadowDecoration.Parent = Me.Guna2TextBox1
        Me.Guna2TextBox1.Size = New System.Drawing.Size(319, 50)
        Me.Guna2TextBox1.TabIndex = 30
        Me.Guna2TextBox1.UseSystemPasswordChar = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.Guna2Button1, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordEnter, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber0, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber9, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordCleanNumbers, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber6, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber8, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber7, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber5, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoginPasswordNumber1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(618, 136)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(319, 385)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'Guna2Button1
        '
        Me.Guna2Button1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.Guna2Button1.BorderRadius = 18
        Me.Guna2Button1.BorderThickness = 1
        Me.Guna2Button1.Animated = True
        Me.Guna2Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Button1.CheckedState.Parent = Me.Guna2Button1
        Me.Guna2Button1.CustomImages.Parent = Me.Guna2Button1
        Me.Guna2Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Button1.FillColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Guna2Button1.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.HoverState.Parent = Me.Guna2Button1
        Me.Guna2Button1.Location = New System.Drawing.Point(109, 311)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.Parent = Me.Guna2Button1
        Me.Guna2Button1.Size = New System.Drawing.Size(100, 71)
        Me.Guna2Button1.TabIndex = 4
        Me.Guna2Button1.Text = "Çıxış"
        '
        'btnLoginPasswordEnter
        '
        Me.btnLoginPasswordEnter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordEnter.BorderRadius = 18
        Me.btnLoginPasswordEnter.BorderThickness = 1
        Me.btnLoginPasswordEnter.Animated = True
        Me.btnLoginPasswordEnter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordEnter.CheckedState.Parent = Me.btnLoginPasswordEnter
        Me.btnLoginPasswordEnter.CustomImages.Parent = Me.btnLoginPasswordEnter
        Me.btnLoginPasswordEnter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordEnter.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.btnLoginPasswordEnter.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLoginPasswordEnter.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordEnter.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordEnter.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLoginPasswordEnter.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.btnLoginPasswordEnter.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordEnter.HoverState.Parent = Me.btnLoginPasswordEnter
        Me.btnLoginPasswordEnter.Location = New System.Drawing.Point(215, 234)
        Me.btnLoginPasswordEnter.Name = "btnLoginPasswordEnter"
        Me.btnLoginPasswordEnter.ShadowDecoration.Parent = Me.btnLoginPasswordEnter
        Me.btnLoginPasswordEnter.Size = New System.Drawing.Size(101, 71)
        Me.btnLoginPasswordEnter.TabIndex = 3
        Me.btnLoginPasswordEnter.Text = "Giriş"
        '
        'btnLoginPasswordNumber0
        '
        Me.btnLoginPasswordNumber0.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber0.BorderRadius = 18
        Me.btnLoginPasswordNumber0.BorderThickness = 1
        Me.btnLoginPasswordNumber0.Animated = True
        Me.btnLoginPasswordNumber0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber0.CheckedState.Parent = Me.btnLoginPasswordNumber0
        Me.btnLoginPasswordNumber0.CustomImages.Parent = Me.btnLoginPasswordNumber0
        Me.btnLoginPasswordNumber0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber0.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber0.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber0.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber0.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber0.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber0.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber0.HoverState.Parent = Me.btnLoginPasswordNumber0
        Me.btnLoginPasswordNumber0.Location = New System.Drawing.Point(109, 234)
        Me.btnLoginPasswordNumber0.Name = "btnLoginPasswordNumber0"
        Me.btnLoginPasswordNumber0.ShadowDecoration.Parent = Me.btnLoginPasswordNumber0
        Me.btnLoginPasswordNumber0.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber0.TabIndex = 3
        Me.btnLoginPasswordNumber0.Text = "0"
        '
        'btnLoginPasswordNumber9
        '
        Me.btnLoginPasswordNumber9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber9.BorderRadius = 18
        Me.btnLoginPasswordNumber9.BorderThickness = 1
        Me.btnLoginPasswordNumber9.Animated = True
        Me.btnLoginPasswordNumber9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber9.CheckedState.Parent = Me.btnLoginPasswordNumber9
        Me.btnLoginPasswordNumber9.CustomImages.Parent = Me.btnLoginPasswordNumber9
        Me.btnLoginPasswordNumber9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber9.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber9.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber9.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber9.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber9.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber9.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber9.HoverState.Parent = Me.btnLoginPasswordNumber9
        Me.btnLoginPasswordNumber9.Location = New System.Drawing.Point(215, 157)
        Me.btnLoginPasswordNumber9.Name = "btnLoginPasswordNumber9"
        Me.btnLoginPasswordNumber9.ShadowDecoration.Parent = Me.btnLoginPasswordNumber9
        Me.btnLoginPasswordNumber9.Size = New System.Drawing.Size(101, 71)
        Me.btnLoginPasswordNumber9.TabIndex = 3
        Me.btnLoginPasswordNumber9.Text = "9"
        '
        'btnLoginPasswordCleanNumbers
        '
        Me.btnLoginPasswordCleanNumbers.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordCleanNumbers.BorderRadius = 18
        Me.btnLoginPasswordCleanNumbers.BorderThickness = 1
        Me.btnLoginPasswordCleanNumbers.Animated = True
        Me.btnLoginPasswordCleanNumbers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordCleanNumbers.CheckedState.Parent = Me.btnLoginPasswordCleanNumbers
        Me.btnLoginPasswordCleanNumbers.CustomImages.Parent = Me.btnLoginPasswordCleanNumbers
        Me.btnLoginPasswordCleanNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordCleanNumbers.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnLoginPasswordCleanNumbers.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnLoginPasswordCleanNumbers.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordCleanNumbers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordCleanNumbers.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnLoginPasswordCleanNumbers.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnLoginPasswordCleanNumbers.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordCleanNumbers.HoverState.Parent = Me.btnLoginPasswordCleanNumbers
        Me.btnLoginPasswordCleanNumbers.Location = New System.Drawing.Point(3, 234)
        Me.btnLoginPasswordCleanNumbers.Name = "btnLoginPasswordCleanNumbers"
        Me.btnLoginPasswordCleanNumbers.ShadowDecoration.Parent = Me.btnLoginPasswordCleanNumbers
        Me.btnLoginPasswordCleanNumbers.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordCleanNumbers.TabIndex = 3
        Me.btnLoginPasswordCleanNumbers.Text = "X"
        '
        'btnLoginPasswordNumber6
        '
        Me.btnLoginPasswordNumber6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber6.BorderRadius = 18
        Me.btnLoginPasswordNumber6.BorderThickness = 1
        Me.btnLoginPasswordNumber6.Animated = True
        Me.btnLoginPasswordNumber6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber6.CheckedState.Parent = Me.btnLoginPasswordNumber6
        Me.btnLoginPasswordNumber6.CustomImages.Parent = Me.btnLoginPasswordNumber6
        Me.btnLoginPasswordNumber6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber6.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber6.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber6.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber6.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber6.HoverState.Parent = Me.btnLoginPasswordNumber6
        Me.btnLoginPasswordNumber6.Location = New System.Drawing.Point(215, 80)
        Me.btnLoginPasswordNumber6.Name = "btnLoginPasswordNumber6"
        Me.btnLoginPasswordNumber6.ShadowDecoration.Parent = Me.btnLoginPasswordNumber6
        Me.btnLoginPasswordNumber6.Size = New System.Drawing.Size(101, 71)
        Me.btnLoginPasswordNumber6.TabIndex = 3
        Me.btnLoginPasswordNumber6.Text = "6"
        '
        'btnLoginPasswordNumber2
        '
        Me.btnLoginPasswordNumber2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber2.BorderRadius = 18
        Me.btnLoginPasswordNumber2.BorderThickness = 1
        Me.btnLoginPasswordNumber2.Animated = True
        Me.btnLoginPasswordNumber2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber2.CheckedState.Parent = Me.btnLoginPasswordNumber2
        Me.btnLoginPasswordNumber2.CustomImages.Parent = Me.btnLoginPasswordNumber2
        Me.btnLoginPasswordNumber2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber2.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber2.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber2.HoverState.Parent = Me.btnLoginPasswordNumber2
        Me.btnLoginPasswordNumber2.Location = New System.Drawing.Point(109, 3)
        Me.btnLoginPasswordNumber2.Name = "btnLoginPasswordNumber2"
        Me.btnLoginPasswordNumber2.ShadowDecoration.Parent = Me.btnLoginPasswordNumber2
        Me.btnLoginPasswordNumber2.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber2.TabIndex = 3
        Me.btnLoginPasswordNumber2.Text = "2"
        '
        'btnLoginPasswordNumber8
        '
        Me.btnLoginPasswordNumber8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber8.BorderRadius = 18
        Me.btnLoginPasswordNumber8.BorderThickness = 1
        Me.btnLoginPasswordNumber8.Animated = True
        Me.btnLoginPasswordNumber8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber8.CheckedState.Parent = Me.btnLoginPasswordNumber8
        Me.btnLoginPasswordNumber8.CustomImages.Parent = Me.btnLoginPasswordNumber8
        Me.btnLoginPasswordNumber8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber8.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber8.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber8.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber8.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber8.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber8.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber8.HoverState.Parent = Me.btnLoginPasswordNumber8
        Me.btnLoginPasswordNumber8.Location = New System.Drawing.Point(109, 157)
        Me.btnLoginPasswordNumber8.Name = "btnLoginPasswordNumber8"
        Me.btnLoginPasswordNumber8.ShadowDecoration.Parent = Me.btnLoginPasswordNumber8
        Me.btnLoginPasswordNumber8.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber8.TabIndex = 3
        Me.btnLoginPasswordNumber8.Text = "8"
        '
        'btnLoginPasswordNumber3
        '
        Me.btnLoginPasswordNumber3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber3.BorderRadius = 18
        Me.btnLoginPasswordNumber3.BorderThickness = 1
        Me.btnLoginPasswordNumber3.Animated = True
        Me.btnLoginPasswordNumber3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber3.CheckedState.Parent = Me.btnLoginPasswordNumber3
        Me.btnLoginPasswordNumber3.CustomImages.Parent = Me.btnLoginPasswordNumber3
        Me.btnLoginPasswordNumber3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber3.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber3.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber3.HoverState.Parent = Me.btnLoginPasswordNumber3
        Me.btnLoginPasswordNumber3.Location = New System.Drawing.Point(215, 3)
        Me.btnLoginPasswordNumber3.Name = "btnLoginPasswordNumber3"
        Me.btnLoginPasswordNumber3.ShadowDecoration.Parent = Me.btnLoginPasswordNumber3
        Me.btnLoginPasswordNumber3.Size = New System.Drawing.Size(101, 71)
        Me.btnLoginPasswordNumber3.TabIndex = 3
        Me.btnLoginPasswordNumber3.Text = "3"
        '
        'btnLoginPasswordNumber4
        '
        Me.btnLoginPasswordNumber4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber4.BorderRadius = 18
        Me.btnLoginPasswordNumber4.BorderThickness = 1
        Me.btnLoginPasswordNumber4.Animated = True
        Me.btnLoginPasswordNumber4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber4.CheckedState.Parent = Me.btnLoginPasswordNumber4
        Me.btnLoginPasswordNumber4.CustomImages.Parent = Me.btnLoginPasswordNumber4
        Me.btnLoginPasswordNumber4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber4.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber4.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber4.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber4.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber4.HoverState.Parent = Me.btnLoginPasswordNumber4
        Me.btnLoginPasswordNumber4.Location = New System.Drawing.Point(3, 80)
        Me.btnLoginPasswordNumber4.Name = "btnLoginPasswordNumber4"
        Me.btnLoginPasswordNumber4.ShadowDecoration.Parent = Me.btnLoginPasswordNumber4
        Me.btnLoginPasswordNumber4.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber4.TabIndex = 3
        Me.btnLoginPasswordNumber4.Text = "4"
        '
        'btnLoginPasswordNumber7
        '
        Me.btnLoginPasswordNumber7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber7.BorderRadius = 18
        Me.btnLoginPasswordNumber7.BorderThickness = 1
        Me.btnLoginPasswordNumber7.Animated = True
        Me.btnLoginPasswordNumber7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber7.CheckedState.Parent = Me.btnLoginPasswordNumber7
        Me.btnLoginPasswordNumber7.CustomImages.Parent = Me.btnLoginPasswordNumber7
        Me.btnLoginPasswordNumber7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber7.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber7.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber7.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber7.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber7.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber7.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber7.HoverState.Parent = Me.btnLoginPasswordNumber7
        Me.btnLoginPasswordNumber7.Location = New System.Drawing.Point(3, 157)
        Me.btnLoginPasswordNumber7.Name = "btnLoginPasswordNumber7"
        Me.btnLoginPasswordNumber7.ShadowDecoration.Parent = Me.btnLoginPasswordNumber7
        Me.btnLoginPasswordNumber7.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber7.TabIndex = 3
        Me.btnLoginPasswordNumber7.Text = "7"
        '
        'btnLoginPasswordNumber5
        '
        Me.btnLoginPasswordNumber5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber5.BorderRadius = 18
        Me.btnLoginPasswordNumber5.BorderThickness = 1
        Me.btnLoginPasswordNumber5.Animated = True
        Me.btnLoginPasswordNumber5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber5.CheckedState.Parent = Me.btnLoginPasswordNumber5
        Me.btnLoginPasswordNumber5.CustomImages.Parent = Me.btnLoginPasswordNumber5
        Me.btnLoginPasswordNumber5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber5.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber5.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber5.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber5.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber5.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber5.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber5.HoverState.Parent = Me.btnLoginPasswordNumber5
        Me.btnLoginPasswordNumber5.Location = New System.Drawing.Point(109, 80)
        Me.btnLoginPasswordNumber5.Name = "btnLoginPasswordNumber5"
        Me.btnLoginPasswordNumber5.ShadowDecoration.Parent = Me.btnLoginPasswordNumber5
        Me.btnLoginPasswordNumber5.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber5.TabIndex = 3
        Me.btnLoginPasswordNumber5.Text = "5"
        '
        'btnLoginPasswordNumber1
        '
        Me.btnLoginPasswordNumber1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnLoginPasswordNumber1.BorderRadius = 18
        Me.btnLoginPasswordNumber1.BorderThickness = 1
        Me.btnLoginPasswordNumber1.Animated = True
        Me.btnLoginPasswordNumber1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoginPasswordNumber1.CheckedState.Parent = Me.btnLoginPasswordNumber1
        Me.btnLoginPasswordNumber1.CustomImages.Parent = Me.btnLoginPasswordNumber1
        Me.btnLoginPasswordNumber1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoginPasswordNumber1.FillColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnLoginPasswordNumber1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoginPasswordNumber1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.btnLoginPasswordNumber1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnLoginPasswordNumber1.HoverState.ForeColor = System.Drawing.Color.White
        Me.btnLoginPasswordNumber1.HoverState.Parent = Me.btnLoginPasswordNumber1
        Me.btnLoginPasswordNumber1.Location = New System.Drawing.Point(3, 3)
        Me.btnLoginPasswordNumber1.Name = "btnLoginPasswordNumber1"
        Me.btnLoginPasswordNumber1.ShadowDecoration.Parent = Me.btnLoginPasswordNumber1
        Me.btnLoginPasswordNumber1.Size = New System.Drawing.Size(100, 71)
        Me.btnLoginPasswordNumber1.TabIndex = 3
        Me.btnLoginPasswordNumber1.Text = "1"
        '
        'HyperlinkLabelControl1
        '
        Me.HyperlinkLabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HyperlinkLabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperlinkLabelControl1.Appearance.Options.UseFont = True
        Me.HyperlinkLabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.HyperlinkLabelControl1.Appearance.Options.UseForeColor = True
        Me.HyperlinkLabelControl1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.HyperlinkLabelControl1.LineVisible = True
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(11, 1660)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(85, 16)
        Me.HyperlinkLabelControl1.TabIndex = 19
        Me.HyperlinkLabelControl1.Text = "www.vendor.example"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(658, 548)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(248, 18)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "Məlumat Bazası İlə Əlaqə Yoxdur"
        Me.LabelControl1.Visible = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.AutoScroll = True
        Me.XtraTabPage2.Controls.Add(Me.TableLayoutPanel1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(990, 635)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnclose, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnlogout, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnparametr, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnsatis, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnhesabat, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btntarixce, 0, 0)
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(70, 96)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(869, 123)
        Me.TableLayoutPanel1.TabIndex = 67
        '
        'btnclose
        '
        Me.btnclose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnclose.Animated = True
        Me.btnclose.BackColor = System.Drawing.Color.Transparent
        Me.btnclose.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnclose.BorderRadius = 30
        Me.btnclose.BorderThickness = 2
        Me.btnclose.CheckedState.Parent = Me.btnclose
        Me.btnclose.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnclose.CustomImages.Parent = Me.btnclose
        Me.btnclose.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnclose.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.Color.White
        Me.btnclose.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnclose.HoverState.Parent = Me.btnclose
        Me.btnclose.Image = My.Resources.Resources.logout_48dp_FILL0_wght400_GRAD0_opsz48
        Me.btnclose.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnclose.Location = New System.Drawing.Point(723, 3)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.PressedDepth = 10
        Me.btnclose.ShadowDecoration.BorderRadius = 25
        Me.btnclose.ShadowDecoration.Parent = Me.btnclose
        Me.btnclose.Size = New System.Drawing.Size(143, 117)
        Me.btnclose.TabIndex = 68
        Me.btnclose.Text = "Çıxış"
        Me.btnclose.UseTransparentBackground = True
        '
        'btnlogout
        '
        Me.btnlogout.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnlogout.Animated = True
        Me.btnlogout.BackColor = System.Drawing.Color.Transparent
        Me.btnlogout.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnlogout.BorderRadius = 30
        Me.btnlogout.BorderThickness = 2
        Me.btnlogout.CheckedState.Parent = Me.btnlogout
        Me.btnlogout.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnlogout.CustomImages.Parent = Me.btnlogout
        Me.btnlogout.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnlogout.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlogout.ForeColor = System.Drawing.Color.White
        Me.btnlogout.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnlogout.HoverState.Parent = Me.btnlogout
        Me.btnlogout.Image = My.Resources.Resources.undo_48dp_FILL0_wght400_GRAD0_opsz48
        Me.btnlogout.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnlogout.Location = New System.Drawing.Point(579, 3)
        Me.btnlogout.Name = "btnlogout"
        Me.btnlogout.PressedDepth = 10
        Me.btnlogout.ShadowDecoration.BorderRadius = 25
        Me.btnlogout.ShadowDecoration.Parent = Me.btnlogout
        Me.btnlogout.Size = New System.Drawing.Size(138, 117)
        Me.btnlogout.TabIndex = 67
        Me.btnlogout.Text = "Təkrar Giriş"
        Me.btnlogout.UseTransparentBackground = True
        '
        'btnparametr
        '
        Me.btnparametr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnparametr.Animated = True
        Me.btnparametr.BackColor = System.Drawing.Color.Transparent
        Me.btnparametr.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnparametr.BorderRadius = 30
        Me.btnparametr.BorderThickness = 2
        Me.btnparametr.CheckedState.Parent = Me.btnparametr
        Me.btnparametr.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnparametr.CustomImages.Parent = Me.btnparametr
        Me.btnparametr.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnparametr.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnparametr.ForeColor = System.Drawing.Color.White
        Me.btnparametr.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnparametr.HoverState.Parent = Me.btnparametr
        Me.btnparametr.Image = My.Resources.Resources.construction_48dp_FILL0_wght400_GRAD0_opsz48
        Me.btnparametr.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnparametr.Location = New System.Drawing.Point(435, 3)
        Me.btnparametr.Name = "btnparametr"
        Me.btnparametr.PressedDepth = 10
        Me.btnparametr.ShadowDecoration.BorderRadius = 25
        Me.btnparametr.ShadowDecoration.Parent = Me.btnparametr
        Me.btnparametr.Size = New System.Drawing.Size(138, 117)
        Me.btnparametr.TabIndex = 66
        Me.btnparametr.Text = "Parametrlər"
        Me.btnparametr.UseTransparentBackground = True
        '
        'btnsatis
        '
        Me.btnsatis.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnsatis.Animated = True
        Me.btnsatis.BackColor = System.Drawing.Color.Transparent
        Me.btnsatis.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnsatis.BorderRadius = 30
        Me.btnsatis.BorderThickness = 2
        Me.btnsatis.CheckedState.Parent = Me.btnsatis
        Me.btnsatis.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnsatis.CustomImages.Parent = Me.btnsatis
        Me.btnsatis.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnsatis.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsatis.ForeColor = System.Drawing.Color.White
        Me.btnsatis.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnsatis.HoverState.Parent = Me.btnsatis
        Me.btnsatis.Image = My.Resources.Resources.retail
        Me.btnsatis.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnsatis.Location = New System.Drawing.Point(291, 3)
        Me.btnsatis.Name = "btnsatis"
        Me.btnsatis.PressedDepth = 10
        Me.btnsatis.ShadowDecoration.BorderRadius = 25
        Me.btnsatis.ShadowDecoration.Parent = Me.btnsatis
        Me.btnsatis.Size = New System.Drawing.Size(138, 117)
        Me.btnsatis.TabIndex = 65
        Me.btnsatis.Text = "Satışa Başla"
        Me.btnsatis.UseTransparentBackground = True
        '
        'btnhesabat
        '
        Me.btnhesabat.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnhesabat.Animated = True
        Me.btnhesabat.BackColor = System.Drawing.Color.Transparent
        Me.btnhesabat.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btnhesabat.BorderRadius = 30
        Me.btnhesabat.BorderThickness = 2
        Me.btnhesabat.CheckedState.Parent = Me.btnhesabat
        Me.btnhesabat.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnhesabat.CustomImages.Parent = Me.btnhesabat
        Me.btnhesabat.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnhesabat.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhesabat.ForeColor = System.Drawing.Color.White
        Me.btnhesabat.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnhesabat.HoverState.Parent = Me.btnhesabat
        Me.btnhesabat.Image = My.Resources.Resources.bar_chart_48dp_FILL0_wght400_GRAD0_opsz48
        Me.btnhesabat.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnhesabat.Location = New System.Drawing.Point(147, 3)
        Me.btnhesabat.Name = "btnhesabat"
        Me.btnhesabat.PressedDepth = 10
        Me.btnhesabat.ShadowDecoration.BorderRadius = 25
        Me.btnhesabat.ShadowDecoration.Parent = Me.btnhesabat
        Me.btnhesabat.Size = New System.Drawing.Size(138, 117)
        Me.btnhesabat.TabIndex = 64
        Me.btnhesabat.Text = "Gün Hesabat"
        Me.btnhesabat.UseTransparentBackground = True
        '
        'btntarixce
        '
        Me.btntarixce.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btntarixce.Animated = True
        Me.btntarixce.BackColor = System.Drawing.Color.Transparent
        Me.btntarixce.BorderColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.btntarixce.BorderRadius = 30
        Me.btntarixce.BorderThickness = 2
        Me.btntarixce.CheckedState.Parent = Me.btntarixce
        Me.btntarixce.CustomBorderColor = System.Drawing.Color.Gray
        Me.btntarixce.CustomImages.Parent = Me.btntarixce
        Me.btntarixce.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btntarixce.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntarixce.ForeColor = System.Drawing.Color.White
        Me.btntarixce.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btntarixce.HoverState.Parent = Me.btntarixce
        Me.btntarixce.Image = My.Resources.Resources.documentlog1
        Me.btntarixce.ImageSize = New System.Drawing.Size(48, 48)
        Me.btntarixce.Location = New System.Drawing.Point(3, 3)
        Me.btntarixce.Name = "btntarixce"
        Me.btntarixce.PressedDepth = 10
        Me.btntarixce.ShadowDecoration.BorderRadius = 25
        Me.btntarixce.ShadowDecoration.Parent = Me.btntarixce
        Me.btntarixce.Size = New System.Drawing.Size(138, 117)
        Me.btntarixce.TabIndex = 63
        Me.btntarixce.Text = "Tarixcə"
        Me.btntarixce.UseTransparentBackground = True
        '
        'reporttapbage
        '
        Me.reporttapbage.Controls.Add(Me.Reportsusercontrol1)
        Me.reporttapbage.Name = "reporttapbage"
        Me.reporttapbage.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.reporttapbage.Appearance.PageClient.Options.UseBackColor = True
        Me.reporttapbage.Size = New System.Drawing.Size(990, 635)
        Me.reporttapbage.Text = "reporttabpage"
        '
        'Reportsusercontrol1
        '
        Me.Reportsusercontrol1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Reportsusercontrol1.Location = New System.Drawing.Point(0, 0)
        Me.Reportsusercontrol1.Name = "Reportsusercontrol1"
        Me.Reportsusercontrol1.Size = New System.Drawing.Size(990, 635)
        Me.Reportsusercontrol1.TabIndex = 0
        '
        'cashpostabpage
        '
        Me.cashpostabpage.Controls.Add(Me.FlowLayoutPanel2)
        Me.cashpostabpage.Controls.Add(Me.LabelLogin)
        Me.cashpostabpage.Name = "cashpostabpage"
        Me.cashpostabpage.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.cashpostabpage.Appearance.PageClient.Options.UseBackColor = True
        Me.cashpostabpage.Size = New System.Drawing.Size(990, 635)
        Me.cashpostabpage.Text = "cashpostabpage"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.FlowLayoutPanel2.Controls.Add(Me.ButtonOpenShift)
        Me.FlowLayoutPanel2.Controls.Add(Me.Buttonsales)
        Me.FlowLayoutPanel2.Controls.Add(Me.ButtonCloseShift)
        Me.FlowLayoutPanel2.Controls.Add(Me.XReportbutton)
        Me.FlowLayoutPanel2.Controls.Add(Me.Gunazethesabat)
        Me.FlowLayoutPanel2.Controls.Add(Me.GunaAdvenceTileButton4)
        Me.FlowLayoutPanel2.Controls.Add(Me.Guna2TileButton1)
        Me.FlowLayoutPanel2.Controls.Add(Me.GunaAdvenceTileButton3)
        Me.FlowLayoutPanel2.Controls.Add(Me.Guna2TileButton7)
        Me.FlowLayoutPanel2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(316, 28)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(20)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(20)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(466, 414)
        Me.FlowLayoutPanel2.TabIndex = 70
        '
        'ButtonOpenShift
        '
        Me.ButtonOpenShift.BorderRadius = 20
        Me.ButtonOpenShift.CheckedState.Parent = Me.ButtonOpenShift
        Me.ButtonOpenShift.CustomBorderColor = System.Drawing.Color.Gray
        Me.ButtonOpenShift.CustomImages.Parent = Me.ButtonOpenShift
        Me.ButtonOpenShift.Enabled = False
        Me.ButtonOpenShift.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonOpenShift.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenShift.ForeColor = System.Drawing.Color.White
        Me.ButtonOpenShift.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonOpenShift.HoverState.Parent = Me.ButtonOpenShift
        Me.ButtonOpenShift.ImageSize = New System.Drawing.Size(48, 48)
        Me.ButtonOpenShift.Location = New System.Drawing.Point(23, 23)
        Me.ButtonOpenShift.Name = "ButtonOpenShift"
        Me.ButtonOpenShift.PressedDepth = 10
        Me.ButtonOpenShift.ShadowDecoration.BorderRadius = 25
        Me.ButtonOpenShift.ShadowDecoration.Parent = Me.ButtonOpenShift
        Me.ButtonOpenShift.Size = New System.Drawing.Size(130, 120)
        Me.ButtonOpenShift.TabIndex = 63
        Me.ButtonOpenShift.Text = "Növbə Aç"
        Me.ButtonOpenShift.UseTransparentBackground = True
        '
        'Buttonsales
        '
        Me.Buttonsales.BackColor = System.Drawing.Color.Transparent
        Me.Buttonsales.BorderRadius = 20
        Me.Buttonsales.CheckedState.Parent = Me.Buttonsales
        Me.Buttonsales.CustomBorderColor = System.Drawing.Color.Gray
        Me.Buttonsales.CustomImages.Parent = Me.Buttonsales
        Me.Buttonsales.Enabled = False
        Me.Buttonsales.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Buttonsales.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonsales.ForeColor = System.Drawing.Color.White
        Me.Buttonsales.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Buttonsales.HoverState.Parent = Me.Buttonsales
        Me.Buttonsales.Image = My.Resources.Resources.retail
        Me.Buttonsales.ImageSize = New System.Drawing.Size(48, 48)
        Me.Buttonsales.Location = New System.Drawing.Point(159, 23)
        Me.Buttonsales.Name = "Buttonsales"
        Me.Buttonsales.PressedDepth = 10
        Me.Buttonsales.ShadowDecoration.BorderRadius = 25
        Me.Buttonsales.ShadowDecoration.Parent = Me.Buttonsales
        Me.Buttonsales.Size = New System.Drawing.Size(130, 120)
        Me.Buttonsales.TabIndex = 65
        Me.Buttonsales.Text = "Satışa Başla"
        Me.Buttonsales.UseTransparentBackground = True
        '
        'ButtonCloseShift
        '
        Me.ButtonCloseShift.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCloseShift.BorderRadius = 20
        Me.ButtonCloseShift.CheckedState.Parent = Me.ButtonCloseShift
        Me.ButtonCloseShift.CustomBorderColor = System.Drawing.Color.Gray
        Me.ButtonCloseShift.CustomImages.Parent = Me.ButtonCloseShift
        Me.ButtonCloseShift.Enabled = False
        Me.ButtonCloseShift.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonCloseShift.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseShift.ForeColor = System.Drawing.Color.White
        Me.ButtonCloseShift.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonCloseShift.HoverState.Parent = Me.ButtonCloseShift
        Me.ButtonCloseShift.Image = My.Resources.Resources.bar_chart_48dp_FILL0_wght400_GRAD0_opsz48
        Me.ButtonCloseShift.ImageSize = New System.Drawing.Size(48, 48)
        Me.ButtonCloseShift.Location = New System.Drawing.Point(295, 23)
        Me.ButtonCloseShift.Name = "ButtonCloseShift"
        Me.ButtonCloseShift.PressedDepth = 10
        Me.ButtonCloseShift.ShadowDecoration.BorderRadius = 25
        Me.ButtonCloseShift.ShadowDecoration.Parent = Me.ButtonCloseShift
        Me.ButtonCloseShift.Size = New System.Drawing.Size(130, 120)
        Me.ButtonCloseShift.TabIndex = 64
        Me.ButtonCloseShift.Text = "Növbə Bağla"
        Me.ButtonCloseShift.UseTransparentBackground = True
        '
        'XReportbutton
        '
        Me.XReportbutton.BackColor = System.Drawing.Color.Transparent
        Me.XReportbutton.BorderRadius = 20
        Me.XReportbutton.CheckedState.Parent = Me.XReportbutton
        Me.XReportbutton.CustomBorderColor = System.Drawing.Color.Gray
        Me.XReportbutton.CustomImages.Parent = Me.XReportbutton
        Me.XReportbutton.Enabled = False
        Me.XReportbutton.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.XReportbutton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XReportbutton.ForeColor = System.Drawing.Color.White
        Me.XReportbutton.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.XReportbutton.HoverState.Parent = Me.XReportbutton
        Me.XReportbutton.Image = My.Resources.Resources.documentlog2
        Me.XReportbutton.ImageSize = New System.Drawing.Size(48, 48)
        Me.XReportbutton.Location = New System.Drawing.Point(23, 149)
        Me.XReportbutton.Name = "XReportbutton"
        Me.XReportbutton.PressedDepth = 10
        Me.XReportbutton.ShadowDecoration.BorderRadius = 25
        Me.XReportbutton.ShadowDecoration.Parent = Me.XReportbutton
        Me.XReportbutton.Size = New System.Drawing.Size(130, 120)
        Me.XReportbutton.TabIndex = 66
        Me.XReportbutton.Text = "X Hesabat"
        Me.XReportbutton.UseTransparentBackground = True
        '
        'Gunazethesabat
        '
        Me.Gunazethesabat.BackColor = System.Drawing.Color.Transparent
        Me.Gunazethesabat.BorderRadius = 20
        Me.Gunazethesabat.CheckedState.Parent = Me.Gunazethesabat
        Me.Gunazethesabat.CustomBorderColor = System.Drawing.Color.Gray
        Me.Gunazethesabat.CustomImages.Parent = Me.Gunazethesabat
        Me.Gunazethesabat.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Gunazethesabat.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gunazethesabat.ForeColor = System.Drawing.Color.White
        Me.Gunazethesabat.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Gunazethesabat.HoverState.Parent = Me.Gunazethesabat
        Me.Gunazethesabat.Image = My.Resources.Resources.employeedirectory_32x32
        Me.Gunazethesabat.ImageSize = New System.Drawing.Size(48, 48)
        Me.Gunazethesabat.Location = New System.Drawing.Point(159, 149)
        Me.Gunazethesabat.Name = "Gunazethesabat"
        Me.Gunazethesabat.PressedDepth = 10
        Me.Gunazethesabat.ShadowDecoration.BorderRadius = 25
        Me.Gunazethesabat.ShadowDecoration.Parent = Me.Gunazethesabat
        Me.Gunazethesabat.Size = New System.Drawing.Size(130, 120)
        Me.Gunazethesabat.TabIndex = 67
        Me.Gunazethesabat.Text = "Dövrü Hesabat"
        Me.Gunazethesabat.UseTransparentBackground = True
        '
        'GunaAdvenceTileButton4
        '
        Me.GunaAdvenceTileButton4.BackColor = System.Drawing.Color.Transparent
        Me.GunaAdvenceTileButton4.BorderRadius = 20
        Me.GunaAdvenceTileButton4.CheckedState.Parent = Me.GunaAdvenceTileButton4
        Me.GunaAdvenceTileButton4.CustomBorderColor = System.Drawing.Color.Gray
        Me.GunaAdvenceTileButton4.CustomImages.Parent = Me.GunaAdvenceTileButton4
        Me.GunaAdvenceTileButton4.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.GunaAdvenceTileButton4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaAdvenceTileButton4.ForeColor = System.Drawing.Color.White
        Me.GunaAdvenceTileButton4.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.GunaAdvenceTileButton4.HoverState.Parent = Me.GunaAdvenceTileButton4
        Me.GunaAdvenceTileButton4.Image = My.Resources.Resources.undo_48dp_FILL0_wght400_GRAD0_opsz48
        Me.GunaAdvenceTileButton4.ImageSize = New System.Drawing.Size(48, 48)
        Me.GunaAdvenceTileButton4.Location = New System.Drawing.Point(295, 149)
        Me.GunaAdvenceTileButton4.Name = "GunaAdvenceTileButton4"
        Me.GunaAdvenceTileButton4.PressedDepth = 10
        Me.GunaAdvenceTileButton4.ShadowDecoration.BorderRadius = 25
        Me.GunaAdvenceTileButton4.ShadowDecoration.Parent = Me.GunaAdvenceTileButton4
        Me.GunaAdvenceTileButton4.Size = New System.Drawing.Size(130, 120)
        Me.GunaAdvenceTileButton4.TabIndex = 67
        Me.GunaAdvenceTileButton4.Text = "Gün Hesabat"
        Me.GunaAdvenceTileButton4.UseTransparentBackground = True
        '
        'Guna2TileButton1
        '
        Me.Guna2TileButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2TileButton1.BorderRadius = 20
        Me.Guna2TileButton1.CheckedState.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.CustomBorderColor = System.Drawing.Color.Gray
        Me.Guna2TileButton1.CustomImages.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Guna2TileButton1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TileButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2TileButton1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Guna2TileButton1.HoverState.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.Image = My.Resources.Resources.documentlog3
        Me.Guna2TileButton1.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2TileButton1.Location = New System.Drawing.Point(23, 275)
        Me.Guna2TileButton1.Name = "Guna2TileButton1"
        Me.Guna2TileButton1.PressedDepth = 10
        Me.Guna2TileButton1.ShadowDecoration.BorderRadius = 25
        Me.Guna2TileButton1.ShadowDecoration.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.Size = New System.Drawing.Size(130, 120)
        Me.Guna2TileButton1.TabIndex = 72
        Me.Guna2TileButton1.Text = "Loga Baxmaq"
        Me.Guna2TileButton1.UseTransparentBackground = True
        '
        'GunaAdvenceTileButton3
        '
        Me.GunaAdvenceTileButton3.BackColor = System.Drawing.Color.Transparent
        Me.GunaAdvenceTileButton3.BorderRadius = 20
        Me.GunaAdvenceTileButton3.CheckedState.Parent = Me.GunaAdvenceTileButton3
        Me.GunaAdvenceTileButton3.CustomBorderColor = System.Drawing.Color.Gray
        Me.GunaAdvenceTileButton3.CustomImages.Parent = Me.GunaAdvenceTileButton3
        Me.GunaAdvenceTileButton3.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.GunaAdvenceTileButton3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaAdvenceTileButton3.ForeColor = System.Drawing.Color.White
        Me.GunaAdvenceTileButton3.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.GunaAdvenceTileButton3.HoverState.Parent = Me.GunaAdvenceTileButton3
        Me.GunaAdvenceTileButton3.Image = My.Resources.Resources.construction_48dp_FILL0_wght400_GRAD0_opsz48
        Me.GunaAdvenceTileButton3.ImageSize = New System.Drawing.Size(48, 48)
        Me.GunaAdvenceTileButton3.Location = New System.Drawing.Point(159, 275)
        Me.GunaAdvenceTileButton3.Name = "GunaAdvenceTileButton3"
        Me.GunaAdvenceTileButton3.PressedDepth = 10
        Me.GunaAdvenceTileButton3.ShadowDecoration.BorderRadius = 25
        Me.GunaAdvenceTileButton3.ShadowDecoration.Parent = Me.GunaAdvenceTileButton3
        Me.GunaAdvenceTileButton3.Size = New System.Drawing.Size(130, 120)
        Me.GunaAdvenceTileButton3.TabIndex = 66
        Me.GunaAdvenceTileButton3.Text = "Parametrlər"
        Me.GunaAdvenceTileButton3.UseTransparentBackground = True
        '
        'Guna2TileButton7
        '
        Me.Guna2TileButton7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2TileButton7.BorderRadius = 20
        Me.Guna2TileButton7.CheckedState.Parent = Me.Guna2TileButton7
        Me.Guna2TileButton7.CustomBorderColor = System.Drawing.Color.Gray
        Me.Guna2TileButton7.CustomImages.Parent = Me.Guna2TileButton7
        Me.Guna2TileButton7.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Guna2TileButton7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TileButton7.ForeColor = System.Drawing.Color.White
        Me.Guna2TileButton7.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Guna2TileButton7.HoverState.Parent = Me.Guna2TileButton7
        Me.Guna2TileButton7.Image = My.Resources.Resources.logout_48dp_FILL0_wght400_GRAD0_opsz48
        Me.Guna2TileButton7.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2TileButton7.Location = New System.Drawing.Point(295, 275)
        Me.Guna2TileButton7.Name = "Guna2TileButton7"
        Me.Guna2TileButton7.PressedDepth = 10
        Me.Guna2TileButton7.ShadowDecoration.BorderRadius = 25
        Me.Guna2TileButton7.ShadowDecoration.Parent = Me.Guna2TileButton7
        Me.Guna2TileButton7.Size = New System.Drawing.Size(130, 120)
        Me.Guna2TileButton7.TabIndex = 68
        Me.Guna2TileButton7.Text = "Çıxış"
        Me.Guna2TileButton7.UseTransparentBackground = True
        '
        'LabelLogin
        '
        Me.LabelLogin.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLogin.Appearance.Options.UseFont = True
        Me.LabelLogin.Location = New System.Drawing.Point(11, 37)
        Me.LabelLogin.Name = "LabelLogin"
        Me.LabelLogin.Size = New System.Drawing.Size(83, 20)
        Me.LabelLogin.TabIndex = 71
        Me.LabelLogin.Text = "LoginStatus"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.HtmlContentControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage3.Size = New System.Drawing.Size(990, 635)
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'HtmlContentControl1
        '
        Me.HtmlContentControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HtmlContentControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HtmlContentControl1.HtmlTemplate.Styles = resources.GetString("HtmlContentControl1.HtmlTemplate.Styles")
        Me.HtmlContentControl1.HtmlTemplate.Template = resources.GetString("HtmlContentControl1.HtmlTemplate.Template")
        Me.HtmlContentControl1.Location = New System.Drawing.Point(0, 0)
        Me.HtmlContentControl1.Name = "HtmlContentControl1"
        Me.HtmlContentControl1.Size = New System.Drawing.Size(990, 635)
        Me.HtmlContentControl1.TabIndex = 1
        '
        'application_version
        '
        Me.application_version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.application_version.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.application_version.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.application_version.Appearance.Options.UseFont = True
        Me.application_version.Appearance.Options.UseForeColor = True
        Me.application_version.Location = New System.Drawing.Point(800, 11)
        Me.application_version.Name = "application_version"
        Me.application_version.Size = New System.Drawing.Size(0, 17)
        Me.application_version.TabIndex = 73
        '
        'lisencelabel
        '
        Me.lisencelabel.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.lisencelabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lisencelabel.Appearance.Options.UseFont = True
        Me.lisencelabel.Appearance.Options.UseTextOptions = True
        Me.lisencelabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lisencelabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lisencelabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lisencelabel.Location = New System.Drawing.Point(12, 8)
        Me.lisencelabel.LookAndFeel.SkinName = "WXI"
        Me.lisencelabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lisencelabel.Name = "lisencelabel"
        Me.lisencelabel.Size = New System.Drawing.Size(139, 21)
        Me.lisencelabel.TabIndex = 23
        Me.lisencelabel.Text = "Lisenziya Qeydləri"
        '
        'IstifadecilerBindingSource
        '
        Me.IstifadecilerBindingSource.DataMember = "istifadeciler"
        Me.IstifadecilerBindingSource.DataSource = Me.Setgiris
        '
        'Setgiris
        '
        Me.Setgiris.DataSetName = "setgiris"
        Me.Setgiris.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Element1"
        '
        'IstifadecilerTableAdapter
        '
        Me.IstifadecilerTableAdapter.ClearBeforeFill = True
        '
        'SirketBindingSource
        '
        Me.SirketBindingSource.DataMember = "sirket"
        Me.SirketBindingSource.DataSource = Me.Setgiris
        '
        'SirketTableAdapter
        '
        Me.SirketTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.istifadecilerTableAdapter = Me.IstifadecilerTableAdapter
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.sirketTableAdapter = Me.SirketTableAdapter
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setgirisTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        '
        'SelahiyetlerBindingSource
        '
        Me.SelahiyetlerBindingSource.DataMember = "selahiyetler"
        Me.SelahiyetlerBindingSource.DataSource = Me.Setgiris
        '
        'SelahiyetlerTableAdapter
        '
        Me.SelahiyetlerTableAdapter.ClearBeforeFill = True
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NbaayarBindingSource
        '
        Me.NbaayarBindingSource.DataMember = "nbaayar"
        Me.NbaayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'NbaayarTableAdapter
        '
        Me.NbaayarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.nbaayarTableAdapter = Me.NbaayarTableAdapter
        Me.TableAdapterManager1.terminalayarTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.AyarTableAdapter = Nothing
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.kassalarTableAdapter = Nothing
        Me.TableAdapterManager2.sirketTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = WeldaRio.setayarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'Setayar
        '
        Me.Setayar.DataSetName = "setayar"
        Me.Setayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SirketBindingSource1
        '
        Me.SirketBindingSource1.DataMember = "sirket"
        Me.SirketBindingSource1.DataSource = Me.Setayar
        '
        'SirketTableAdapter1
        '
        Me.SirketTableAdapter1.ClearBeforeFill = True
        '
        'Setsatisqaime
        '
        Me.Setsatisqaime.DataSetName = "setsatisqaime"
        Me.Setsatisqaime.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DemoqaimeBindingSource
        '
        Me.DemoqaimeBindingSource.DataMember = "Demoqaime"
        Me.DemoqaimeBindingSource.DataSource = Me.Setsatisqaime
        '
        'DemoqaimeTableAdapter
        '
        Me.DemoqaimeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.DemoqaimeTableAdapter = Me.DemoqaimeTableAdapter
        Me.TableAdapterManager3.QaimelerTableAdapter = Nothing
        Me.TableAdapterManager3.SaleResponseDataTableAdapter = Nothing
        Me.TableAdapterManager3.UpdateOrder = WeldaRio.setsatisqaimeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.XtraTabControl1)
        Me.FluentDesignFormContainer1.Controls.Add(Me.PanelControl1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 38)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(992, 700)
        Me.FluentDesignFormContainer1.TabIndex = 17
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.application_version)
        Me.PanelControl1.Controls.Add(Me.backuplabel)
        Me.PanelControl1.Controls.Add(Me.lisencelabel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 666)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(992, 34)
        Me.PanelControl1.TabIndex = 17
        '
        'backuplabel
        '
        Me.backuplabel.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.backuplabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.backuplabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backuplabel.Appearance.Options.UseFont = True
        Me.backuplabel.Appearance.Options.UseTextOptions = True
        Me.backuplabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.backuplabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.backuplabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backuplabel.Location = New System.Drawing.Point(627, 8)
        Me.backuplabel.LookAndFeel.SkinName = "WXI"
        Me.backuplabel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.backuplabel.Name = "backuplabel"
        Me.backuplabel.Size = New System.Drawing.Size(109, 21)
        Me.backuplabel.TabIndex = 24
        Me.backuplabel.Text = "Məlumat Baza"
        '
        'FluentDesignFormControl1
        '
        Me.FluentDesignFormControl1.FluentDesignForm = Me
        Me.FluentDesignFormControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarHeaderItem1, Me.lisensebarctaticitem, Me.BarStaticItem2, Me.BarStaticItem3, Me.BarSubItem2, Me.BarButtonItem1, Me.BarButtonItem3, Me.BarStaticItem4, Me.BarButtonItem4, Me.BarStaticItem1, Me.BarStaticItem5, Me.BarStaticItem6, Me.BarButtonItem2, Me.BarButtonItem5})
        Me.FluentDesignFormControl1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormControl1.Name = "FluentDesignFormControl1"
        Me.FluentDesignFormControl1.Size = New System.Drawing.Size(992, 38)
        Me.FluentDesignFormControl1.TabIndex = 19
        Me.FluentDesignFormControl1.TabStop = False
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.BarHeaderItem1)
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.lisensebarctaticitem, True)
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.BarStaticItem2, True)
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.BarStaticItem3, True)
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.BarSubItem2)
        Me.FluentDesignFormControl1.TitleItemLinks.Add(Me.BarStaticItem4, True)
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarHeaderItem1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BarHeaderItem1.Appearance.Options.UseFont = True
        Me.BarHeaderItem1.Appearance.Options.UseForeColor = True
        Me.BarHeaderItem1.Caption = "SelviRo"
        Me.BarHeaderItem1.Id = 0
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        '
        'lisensebarctaticitem
        '
        Me.lisensebarctaticitem.AllowFocus = DevExpress.Utils.DefaultBoolean.[False]
        Me.lisensebarctaticitem.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.lisensebarctaticitem.Caption = "Lisenziyasız Versiya"
        Me.lisensebarctaticitem.Id = 1
        Me.lisensebarctaticitem.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lisensebarctaticitem.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Gray
        Me.lisensebarctaticitem.ItemAppearance.Normal.Options.UseFont = True
        Me.lisensebarctaticitem.ItemAppearance.Normal.Options.UseForeColor = True
        Me.lisensebarctaticitem.LeftIndent = 20
        Me.lisensebarctaticitem.Name = "lisensebarctaticitem"
        Me.lisensebarctaticitem.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Id = 2
        Me.BarStaticItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem2.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Gray
        Me.BarStaticItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem2.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem2.LeftIndent = 20
        Me.BarStaticItem2.Name = "BarStaticItem2"
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Id = 3
        Me.BarStaticItem3.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem3.ItemAppearance.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BarStaticItem3.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem3.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem3.LeftIndent = 20
        Me.BarStaticItem3.Name = "BarStaticItem3"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarSubItem2.Caption = "Dəstək"
        Me.BarSubItem2.Id = 1
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSubItem2.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Gray
        Me.BarSubItem2.ItemAppearance.Normal.Options.UseFont = True
        Me.BarSubItem2.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem6, True), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.BarButtonItem4, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2, True)})
        Me.BarSubItem2.Name = "BarSubItem2"
        Me.BarSubItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Lisenziya"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarStaticItem6
        '
        Me.BarStaticItem6.Caption = "Bizə yazın"
        Me.BarStaticItem6.Id = 3
        Me.BarStaticItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarStaticItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarStaticItem6.Name = "BarStaticItem6"
        Me.BarStaticItem6.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Haqqında"
        Me.BarButtonItem4.Id = 1
        Me.BarButtonItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Verilənlər Baza Nüxsələmə"
        Me.BarButtonItem5.Id = 0
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Yeniləmə"
        Me.BarButtonItem2.Id = 0
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Versiya Yeniləmə"
        Me.BarButtonItem3.Id = 4
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem4.AllowFocus = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarStaticItem4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarStaticItem4.Id = 0
        Me.BarStaticItem4.ItemAppearance.Normal.BackColor = System.Drawing.Color.Transparent
        Me.BarStaticItem4.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem4.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Gray
        Me.BarStaticItem4.ItemAppearance.Normal.Options.UseBackColor = True
        Me.BarStaticItem4.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem4.ItemAppearance.Normal.Options.UseForeColor = True
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem1.Caption = "Lisenziya İd"
        Me.BarStaticItem1.Id = 0
        Me.BarStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarStaticItem5
        '
        Me.BarStaticItem5.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarStaticItem5.Caption = "Dəstək"
        Me.BarStaticItem5.Id = 0
        Me.BarStaticItem5.Name = "BarStaticItem5"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarSubItem1.Caption = "Kömək"
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'giris
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(992, 738)
        Me.ControlContainer = Me.FluentDesignFormContainer1
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.FluentDesignFormControl1)
        Me.FluentDesignFormControl = Me.FluentDesignFormControl1
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "giris"
        Me.RightToLeftLayout = True
        Me.ShowText = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelviRo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.reporttapbage.ResumeLayout(False)
        Me.cashpostabpage.ResumeLayout(False)
        Me.cashpostabpage.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.HtmlContentControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setgiris, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleResponseDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setsatisqaime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoqaimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.FluentDesignFormControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
