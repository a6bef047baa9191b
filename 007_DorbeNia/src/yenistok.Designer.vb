Partial Class yenistok
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.MehsulBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setmehsul = New DorbeNia.setmehsul()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ModelTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MarkaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EdvSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.PluSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.QeydtarixDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FaizSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SqiymetSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AqiymetSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.RefTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BarkodTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MehsulTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KodTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IdSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IdqrubSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.MehsulqrubBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdkateqoriyaSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.MehsulkateqroiyaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdolcuSpinEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.MehsulolcuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.QeydTextEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.AktivCheckEdit = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MehsulTableAdapter = New DorbeNia.setmehsulTableAdapters.mehsulTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setmehsulTableAdapters.TableAdapterManager()
        Me.MehsulkateqroiyaTableAdapter = New DorbeNia.setmehsulTableAdapters.mehsulkateqroiyaTableAdapter()
        Me.MehsulqrubTableAdapter = New DorbeNia.setmehsulTableAdapters.mehsulqrubTableAdapter()
        Me.MehsulolcuTableAdapter = New DorbeNia.setmehsulTableAdapters.mehsulolcuTableAdapter()
        Me.AyarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AyarTableAdapter = New DorbeNia.setmehsulTableAdapters.AyarTableAdapter()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŞəkiliSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarkodlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarkodlarTableAdapter = New DorbeNia.setmehsulTableAdapters.BarkodlarTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModelTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EdvSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PluSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SqiymetSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqiymetSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KodTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdqrubSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulqrubBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdkateqoriyaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulkateqroiyaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdolcuSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QeydTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BarkodlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton12)
        Me.PanelControl1.Controls.Add(Me.SimpleButton10)
        Me.PanelControl1.Controls.Add(Me.SimpleButton8)
        Me.PanelControl1.Controls.Add(Me.SimpleButton7)
        Me.PanelControl1.Controls.Add(Me.SimpleButton6)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 554)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(616, 46)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Enabled = False
        Me.SimpleButton4.Location = New System.Drawing.Point(347, 11)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(51, 23)
        Me.SimpleButton4.TabIndex = 6
        Me.SimpleButton4.Text = "Kopya"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Location = New System.Drawing.Point(404, 11)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(113, 23)
        Me.SimpleButton12.TabIndex = 5
        Me.SimpleButton12.Text = "Alışa Göndər F11"
        Me.SimpleButton12.Visible = False
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Enabled = False
        Me.SimpleButton10.Location = New System.Drawing.Point(270, 11)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(71, 23)
        Me.SimpleButton10.TabIndex = 4
        Me.SimpleButton10.Text = "Miqdar F10"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Location = New System.Drawing.Point(542, 11)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(62, 23)
        Me.SimpleButton8.TabIndex = 3
        Me.SimpleButton8.Text = "Çıxış ESC"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Enabled = False
        Me.SimpleButton7.Location = New System.Drawing.Point(202, 11)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(62, 23)
        Me.SimpleButton7.TabIndex = 2
        Me.SimpleButton7.Text = "Çap"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Enabled = False
        Me.SimpleButton6.Location = New System.Drawing.Point(132, 11)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(64, 23)
        Me.SimpleButton6.TabIndex = 1
        Me.SimpleButton6.Text = "Yeni F9"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Location = New System.Drawing.Point(5, 11)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(121, 23)
        Me.SimpleButton5.TabIndex = 0
        Me.SimpleButton5.Text = "Saxla F8"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Location = New System.Drawing.Point(12, 520)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(121, 23)
        Me.SimpleButton14.TabIndex = 7
        Me.SimpleButton14.Text = "Saxla Və Çıxış F7"
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6)})
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Miqdar Giriş"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Miqdar Çıxış"
        Me.BarButtonItem6.Id = 5
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.BarManager1.MaxItemId = 6
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(616, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 600)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(616, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 600)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(616, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 600)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "EAN 8"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "EAN 13"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Barkod Tərəzi (Kg)"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Barkod Tərəzi (ƏDƏD)"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SpinEdit2)
        Me.LayoutControl1.Controls.Add(Me.SpinEdit1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton11)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.LayoutControl1.Controls.Add(Me.ModelTextEdit)
        Me.LayoutControl1.Controls.Add(Me.MarkaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.EdvSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.PluSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.QeydtarixDateEdit)
        Me.LayoutControl1.Controls.Add(Me.FaizSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.SqiymetSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.AqiymetSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.RefTextEdit)
        Me.LayoutControl1.Controls.Add(Me.BarkodTextEdit)
        Me.LayoutControl1.Controls.Add(Me.MehsulTextEdit)
        Me.LayoutControl1.Controls.Add(Me.KodTextEdit)
        Me.LayoutControl1.Controls.Add(Me.IdSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdqrubSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdkateqoriyaSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.IdolcuSpinEdit)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.DropDownButton1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton9)
        Me.LayoutControl1.Controls.Add(Me.QeydTextEdit)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(616, 415)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "sqiymet2", True))
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(103, 226)
        Me.SpinEdit2.MenuManager = Me.BarManager1
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpinEdit2.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Properties.EditFormat.FormatString = "n2"
        Me.SpinEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit2.Size = New System.Drawing.Size(185, 22)
        Me.SpinEdit2.StyleController = Me.LayoutControl1
        Me.SpinEdit2.TabIndex = 23
        '
        'MehsulBindingSource
        '
        Me.MehsulBindingSource.DataMember = "mehsul"
        Me.MehsulBindingSource.DataSource = Me.Setmehsul
        '
        'Setmehsul
        '
        Me.Setmehsul.DataSetName = "setmehsul"
        Me.Setmehsul.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "icsay", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(404, 78)
        Me.SpinEdit1.MenuManager = Me.BarManager1
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(85, 20)
        Me.SpinEdit1.StyleController = Me.LayoutControl1
        Me.SpinEdit1.TabIndex = 19
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(489, 202)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(121, 22)
        Me.SimpleButton11.StyleController = Me.LayoutControl1
        Me.SimpleButton11.TabIndex = 19
        Me.SimpleButton11.Text = "Ədv Qeydlər"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "edvderece", True))
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(387, 202)
        Me.ComboBoxEdit1.MenuManager = Me.BarManager1
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(100, 20)
        Me.ComboBoxEdit1.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit1.TabIndex = 19
        '
        'ModelTextEdit
        '
        Me.ModelTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "model", True))
        Me.ModelTextEdit.Location = New System.Drawing.Point(103, 274)
        Me.ModelTextEdit.Name = "ModelTextEdit"
        Me.ModelTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ModelTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ModelTextEdit.Size = New System.Drawing.Size(185, 22)
        Me.ModelTextEdit.StyleController = Me.LayoutControl1
        Me.ModelTextEdit.TabIndex = 27
        '
        'MarkaTextEdit
        '
        Me.MarkaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "marka", True))
        Me.MarkaTextEdit.Location = New System.Drawing.Point(387, 274)
        Me.MarkaTextEdit.Name = "MarkaTextEdit"
        Me.MarkaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MarkaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.MarkaTextEdit.Size = New System.Drawing.Size(223, 22)
        Me.MarkaTextEdit.StyleController = Me.LayoutControl1
        Me.MarkaTextEdit.TabIndex = 26
        '
        'EdvSpinEdit
        '
        Me.EdvSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "edv", True))
        Me.EdvSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EdvSpinEdit.Location = New System.Drawing.Point(387, 226)
        Me.EdvSpinEdit.Name = "EdvSpinEdit"
        Me.EdvSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.EdvSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.EdvSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EdvSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.EdvSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.EdvSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.EdvSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.EdvSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.EdvSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EdvSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.EdvSpinEdit.Properties.EditFormat.FormatString = "n0"
        Me.EdvSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.EdvSpinEdit.Properties.Mask.EditMask = "n0"
        Me.EdvSpinEdit.Size = New System.Drawing.Size(223, 22)
        Me.EdvSpinEdit.StyleController = Me.LayoutControl1
        Me.EdvSpinEdit.TabIndex = 25
        '
        'PluSpinEdit
        '
        Me.PluSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "plu", True))
        Me.PluSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PluSpinEdit.Enabled = False
        Me.PluSpinEdit.Location = New System.Drawing.Point(103, 298)
        Me.PluSpinEdit.Name = "PluSpinEdit"
        Me.PluSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.PluSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PluSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PluSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.PluSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.PluSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.PluSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.PluSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.PluSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PluSpinEdit.Size = New System.Drawing.Size(185, 22)
        Me.PluSpinEdit.StyleController = Me.LayoutControl1
        Me.PluSpinEdit.TabIndex = 19
        '
        'QeydtarixDateEdit
        '
        Me.QeydtarixDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "qeydtarix", True))
        Me.QeydtarixDateEdit.EditValue = Nothing
        Me.QeydtarixDateEdit.Enabled = False
        Me.QeydtarixDateEdit.Location = New System.Drawing.Point(387, 298)
        Me.QeydtarixDateEdit.Name = "QeydtarixDateEdit"
        Me.QeydtarixDateEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.QeydtarixDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.QeydtarixDateEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.QeydtarixDateEdit.Properties.Appearance.Options.UseBackColor = True
        Me.QeydtarixDateEdit.Properties.Appearance.Options.UseFont = True
        Me.QeydtarixDateEdit.Properties.Appearance.Options.UseForeColor = True
        Me.QeydtarixDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.QeydtarixDateEdit.Size = New System.Drawing.Size(223, 22)
        Me.QeydtarixDateEdit.StyleController = Me.LayoutControl1
        Me.QeydtarixDateEdit.TabIndex = 17
        '
        'FaizSpinEdit
        '
        Me.FaizSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "faiz", True))
        Me.FaizSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FaizSpinEdit.Location = New System.Drawing.Point(387, 178)
        Me.FaizSpinEdit.Name = "FaizSpinEdit"
        Me.FaizSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.FaizSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.FaizSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.FaizSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.FaizSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.FaizSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FaizSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.FaizSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.FaizSpinEdit.Size = New System.Drawing.Size(100, 22)
        Me.FaizSpinEdit.StyleController = Me.LayoutControl1
        Me.FaizSpinEdit.TabIndex = 15
        '
        'SqiymetSpinEdit
        '
        Me.SqiymetSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "sqiymet", True))
        Me.SqiymetSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SqiymetSpinEdit.Location = New System.Drawing.Point(103, 202)
        Me.SqiymetSpinEdit.Name = "SqiymetSpinEdit"
        Me.SqiymetSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SqiymetSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.SqiymetSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.SqiymetSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SqiymetSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SqiymetSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SqiymetSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.SqiymetSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SqiymetSpinEdit.Size = New System.Drawing.Size(185, 22)
        Me.SqiymetSpinEdit.StyleController = Me.LayoutControl1
        Me.SqiymetSpinEdit.TabIndex = 14
        '
        'AqiymetSpinEdit
        '
        Me.AqiymetSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "aqiymet", True))
        Me.AqiymetSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AqiymetSpinEdit.Location = New System.Drawing.Point(103, 178)
        Me.AqiymetSpinEdit.Name = "AqiymetSpinEdit"
        Me.AqiymetSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.AqiymetSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.AqiymetSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AqiymetSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.AqiymetSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AqiymetSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.AqiymetSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.AqiymetSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.AqiymetSpinEdit.Size = New System.Drawing.Size(185, 22)
        Me.AqiymetSpinEdit.StyleController = Me.LayoutControl1
        Me.AqiymetSpinEdit.TabIndex = 13
        '
        'RefTextEdit
        '
        Me.RefTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "ref", True))
        Me.RefTextEdit.Location = New System.Drawing.Point(103, 250)
        Me.RefTextEdit.Name = "RefTextEdit"
        Me.RefTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.RefTextEdit.Properties.Appearance.Options.UseFont = True
        Me.RefTextEdit.Size = New System.Drawing.Size(507, 22)
        Me.RefTextEdit.StyleController = Me.LayoutControl1
        Me.RefTextEdit.TabIndex = 12
        '
        'BarkodTextEdit
        '
        Me.BarkodTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "barkod", True))
        Me.BarkodTextEdit.Location = New System.Drawing.Point(103, 103)
        Me.BarkodTextEdit.Name = "BarkodTextEdit"
        Me.BarkodTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BarkodTextEdit.Properties.Appearance.Options.UseFont = True
        Me.BarkodTextEdit.Size = New System.Drawing.Size(384, 22)
        Me.BarkodTextEdit.StyleController = Me.LayoutControl1
        Me.BarkodTextEdit.TabIndex = 9
        '
        'MehsulTextEdit
        '
        Me.MehsulTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "mehsul", True))
        Me.MehsulTextEdit.Location = New System.Drawing.Point(103, 54)
        Me.MehsulTextEdit.Name = "MehsulTextEdit"
        Me.MehsulTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.MehsulTextEdit.Properties.Appearance.Options.UseFont = True
        Me.MehsulTextEdit.Size = New System.Drawing.Size(507, 22)
        Me.MehsulTextEdit.StyleController = Me.LayoutControl1
        Me.MehsulTextEdit.TabIndex = 7
        '
        'KodTextEdit
        '
        Me.KodTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "kod", True))
        Me.KodTextEdit.Location = New System.Drawing.Point(103, 30)
        Me.KodTextEdit.Name = "KodTextEdit"
        Me.KodTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.KodTextEdit.Properties.Appearance.Options.UseFont = True
        Me.KodTextEdit.Size = New System.Drawing.Size(507, 22)
        Me.KodTextEdit.StyleController = Me.LayoutControl1
        Me.KodTextEdit.TabIndex = 6
        '
        'IdSpinEdit
        '
        Me.IdSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "id", True))
        Me.IdSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdSpinEdit.Enabled = False
        Me.IdSpinEdit.Location = New System.Drawing.Point(103, 6)
        Me.IdSpinEdit.Name = "IdSpinEdit"
        Me.IdSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.IdSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IdSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.IdSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.IdSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.IdSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.IdSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.IdSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.IdSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdSpinEdit.Size = New System.Drawing.Size(507, 22)
        Me.IdSpinEdit.StyleController = Me.LayoutControl1
        Me.IdSpinEdit.TabIndex = 5
        '
        'IdqrubSpinEdit
        '
        Me.IdqrubSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "idqrub", True))
        Me.IdqrubSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdqrubSpinEdit.Location = New System.Drawing.Point(103, 128)
        Me.IdqrubSpinEdit.Name = "IdqrubSpinEdit"
        Me.IdqrubSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IdqrubSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.IdqrubSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdqrubSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("qrubad", "", 44, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdqrubSpinEdit.Properties.DataSource = Me.MehsulqrubBindingSource
        Me.IdqrubSpinEdit.Properties.DisplayMember = "qrubad"
        Me.IdqrubSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdqrubSpinEdit.Properties.NullText = ""
        Me.IdqrubSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdqrubSpinEdit.Properties.ValueMember = "id"
        Me.IdqrubSpinEdit.Size = New System.Drawing.Size(384, 22)
        Me.IdqrubSpinEdit.StyleController = Me.LayoutControl1
        Me.IdqrubSpinEdit.TabIndex = 10
        '
        'MehsulqrubBindingSource
        '
        Me.MehsulqrubBindingSource.DataMember = "mehsulqrub"
        Me.MehsulqrubBindingSource.DataSource = Me.Setmehsul
        '
        'IdkateqoriyaSpinEdit
        '
        Me.IdkateqoriyaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "idkateqoriya", True))
        Me.IdkateqoriyaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdkateqoriyaSpinEdit.Location = New System.Drawing.Point(103, 153)
        Me.IdkateqoriyaSpinEdit.Name = "IdkateqoriyaSpinEdit"
        Me.IdkateqoriyaSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IdkateqoriyaSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.IdkateqoriyaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdkateqoriyaSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("kateqoriyad", "", 67, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdkateqoriyaSpinEdit.Properties.DataSource = Me.MehsulkateqroiyaBindingSource
        Me.IdkateqoriyaSpinEdit.Properties.DisplayMember = "kateqoriyad"
        Me.IdkateqoriyaSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdkateqoriyaSpinEdit.Properties.NullText = ""
        Me.IdkateqoriyaSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdkateqoriyaSpinEdit.Properties.ValueMember = "id"
        Me.IdkateqoriyaSpinEdit.Size = New System.Drawing.Size(384, 22)
        Me.IdkateqoriyaSpinEdit.StyleController = Me.LayoutControl1
        Me.IdkateqoriyaSpinEdit.TabIndex = 11
        '
        'MehsulkateqroiyaBindingSource
        '
        Me.MehsulkateqroiyaBindingSource.DataMember = "mehsulkateqroiya"
        Me.MehsulkateqroiyaBindingSource.DataSource = Me.Setmehsul
        '
        'IdolcuSpinEdit
        '
        Me.IdolcuSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "idolcu", True))
        Me.IdolcuSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IdolcuSpinEdit.Location = New System.Drawing.Point(103, 78)
        Me.IdolcuSpinEdit.Name = "IdolcuSpinEdit"
        Me.IdolcuSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.IdolcuSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.IdolcuSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IdolcuSpinEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 31, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("olcu", "", 29, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.IdolcuSpinEdit.Properties.DataSource = Me.MehsulolcuBindingSource
        Me.IdolcuSpinEdit.Properties.DisplayMember = "olcu"
        Me.IdolcuSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.IdolcuSpinEdit.Properties.NullText = ""
        Me.IdolcuSpinEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.IdolcuSpinEdit.Properties.ValueMember = "id"
        Me.IdolcuSpinEdit.Size = New System.Drawing.Size(202, 22)
        Me.IdolcuSpinEdit.StyleController = Me.LayoutControl1
        Me.IdolcuSpinEdit.TabIndex = 8
        '
        'MehsulolcuBindingSource
        '
        Me.MehsulolcuBindingSource.DataMember = "mehsulolcu"
        Me.MehsulolcuBindingSource.DataSource = Me.Setmehsul
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(489, 128)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(121, 23)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 20
        Me.SimpleButton1.Text = "Qrublar"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(489, 153)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(121, 23)
        Me.SimpleButton2.StyleController = Me.LayoutControl1
        Me.SimpleButton2.TabIndex = 21
        Me.SimpleButton2.Text = "Kateqoriyalar"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.Location = New System.Drawing.Point(489, 103)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(121, 23)
        Me.DropDownButton1.StyleController = Me.LayoutControl1
        Me.DropDownButton1.TabIndex = 22
        Me.DropDownButton1.Text = "Barkod F2"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(491, 78)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(119, 23)
        Me.SimpleButton3.StyleController = Me.LayoutControl1
        Me.SimpleButton3.TabIndex = 23
        Me.SimpleButton3.Text = "Ölçülər"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Location = New System.Drawing.Point(489, 178)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(121, 22)
        Me.SimpleButton9.StyleController = Me.LayoutControl1
        Me.SimpleButton9.TabIndex = 30
        Me.SimpleButton9.Text = "Hesdabla"
        '
        'QeydTextEdit
        '
        Me.QeydTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "qeyd", True))
        Me.QeydTextEdit.Location = New System.Drawing.Point(103, 322)
        Me.QeydTextEdit.Name = "QeydTextEdit"
        Me.QeydTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.QeydTextEdit.Properties.Appearance.Options.UseFont = True
        Me.QeydTextEdit.Size = New System.Drawing.Size(507, 87)
        Me.QeydTextEdit.StyleController = Me.LayoutControl1
        Me.QeydTextEdit.TabIndex = 16
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem13, Me.LayoutControlItem1, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem9, Me.LayoutControlItem24, Me.LayoutControlItem21, Me.LayoutControlItem15, Me.LayoutControlItem25, Me.LayoutControlItem22, Me.LayoutControlItem26, Me.LayoutControlItem20, Me.LayoutControlItem23, Me.LayoutControlItem16, Me.LayoutControlItem14})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 2
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(616, 415)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.IdSpinEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(606, 24)
        Me.LayoutControlItem2.Text = "İd:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.KodTextEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(606, 24)
        Me.LayoutControlItem3.Text = "kodu:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.MehsulTextEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(606, 24)
        Me.LayoutControlItem4.Text = "Məhsul adı:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.IdolcuSpinEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(301, 25)
        Me.LayoutControlItem5.Text = "Ölçü Vahidi:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.BarkodTextEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 97)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(483, 25)
        Me.LayoutControlItem6.Text = "Barkod:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.IdqrubSpinEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 122)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(483, 25)
        Me.LayoutControlItem7.Text = "Qrubu:"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.IdkateqoriyaSpinEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 147)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(483, 25)
        Me.LayoutControlItem8.Text = "Kateqoriya:"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem10.Control = Me.AqiymetSpinEdit
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 172)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(284, 24)
        Me.LayoutControlItem10.Text = "Alış Qiyməti:"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem13.Control = Me.QeydTextEdit
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 316)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(606, 89)
        Me.LayoutControlItem13.Text = "Qeydlər:"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SimpleButton1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(483, 122)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(123, 25)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.SimpleButton2
        Me.LayoutControlItem17.Location = New System.Drawing.Point(483, 147)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(123, 25)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.DropDownButton1
        Me.LayoutControlItem18.Location = New System.Drawing.Point(483, 97)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(123, 25)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.SimpleButton3
        Me.LayoutControlItem19.Location = New System.Drawing.Point(485, 72)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(121, 25)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem11.Control = Me.SqiymetSpinEdit
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 196)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(284, 24)
        Me.LayoutControlItem11.Text = "Satış Qiyməti 1 :"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem12.Control = Me.FaizSpinEdit
        Me.LayoutControlItem12.Location = New System.Drawing.Point(284, 172)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(199, 24)
        Me.LayoutControlItem12.Text = "Faiz:"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem9.Control = Me.RefTextEdit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 244)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(606, 24)
        Me.LayoutControlItem9.Text = "Rəf:"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem24.Control = Me.ModelTextEdit
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 268)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(284, 24)
        Me.LayoutControlItem24.Text = "Model:"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.SimpleButton9
        Me.LayoutControlItem21.Location = New System.Drawing.Point(483, 172)
        Me.LayoutControlItem21.MinSize = New System.Drawing.Size(55, 24)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(123, 24)
        Me.LayoutControlItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem15.Location = New System.Drawing.Point(284, 196)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(199, 24)
        Me.LayoutControlItem15.Text = "Ədv Tipi :"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.SimpleButton11
        Me.LayoutControlItem25.Location = New System.Drawing.Point(483, 196)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(123, 24)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem22.Control = Me.EdvSpinEdit
        Me.LayoutControlItem22.Location = New System.Drawing.Point(284, 220)
        Me.LayoutControlItem22.MinSize = New System.Drawing.Size(134, 24)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(322, 24)
        Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem22.Text = "Ədv:"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.SpinEdit1
        Me.LayoutControlItem26.Location = New System.Drawing.Point(301, 72)
        Me.LayoutControlItem26.MinSize = New System.Drawing.Size(134, 22)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(184, 25)
        Me.LayoutControlItem26.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem26.Text = "İç Sayı"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.AppearanceItemCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem20.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem20.Control = Me.SpinEdit2
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 220)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(284, 24)
        Me.LayoutControlItem20.Text = "Satış Qiyməti 2 :"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem23.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem23.Control = Me.MarkaTextEdit
        Me.LayoutControlItem23.Location = New System.Drawing.Point(284, 268)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(322, 24)
        Me.LayoutControlItem23.Text = "Marka:"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem16.Control = Me.PluSpinEdit
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 292)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(284, 24)
        Me.LayoutControlItem16.Text = "Plu:"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(95, 16)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem14.Control = Me.QeydtarixDateEdit
        Me.LayoutControlItem14.Location = New System.Drawing.Point(284, 292)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(322, 24)
        Me.LayoutControlItem14.Text = "Qeyd tarixi:"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(95, 16)
        '
        'AktivCheckEdit
        '
        Me.AktivCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "aktiv", True))
        Me.AktivCheckEdit.Location = New System.Drawing.Point(12, 483)
        Me.AktivCheckEdit.Name = "AktivCheckEdit"
        Me.AktivCheckEdit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.AktivCheckEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AktivCheckEdit.Properties.OffText = "Passiv"
        Me.AktivCheckEdit.Properties.OnText = "Aktiv"
        Me.AktivCheckEdit.Size = New System.Drawing.Size(102, 19)
        Me.AktivCheckEdit.TabIndex = 18
        '
        'MehsulTableAdapter
        '
        Me.MehsulTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarkodlarTableAdapter = Nothing
        Me.TableAdapterManager.malhereket1TableAdapter = Nothing
        Me.TableAdapterManager.malhereketTableAdapter = Nothing
        Me.TableAdapterManager.mehsulhistoryTableAdapter = Nothing
        Me.TableAdapterManager.mehsulkateqroiyaTableAdapter = Nothing
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.mehsulqrubTableAdapter = Nothing
        Me.TableAdapterManager.mehsulTableAdapter = Me.MehsulTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setmehsulTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MehsulkateqroiyaTableAdapter
        '
        Me.MehsulkateqroiyaTableAdapter.ClearBeforeFill = True
        '
        'MehsulqrubTableAdapter
        '
        Me.MehsulqrubTableAdapter.ClearBeforeFill = True
        '
        'MehsulolcuTableAdapter
        '
        Me.MehsulolcuTableAdapter.ClearBeforeFill = True
        '
        'AyarBindingSource
        '
        Me.AyarBindingSource.DataMember = "Ayar"
        Me.AyarBindingSource.DataSource = Me.Setmehsul
        '
        'AyarTableAdapter
        '
        Me.AyarTableAdapter.ClearBeforeFill = True
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButton17)
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButton16)
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButton15)
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButton14)
        Me.FluentDesignFormContainer1.Controls.Add(Me.PictureEdit1)
        Me.FluentDesignFormContainer1.Controls.Add(Me.SimpleButton13)
        Me.FluentDesignFormContainer1.Controls.Add(Me.AktivCheckEdit)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(0, 0)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(616, 600)
        Me.FluentDesignFormContainer1.TabIndex = 6
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Enabled = False
        Me.SimpleButton17.Location = New System.Drawing.Point(205, 480)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(74, 23)
        Me.SimpleButton17.TabIndex = 8
        Me.SimpleButton17.Text = "Sonrakı"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Enabled = False
        Me.SimpleButton16.Location = New System.Drawing.Point(125, 480)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(74, 23)
        Me.SimpleButton16.TabIndex = 7
        Me.SimpleButton16.Text = "Əvvəlki"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Enabled = False
        Me.SimpleButton15.Location = New System.Drawing.Point(151, 520)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(144, 23)
        Me.SimpleButton15.TabIndex = 23
        Me.SimpleButton15.Text = "Stok dəyişiklikləri"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.MehsulBindingSource, "foto", True))
        Me.PictureEdit1.Location = New System.Drawing.Point(502, 444)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AnimatedImageLoopMode = DevExpress.Utils.AnimatedImageLoopMode.Infinite
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PictureEdit1.Properties.ContextButtonOptions.AllowGlyphSkinning = True
        Me.PictureEdit1.Properties.ContextButtonOptions.AllowHtmlText = True
        Me.PictureEdit1.Properties.ContextButtonOptions.AnimationType = DevExpress.Utils.ContextAnimationType.AnimateColor
        Me.PictureEdit1.Properties.ContextButtonOptions.FarPanelColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureEdit1.Properties.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureEdit1.Properties.EnableLODImages = True
        Me.PictureEdit1.Properties.NullText = "Foto Yüklə"
        Me.PictureEdit1.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.Image
        Me.PictureEdit1.Properties.ShowEditMenuItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[False]
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Properties.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.None
        Me.PictureEdit1.Properties.ZoomingOperationMode = DevExpress.XtraEditors.Repository.ZoomingOperationMode.MouseWheel
        Me.PictureEdit1.Size = New System.Drawing.Size(102, 96)
        Me.PictureEdit1.TabIndex = 22
        Me.PictureEdit1.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ŞəkiliSilToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(158, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem1.Text = "Foto Yüklə"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem2.Text = "Kameradan Çək"
        '
        'ŞəkiliSilToolStripMenuItem
        '
        Me.ŞəkiliSilToolStripMenuItem.Name = "ŞəkiliSilToolStripMenuItem"
        Me.ŞəkiliSilToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ŞəkiliSilToolStripMenuItem.Text = "Foto Sil"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Enabled = False
        Me.SimpleButton13.Location = New System.Drawing.Point(301, 520)
        Me.SimpleButton13.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(161, 23)
        Me.SimpleButton13.TabIndex = 20
        Me.SimpleButton13.Text = "Stok hərəkətini izlə"
        '
        'BarkodlarBindingSource
        '
        Me.BarkodlarBindingSource.DataSource = Me.Setmehsul
        Me.BarkodlarBindingSource.Position = 0
        '
        'BarkodlarTableAdapter
        '
        Me.BarkodlarTableAdapter.ClearBeforeFill = True
        '
        'yenistok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 600)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.TouchScaleFactor = 0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "yenistok"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setmehsul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModelTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EdvSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PluSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydtarixDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SqiymetSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqiymetSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KodTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdqrubSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulqrubBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdkateqoriyaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulkateqroiyaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdolcuSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QeydTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AktivCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BarkodlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
