<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesPayment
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
        Me.CustomerLabel = New Guna.UI.WinForms.GunaLabel()
        Me.lblqaliq = New DevExpress.XtraEditors.LabelControl()
        Me.lblBonus = New DevExpress.XtraEditors.LabelControl()
        Me.lblKredit = New DevExpress.XtraEditors.LabelControl()
        Me.lblNagd = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Guna2GradientButton26 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton27 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton28 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton31 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Guna2GradientButton8 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton9 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton10 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton11 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton12 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton13 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton14 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton15 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton16 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton17 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton18 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton19 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.GunaLabel6 = New Guna.UI.WinForms.GunaLabel()
        Me.spnyekun = New DevExpress.XtraEditors.SpinEdit()
        Me.GunaSeparator2 = New Guna.UI.WinForms.GunaSeparator()
        Me.GunaSeparator1 = New Guna.UI.WinForms.GunaSeparator()
        Me.GunaLabel3 = New Guna.UI.WinForms.GunaLabel()
        Me.GunaLabel4 = New Guna.UI.WinForms.GunaLabel()
        Me.spnodenilen = New DevExpress.XtraEditors.SpinEdit()
        Me.spnqaytar = New DevExpress.XtraEditors.SpinEdit()
        Me.customerbutton = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.bonusbutton = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.cashlessbutton = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.okbutton = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.cashbutton = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2GradientButton21 = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.spnyekun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnodenilen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnqaytar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerLabel
        '
        Me.CustomerLabel.AutoSize = True
        Me.CustomerLabel.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerLabel.ForeColor = System.Drawing.Color.Red
        Me.CustomerLabel.Location = New System.Drawing.Point(15, 14)
        Me.CustomerLabel.Name = "CustomerLabel"
        Me.CustomerLabel.Size = New System.Drawing.Size(145, 25)
        Me.CustomerLabel.TabIndex = 112
        Me.CustomerLabel.Text = "CustomerLabel"
        '
        'lblqaliq
        '
        Me.lblqaliq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblqaliq.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqaliq.Appearance.Options.UseFont = True
        Me.lblqaliq.Location = New System.Drawing.Point(236, 234)
        Me.lblqaliq.Name = "lblqaliq"
        Me.lblqaliq.Size = New System.Drawing.Size(13, 32)
        Me.lblqaliq.TabIndex = 104
        Me.lblqaliq.Text = "0"
        '
        'lblBonus
        '
        Me.lblBonus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblBonus.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonus.Appearance.Options.UseFont = True
        Me.lblBonus.Location = New System.Drawing.Point(236, 178)
        Me.lblBonus.Name = "lblBonus"
        Me.lblBonus.Size = New System.Drawing.Size(13, 32)
        Me.lblBonus.TabIndex = 105
        Me.lblBonus.Text = "0"
        '
        'lblKredit
        '
        Me.lblKredit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblKredit.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKredit.Appearance.Options.UseFont = True
        Me.lblKredit.Location = New System.Drawing.Point(236, 124)
        Me.lblKredit.Name = "lblKredit"
        Me.lblKredit.Size = New System.Drawing.Size(13, 32)
        Me.lblKredit.TabIndex = 106
        Me.lblKredit.Text = "0"
        '
        'lblNagd
        '
        Me.lblNagd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNagd.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNagd.Appearance.Options.UseFont = True
        Me.lblNagd.Location = New System.Drawing.Point(236, 69)
        Me.lblNagd.Name = "lblNagd"
        Me.lblNagd.Size = New System.Drawing.Size(13, 32)
        Me.lblNagd.TabIndex = 107
        Me.lblNagd.Text = "0"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(20, 234)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(144, 32)
        Me.LabelControl12.TabIndex = 108
        Me.LabelControl12.Text = "Qalan Ödəniş"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(20, 178)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(128, 32)
        Me.LabelControl10.TabIndex = 109
        Me.LabelControl10.Text = "Bonus Cəmi"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(20, 124)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(174, 32)
        Me.LabelControl4.TabIndex = 110
        Me.LabelControl4.Text = "Kredit Kart Cəmi"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(20, 69)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(120, 32)
        Me.LabelControl1.TabIndex = 111
        Me.LabelControl1.Text = "Nağd Cəmi"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Guna2GradientButton26, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Guna2GradientButton27, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Guna2GradientButton28, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Guna2GradientButton31, 0, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(661, 271)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(114, 323)
        Me.TableLayoutPanel5.TabIndex = 103
        '
        'Guna2GradientButton26
        '
        Me.Guna2GradientButton26.CheckedState.Parent = Me.Guna2GradientButton26
        Me.Guna2GradientButton26.CustomImages.Parent = Me.Guna2GradientButton26
        Me.Guna2GradientButton26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton26.FillColor = System.Drawing.Color.White
        Me.Guna2GradientButton26.FillColor2 = System.Drawing.Color.White
        Me.Guna2GradientButton26.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton26.ForeColor = System.Drawing.Color.Black
        Me.Guna2GradientButton26.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton26.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton26.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton26.HoverState.Parent = Me.Guna2GradientButton26
        Me.Guna2GradientButton26.Location = New System.Drawing.Point(5, 85)
        Me.Guna2GradientButton26.Name = "Guna2GradientButton26"
        Me.Guna2GradientButton26.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton26.ShadowDecoration.Parent = Me.Guna2GradientButton26
        Me.Guna2GradientButton26.Size = New System.Drawing.Size(104, 72)
        Me.Guna2GradientButton26.TabIndex = 11
        Me.Guna2GradientButton26.Text = "Sıfırla"
        '
        'Guna2GradientButton27
        '
        Me.Guna2GradientButton27.CheckedState.Parent = Me.Guna2GradientButton27
        Me.Guna2GradientButton27.CustomImages.Parent = Me.Guna2GradientButton27
        Me.Guna2GradientButton27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton27.FillColor = System.Drawing.Color.White
        Me.Guna2GradientButton27.FillColor2 = System.Drawing.Color.White
        Me.Guna2GradientButton27.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton27.ForeColor = System.Drawing.Color.Black
        Me.Guna2GradientButton27.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton27.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton27.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton27.HoverState.Parent = Me.Guna2GradientButton27
        Me.Guna2GradientButton27.Location = New System.Drawing.Point(5, 165)
        Me.Guna2GradientButton27.Name = "Guna2GradientButton27"
        Me.Guna2GradientButton27.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton27.ShadowDecoration.Parent = Me.Guna2GradientButton27
        Me.Guna2GradientButton27.Size = New System.Drawing.Size(104, 72)
        Me.Guna2GradientButton27.TabIndex = 11
        '
        'Guna2GradientButton28
        '
        Me.Guna2GradientButton28.CheckedState.Parent = Me.Guna2GradientButton28
        Me.Guna2GradientButton28.CustomImages.Parent = Me.Guna2GradientButton28
        Me.Guna2GradientButton28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton28.FillColor = System.Drawing.Color.White
        Me.Guna2GradientButton28.FillColor2 = System.Drawing.Color.White
        Me.Guna2GradientButton28.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton28.ForeColor = System.Drawing.Color.Black
        Me.Guna2GradientButton28.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton28.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton28.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton28.HoverState.Parent = Me.Guna2GradientButton28
        Me.Guna2GradientButton28.Location = New System.Drawing.Point(5, 245)
        Me.Guna2GradientButton28.Name = "Guna2GradientButton28"
        Me.Guna2GradientButton28.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton28.ShadowDecoration.Parent = Me.Guna2GradientButton28
        Me.Guna2GradientButton28.Size = New System.Drawing.Size(104, 73)
        Me.Guna2GradientButton28.TabIndex = 11
        '
        'Guna2GradientButton31
        '
        Me.Guna2GradientButton31.CheckedState.Parent = Me.Guna2GradientButton31
        Me.Guna2GradientButton31.CustomImages.Parent = Me.Guna2GradientButton31
        Me.Guna2GradientButton31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton31.FillColor = System.Drawing.Color.White
        Me.Guna2GradientButton31.FillColor2 = System.Drawing.Color.White
        Me.Guna2GradientButton31.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton31.ForeColor = System.Drawing.Color.Black
        Me.Guna2GradientButton31.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton31.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Guna2GradientButton31.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton31.HoverState.Parent = Me.Guna2GradientButton31
        Me.Guna2GradientButton31.Location = New System.Drawing.Point(5, 5)
        Me.Guna2GradientButton31.Name = "Guna2GradientButton31"
        Me.Guna2GradientButton31.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton31.ShadowDecoration.Parent = Me.Guna2GradientButton31
        Me.Guna2GradientButton31.Size = New System.Drawing.Size(104, 72)
        Me.Guna2GradientButton31.TabIndex = 11
        Me.Guna2GradientButton31.Text = "Qalığn Hamısı"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton8, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton9, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton10, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton11, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton12, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton13, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton14, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton15, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton16, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton17, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton18, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Guna2GradientButton19, 2, 3)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(378, 271)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(280, 323)
        Me.TableLayoutPanel4.TabIndex = 102
        '
        'Guna2GradientButton8
        '
        Me.Guna2GradientButton8.CheckedState.Parent = Me.Guna2GradientButton8
        Me.Guna2GradientButton8.CustomImages.Parent = Me.Guna2GradientButton8
        Me.Guna2GradientButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton8.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton8.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton8.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton8.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton8.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton8.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton8.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton8.HoverState.Parent = Me.Guna2GradientButton8
        Me.Guna2GradientButton8.Location = New System.Drawing.Point(5, 5)
        Me.Guna2GradientButton8.Name = "Guna2GradientButton8"
        Me.Guna2GradientButton8.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton8.ShadowDecoration.Parent = Me.Guna2GradientButton8
        Me.Guna2GradientButton8.Size = New System.Drawing.Size(84, 72)
        Me.Guna2GradientButton8.TabIndex = 10
        Me.Guna2GradientButton8.Text = "1"
        '
        'Guna2GradientButton9
        '
        Me.Guna2GradientButton9.CheckedState.Parent = Me.Guna2GradientButton9
        Me.Guna2GradientButton9.CustomImages.Parent = Me.Guna2GradientButton9
        Me.Guna2GradientButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton9.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton9.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton9.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton9.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton9.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton9.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton9.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton9.HoverState.Parent = Me.Guna2GradientButton9
        Me.Guna2GradientButton9.Location = New System.Drawing.Point(97, 5)
        Me.Guna2GradientButton9.Name = "Guna2GradientButton9"
        Me.Guna2GradientButton9.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton9.ShadowDecoration.Parent = Me.Guna2GradientButton9
        Me.Guna2GradientButton9.Size = New System.Drawing.Size(84, 72)
        Me.Guna2GradientButton9.TabIndex = 10
        Me.Guna2GradientButton9.Text = "2"
        '
        'Guna2GradientButton10
        '
        Me.Guna2GradientButton10.CheckedState.Parent = Me.Guna2GradientButton10
        Me.Guna2GradientButton10.CustomImages.Parent = Me.Guna2GradientButton10
        Me.Guna2GradientButton10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton10.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton10.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton10.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton10.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton10.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton10.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton10.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton10.HoverState.Parent = Me.Guna2GradientButton10
        Me.Guna2GradientButton10.Location = New System.Drawing.Point(189, 5)
        Me.Guna2GradientButton10.Name = "Guna2GradientButton10"
        Me.Guna2GradientButton10.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton10.ShadowDecoration.Parent = Me.Guna2GradientButton10
        Me.Guna2GradientButton10.Size = New System.Drawing.Size(86, 72)
        Me.Guna2GradientButton10.TabIndex = 10
        Me.Guna2GradientButton10.Text = "3"
        '
        'Guna2GradientButton11
        '
        Me.Guna2GradientButton11.CheckedState.Parent = Me.Guna2GradientButton11
        Me.Guna2GradientButton11.CustomImages.Parent = Me.Guna2GradientButton11
        Me.Guna2GradientButton11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton11.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton11.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton11.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton11.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton11.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton11.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton11.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton11.HoverState.Parent = Me.Guna2GradientButton11
        Me.Guna2GradientButton11.Location = New System.Drawing.Point(5, 85)
        Me.Guna2GradientButton11.Name = "Guna2GradientButton11"
        Me.Guna2GradientButton11.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton11.ShadowDecoration.Parent = Me.Guna2GradientButton11
        Me.Guna2GradientButton11.Size = New System.Drawing.Size(84, 72)
        Me.Guna2GradientButton11.TabIndex = 10
        Me.Guna2GradientButton11.Text = "4"
        '
        'Guna2GradientButton12
        '
        Me.Guna2GradientButton12.CheckedState.Parent = Me.Guna2GradientButton12
        Me.Guna2GradientButton12.CustomImages.Parent = Me.Guna2GradientButton12
        Me.Guna2GradientButton12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton12.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton12.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton12.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton12.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton12.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton12.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton12.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton12.HoverState.Parent = Me.Guna2GradientButton12
        Me.Guna2GradientButton12.Location = New System.Drawing.Point(97, 85)
        Me.Guna2GradientButton12.Name = "Guna2GradientButton12"
        Me.Guna2GradientButton12.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton12.ShadowDecoration.Parent = Me.Guna2GradientButton12
        Me.Guna2GradientButton12.Size = New System.Drawing.Size(84, 72)
        Me.Guna2GradientButton12.TabIndex = 10
        Me.Guna2GradientButton12.Text = "5"
        '
        'Guna2GradientButton13
        '
        Me.Guna2GradientButton13.CheckedState.Parent = Me.Guna2GradientButton13
        Me.Guna2GradientButton13.CustomImages.Parent = Me.Guna2GradientButton13
        Me.Guna2GradientButton13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton13.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton13.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton13.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton13.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton13.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton13.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton13.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton13.HoverState.Parent = Me.Guna2GradientButton13
        Me.Guna2GradientButton13.Location = New System.Drawing.Point(189, 85)
        Me.Guna2GradientButton13.Name = "Guna2GradientButton13"
        Me.Guna2GradientButton13.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton13.ShadowDecoration.Parent = Me.Guna2GradientButton13
        Me.Guna2GradientButton13.Size = New System.Drawing.Size(86, 72)
        Me.Guna2GradientButton13.TabIndex = 10
        Me.Guna2GradientButton13.Text = "6"
        '
        'Guna2GradientButton14
        '
        Me.Guna2GradientButton14.CheckedState.Parent = Me.Guna2GradientButton14
        Me.Guna2GradientButton14.CustomImages.Parent = Me.Guna2GradientButton14
        Me.Guna2GradientButton14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton14.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton14.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton14.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton14.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton14.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton14.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton14.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton14.HoverState.Parent = Me.Guna2GradientButton14
        Me.Guna2GradientButton14.Location = New System.Drawing.Point(5, 165)
        Me.Guna2GradientButton14.Name = "Guna2GradientButton14"
        Me.Guna2GradientButton14.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton14.ShadowDecoration.Parent = Me.Guna2GradientButton14
        Me.Guna2GradientButton14.Size = New System.Drawing.Size(84, 72)
        Me.Guna2GradientButton14.TabIndex = 10
        Me.Guna2GradientButton14.Text = "7"
        '
        'Guna2GradientButton15
        '
        Me.Guna2GradientButton15.CheckedState.Parent = Me.Guna2GradientButton15
        Me.Guna2GradientButton15.CustomImages.Parent = Me.Guna2GradientButton15
        Me.Guna2GradientButton15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton15.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton15.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton15.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton15.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton15.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton15.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton15.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton15.HoverState.Parent = Me.Guna2GradientButton15
        Me.Guna2GradientButton15.Location = New System.Drawing.Point(97, 165)
        Me.Guna2GradientButton15.Name = "Guna2GradientButton15"
        Me.Guna2GradientButton15.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton15.ShadowDecoration.Parent = Me.Guna2GradientButton15
        Me.Guna2GradientButton15.Size = New System.Drawing.Size(84, 72)
        Me.Guna2GradientButton15.TabIndex = 10
        Me.Guna2GradientButton15.Text = "8"
        '
        'Guna2GradientButton16
        '
        Me.Guna2GradientButton16.CheckedState.Parent = Me.Guna2GradientButton16
        Me.Guna2GradientButton16.CustomImages.Parent = Me.Guna2GradientButton16
        Me.Guna2GradientButton16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton16.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton16.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton16.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton16.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton16.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton16.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton16.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton16.HoverState.Parent = Me.Guna2GradientButton16
        Me.Guna2GradientButton16.Location = New System.Drawing.Point(189, 165)
        Me.Guna2GradientButton16.Name = "Guna2GradientButton16"
        Me.Guna2GradientButton16.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton16.ShadowDecoration.Parent = Me.Guna2GradientButton16
        Me.Guna2GradientButton16.Size = New System.Drawing.Size(86, 72)
        Me.Guna2GradientButton16.TabIndex = 10
        Me.Guna2GradientButton16.Text = "9"
        '
        'Guna2GradientButton17
        '
        Me.Guna2GradientButton17.CheckedState.Parent = Me.Guna2GradientButton17
        Me.Guna2GradientButton17.CustomImages.Parent = Me.Guna2GradientButton17
        Me.Guna2GradientButton17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton17.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton17.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton17.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton17.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton17.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton17.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton17.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton17.HoverState.Parent = Me.Guna2GradientButton17
        Me.Guna2GradientButton17.Location = New System.Drawing.Point(5, 245)
        Me.Guna2GradientButton17.Name = "Guna2GradientButton17"
        Me.Guna2GradientButton17.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton17.ShadowDecoration.Parent = Me.Guna2GradientButton17
        Me.Guna2GradientButton17.Size = New System.Drawing.Size(84, 73)
        Me.Guna2GradientButton17.TabIndex = 10
        Me.Guna2GradientButton17.Text = "."
        '
        'Guna2GradientButton18
        '
        Me.Guna2GradientButton18.CheckedState.Parent = Me.Guna2GradientButton18
        Me.Guna2GradientButton18.CustomImages.Parent = Me.Guna2GradientButton18
        Me.Guna2GradientButton18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton18.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton18.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton18.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton18.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton18.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton18.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton18.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton18.HoverState.Parent = Me.Guna2GradientButton18
        Me.Guna2GradientButton18.Location = New System.Drawing.Point(97, 245)
        Me.Guna2GradientButton18.Name = "Guna2GradientButton18"
        Me.Guna2GradientButton18.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton18.ShadowDecoration.Parent = Me.Guna2GradientButton18
        Me.Guna2GradientButton18.Size = New System.Drawing.Size(84, 73)
        Me.Guna2GradientButton18.TabIndex = 10
        Me.Guna2GradientButton18.Text = "0"
        '
        'Guna2GradientButton19
        '
        Me.Guna2GradientButton19.CheckedState.Parent = Me.Guna2GradientButton19
        Me.Guna2GradientButton19.CustomImages.Parent = Me.Guna2GradientButton19
        Me.Guna2GradientButton19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2GradientButton19.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton19.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton19.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton19.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton19.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton19.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Guna2GradientButton19.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton19.HoverState.Parent = Me.Guna2GradientButton19
        Me.Guna2GradientButton19.Location = New System.Drawing.Point(189, 245)
        Me.Guna2GradientButton19.Name = "Guna2GradientButton19"
        Me.Guna2GradientButton19.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2GradientButton19.ShadowDecoration.Parent = Me.Guna2GradientButton19
        Me.Guna2GradientButton19.Size = New System.Drawing.Size(86, 73)
        Me.Guna2GradientButton19.TabIndex = 10
        Me.Guna2GradientButton19.Text = "X"
        '
        'GunaLabel6
        '
        Me.GunaLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaLabel6.AutoSize = True
        Me.GunaLabel6.Font = New System.Drawing.Font("Segoe UI Light", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel6.Location = New System.Drawing.Point(370, 199)
        Me.GunaLabel6.Name = "GunaLabel6"
        Me.GunaLabel6.Size = New System.Drawing.Size(112, 45)
        Me.GunaLabel6.TabIndex = 101
        Me.GunaLabel6.Text = "Qaytar"
        '
        'spnyekun
        '
        Me.spnyekun.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnyekun.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnyekun.Enabled = False
        Me.spnyekun.Location = New System.Drawing.Point(518, 61)
        Me.spnyekun.Name = "spnyekun"
        Me.spnyekun.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.spnyekun.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnyekun.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.spnyekun.Properties.Appearance.Options.UseBackColor = True
        Me.spnyekun.Properties.Appearance.Options.UseFont = True
        Me.spnyekun.Properties.Appearance.Options.UseForeColor = True
        Me.spnyekun.Properties.AppearanceDisabled.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.spnyekun.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.spnyekun.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnyekun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnyekun.Properties.DisplayFormat.FormatString = "n2"
        Me.spnyekun.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnyekun.Size = New System.Drawing.Size(259, 46)
        Me.spnyekun.TabIndex = 98
        '
        'GunaSeparator2
        '
        Me.GunaSeparator2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaSeparator2.LineColor = System.Drawing.Color.Silver
        Me.GunaSeparator2.Location = New System.Drawing.Point(518, 182)
        Me.GunaSeparator2.Name = "GunaSeparator2"
        Me.GunaSeparator2.Size = New System.Drawing.Size(260, 11)
        Me.GunaSeparator2.TabIndex = 94
        '
        'GunaSeparator1
        '
        Me.GunaSeparator1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaSeparator1.LineColor = System.Drawing.Color.Silver
        Me.GunaSeparator1.Location = New System.Drawing.Point(518, 114)
        Me.GunaSeparator1.Name = "GunaSeparator1"
        Me.GunaSeparator1.Size = New System.Drawing.Size(260, 10)
        Me.GunaSeparator1.TabIndex = 95
        '
        'GunaLabel3
        '
        Me.GunaLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaLabel3.AutoSize = True
        Me.GunaLabel3.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel3.Location = New System.Drawing.Point(371, 63)
        Me.GunaLabel3.Name = "GunaLabel3"
        Me.GunaLabel3.Size = New System.Drawing.Size(103, 40)
        Me.GunaLabel3.TabIndex = 96
        Me.GunaLabel3.Text = "Toplam"
        '
        'GunaLabel4
        '
        Me.GunaLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GunaLabel4.AutoSize = True
        Me.GunaLabel4.Font = New System.Drawing.Font("Segoe UI Light", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GunaLabel4.Location = New System.Drawing.Point(370, 126)
        Me.GunaLabel4.Name = "GunaLabel4"
        Me.GunaLabel4.Size = New System.Drawing.Size(142, 45)
        Me.GunaLabel4.TabIndex = 97
        Me.GunaLabel4.Text = "Ödənilən"
        '
        'spnodenilen
        '
        Me.spnodenilen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnodenilen.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnodenilen.Location = New System.Drawing.Point(518, 129)
        Me.spnodenilen.Name = "spnodenilen"
        Me.spnodenilen.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.spnodenilen.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnodenilen.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.spnodenilen.Properties.Appearance.Options.UseBackColor = True
        Me.spnodenilen.Properties.Appearance.Options.UseFont = True
        Me.spnodenilen.Properties.Appearance.Options.UseForeColor = True
        Me.spnodenilen.Properties.Appearance.Options.UseTextOptions = True
        Me.spnodenilen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.spnodenilen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnodenilen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnodenilen.Properties.DisplayFormat.FormatString = "n2"
        Me.spnodenilen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnodenilen.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.spnodenilen.Size = New System.Drawing.Size(260, 46)
        Me.spnodenilen.TabIndex = 99
        '
        'spnqaytar
        '
        Me.spnqaytar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnqaytar.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnqaytar.Location = New System.Drawing.Point(518, 203)
        Me.spnqaytar.Name = "spnqaytar"
        Me.spnqaytar.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.spnqaytar.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnqaytar.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.spnqaytar.Properties.Appearance.Options.UseBackColor = True
        Me.spnqaytar.Properties.Appearance.Options.UseFont = True
        Me.spnqaytar.Properties.Appearance.Options.UseForeColor = True
        Me.spnqaytar.Properties.Appearance.Options.UseTextOptions = True
        Me.spnqaytar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.spnqaytar.Properties.AppearanceDisabled.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.spnqaytar.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.spnqaytar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnqaytar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnqaytar.Properties.DisplayFormat.FormatString = "n2"
        Me.spnqaytar.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnqaytar.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.spnqaytar.Size = New System.Drawing.Size(259, 46)
        Me.spnqaytar.TabIndex = 100
        '
        'customerbutton
        '
        Me.customerbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.customerbutton.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.customerbutton.CheckedState.Parent = Me.customerbutton
        Me.customerbutton.CustomBorderColor = System.Drawing.Color.White
        Me.customerbutton.CustomImages.Parent = Me.customerbutton
        Me.customerbutton.Enabled = False
        Me.customerbutton.FillColor = System.Drawing.Color.White
        Me.customerbutton.FillColor2 = System.Drawing.Color.White
        Me.customerbutton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customerbutton.ForeColor = System.Drawing.Color.Black
        Me.customerbutton.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.customerbutton.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.customerbutton.HoverState.ForeColor = System.Drawing.Color.White
        Me.customerbutton.HoverState.Parent = Me.customerbutton
        Me.customerbutton.Location = New System.Drawing.Point(794, 409)
        Me.customerbutton.Name = "customerbutton"
        Me.customerbutton.ShadowDecoration.Parent = Me.customerbutton
        Me.customerbutton.Size = New System.Drawing.Size(155, 81)
        Me.customerbutton.TabIndex = 93
        Me.customerbutton.Text = "Müştəri Hesabı"
        '
        'bonusbutton
        '
        Me.bonusbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bonusbutton.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.bonusbutton.CheckedState.Parent = Me.bonusbutton
        Me.bonusbutton.CustomBorderColor = System.Drawing.Color.White
        Me.bonusbutton.CustomImages.Parent = Me.bonusbutton
        Me.bonusbutton.FillColor = System.Drawing.Color.White
        Me.bonusbutton.FillColor2 = System.Drawing.Color.White
        Me.bonusbutton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bonusbutton.ForeColor = System.Drawing.Color.Black
        Me.bonusbutton.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bonusbutton.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bonusbutton.HoverState.ForeColor = System.Drawing.Color.White
        Me.bonusbutton.HoverState.Parent = Me.bonusbutton
        Me.bonusbutton.Location = New System.Drawing.Point(794, 235)
        Me.bonusbutton.Name = "bonusbutton"
        Me.bonusbutton.ShadowDecoration.Parent = Me.bonusbutton
        Me.bonusbutton.Size = New System.Drawing.Size(155, 81)
        Me.bonusbutton.TabIndex = 92
        Me.bonusbutton.Text = "Bonus Kart"
        '
        'cashlessbutton
        '
        Me.cashlessbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cashlessbutton.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.cashlessbutton.CheckedState.Parent = Me.cashlessbutton
        Me.cashlessbutton.CustomBorderColor = System.Drawing.Color.White
        Me.cashlessbutton.CustomImages.Parent = Me.cashlessbutton
        Me.cashlessbutton.FillColor = System.Drawing.Color.White
        Me.cashlessbutton.FillColor2 = System.Drawing.Color.White
        Me.cashlessbutton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cashlessbutton.ForeColor = System.Drawing.Color.Black
        Me.cashlessbutton.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cashlessbutton.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cashlessbutton.HoverState.ForeColor = System.Drawing.Color.White
        Me.cashlessbutton.HoverState.Parent = Me.cashlessbutton
        Me.cashlessbutton.Location = New System.Drawing.Point(794, 148)
        Me.cashlessbutton.Name = "cashlessbutton"
        Me.cashlessbutton.ShadowDecoration.Parent = Me.cashlessbutton
        Me.cashlessbutton.Size = New System.Drawing.Size(155, 81)
        Me.cashlessbutton.TabIndex = 91
        Me.cashlessbutton.Text = "Bank Kartı [F3]"
        '
        'okbutton
        '
        Me.okbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.okbutton.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.okbutton.CheckedState.Parent = Me.okbutton
        Me.okbutton.CustomBorderColor = System.Drawing.Color.White
        Me.okbutton.CustomImages.Parent = Me.okbutton
        Me.okbutton.FillColor = System.Drawing.Color.White
        Me.okbutton.FillColor2 = System.Drawing.Color.White
        Me.okbutton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okbutton.ForeColor = System.Drawing.Color.Black
        Me.okbutton.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.okbutton.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.okbutton.HoverState.ForeColor = System.Drawing.Color.White
        Me.okbutton.HoverState.Parent = Me.okbutton
        Me.okbutton.Location = New System.Drawing.Point(794, 322)
        Me.okbutton.Name = "okbutton"
        Me.okbutton.ShadowDecoration.Parent = Me.okbutton
        Me.okbutton.Size = New System.Drawing.Size(155, 81)
        Me.okbutton.TabIndex = 90
        Me.okbutton.Text = "Fərqli Ödəmə"
        '
        'cashbutton
        '
        Me.cashbutton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cashbutton.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.cashbutton.CheckedState.Parent = Me.cashbutton
        Me.cashbutton.CustomBorderColor = System.Drawing.Color.White
        Me.cashbutton.CustomImages.Parent = Me.cashbutton
        Me.cashbutton.FillColor = System.Drawing.Color.White
        Me.cashbutton.FillColor2 = System.Drawing.Color.White
        Me.cashbutton.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cashbutton.ForeColor = System.Drawing.Color.Black
        Me.cashbutton.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cashbutton.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cashbutton.HoverState.ForeColor = System.Drawing.Color.White
        Me.cashbutton.HoverState.Parent = Me.cashbutton
        Me.cashbutton.Location = New System.Drawing.Point(794, 43)
        Me.cashbutton.Name = "cashbutton"
        Me.cashbutton.ShadowDecoration.Parent = Me.cashbutton
        Me.cashbutton.Size = New System.Drawing.Size(155, 81)
        Me.cashbutton.TabIndex = 89
        Me.cashbutton.Text = "Nağd [F2]"
        '
        'Guna2GradientButton21
        '
        Me.Guna2GradientButton21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2GradientButton21.CheckedState.Parent = Me.Guna2GradientButton21
        Me.Guna2GradientButton21.CustomImages.Parent = Me.Guna2GradientButton21
        Me.Guna2GradientButton21.FillColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Guna2GradientButton21.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Guna2GradientButton21.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2GradientButton21.ForeColor = System.Drawing.Color.Black
        Me.Guna2GradientButton21.HoverState.BorderColor = System.Drawing.Color.White
        Me.Guna2GradientButton21.HoverState.CustomBorderColor = System.Drawing.Color.White
        Me.Guna2GradientButton21.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2GradientButton21.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2GradientButton21.HoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2GradientButton21.HoverState.Parent = Me.Guna2GradientButton21
        Me.Guna2GradientButton21.Location = New System.Drawing.Point(794, 496)
        Me.Guna2GradientButton21.Name = "Guna2GradientButton21"
        Me.Guna2GradientButton21.ShadowDecoration.Parent = Me.Guna2GradientButton21
        Me.Guna2GradientButton21.Size = New System.Drawing.Size(155, 97)
        Me.Guna2GradientButton21.TabIndex = 88
        Me.Guna2GradientButton21.Text = "Çıxış"
        '
        'SalesPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 609)
        Me.Controls.Add(Me.CustomerLabel)
        Me.Controls.Add(Me.lblqaliq)
        Me.Controls.Add(Me.lblBonus)
        Me.Controls.Add(Me.lblKredit)
        Me.Controls.Add(Me.lblNagd)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.GunaLabel6)
        Me.Controls.Add(Me.spnyekun)
        Me.Controls.Add(Me.GunaSeparator2)
        Me.Controls.Add(Me.GunaSeparator1)
        Me.Controls.Add(Me.GunaLabel3)
        Me.Controls.Add(Me.GunaLabel4)
        Me.Controls.Add(Me.spnodenilen)
        Me.Controls.Add(Me.spnqaytar)
        Me.Controls.Add(Me.customerbutton)
        Me.Controls.Add(Me.bonusbutton)
        Me.Controls.Add(Me.cashlessbutton)
        Me.Controls.Add(Me.okbutton)
        Me.Controls.Add(Me.cashbutton)
        Me.Controls.Add(Me.Guna2GradientButton21)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SalesPayment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ödəniş"
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.spnyekun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnodenilen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnqaytar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CustomerLabel As Guna.UI.WinForms.GunaLabel
    Friend WithEvents lblqaliq As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBonus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKredit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNagd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents Guna2GradientButton26 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton27 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton28 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton31 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Guna2GradientButton8 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton9 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton10 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton11 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton12 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton13 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton14 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton15 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton16 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton17 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton18 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton19 As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents GunaLabel6 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents spnyekun As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GunaSeparator2 As Guna.UI.WinForms.GunaSeparator
    Friend WithEvents GunaSeparator1 As Guna.UI.WinForms.GunaSeparator
    Friend WithEvents GunaLabel3 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaLabel4 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents spnodenilen As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnqaytar As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents customerbutton As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents bonusbutton As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents cashlessbutton As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents okbutton As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents cashbutton As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2GradientButton21 As Guna.UI2.WinForms.Guna2GradientButton
End Class
