<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nagdodenis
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

    'NOTE: The procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.nagdspinedit = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.bankspinedit = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.bonusspinedit = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.odenisspinedit = New DevExpress.XtraEditors.SpinEdit()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.qaliqSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.qaliqbutton = New System.Windows.Forms.Button()
        Me.hesablaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.nagdspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bankspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bonusspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.odenisspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.qaliqSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.hesablaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button12, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button10, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button11, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button9, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button8, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(188, 216)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(271, 193)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(5, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 39)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(183, 146)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(83, 42)
        Me.Button12.TabIndex = 26
        Me.Button12.Text = ","
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(5, 146)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(81, 42)
        Me.Button10.TabIndex = 26
        Me.Button10.Text = "X"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(94, 146)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(81, 42)
        Me.Button11.TabIndex = 26
        Me.Button11.Text = "0"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(5, 5)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 39)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(183, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(83, 39)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(183, 99)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 39)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(94, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(81, 39)
        Me.Button8.TabIndex = 26
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(183, 52)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(83, 39)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(94, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 39)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(94, 52)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(81, 39)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(5, 52)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 39)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(166, 27)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Nağd Ödəmə"
        '
        'nagdspinedit
        '
        Me.nagdspinedit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nagdspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nagdspinedit.Enabled = False
        Me.nagdspinedit.Location = New System.Drawing.Point(175, 3)
        Me.nagdspinedit.Name = "nagdspinedit"
        Me.nagdspinedit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.nagdspinedit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nagdspinedit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.nagdspinedit.Properties.Appearance.Options.UseBackColor = True
        Me.nagdspinedit.Properties.Appearance.Options.UseFont = True
        Me.nagdspinedit.Properties.Appearance.Options.UseForeColor = True
        Me.nagdspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.nagdspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.nagdspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.nagdspinedit.Properties.EditFormat.FormatString = "n2"
        Me.nagdspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.nagdspinedit.Properties.Mask.EditMask = "n2"
        Me.nagdspinedit.Size = New System.Drawing.Size(269, 30)
        Me.nagdspinedit.TabIndex = 17
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(3, 36)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(166, 27)
        Me.LabelControl4.TabIndex = 21
        Me.LabelControl4.Text = "Bank Ödəmə"
        '
        'bankspinedit
        '
        Me.bankspinedit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bankspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bankspinedit.Enabled = False
        Me.bankspinedit.Location = New System.Drawing.Point(175, 36)
        Me.bankspinedit.Name = "bankspinedit"
        Me.bankspinedit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.bankspinedit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bankspinedit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bankspinedit.Properties.Appearance.Options.UseBackColor = True
        Me.bankspinedit.Properties.Appearance.Options.UseFont = True
        Me.bankspinedit.Properties.Appearance.Options.UseForeColor = True
        Me.bankspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.bankspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.bankspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bankspinedit.Properties.EditFormat.FormatString = "n2"
        Me.bankspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bankspinedit.Properties.Mask.EditMask = "n2"
        Me.bankspinedit.Size = New System.Drawing.Size(269, 30)
        Me.bankspinedit.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(3, 69)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(166, 27)
        Me.LabelControl2.TabIndex = 21
        Me.LabelControl2.Text = "Bonus Ödəmə"
        '
        'bonusspinedit
        '
        Me.bonusspinedit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bonusspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bonusspinedit.Enabled = False
        Me.bonusspinedit.Location = New System.Drawing.Point(175, 69)
        Me.bonusspinedit.Name = "bonusspinedit"
        Me.bonusspinedit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.bonusspinedit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bonusspinedit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.bonusspinedit.Properties.Appearance.Options.UseBackColor = True
        Me.bonusspinedit.Properties.Appearance.Options.UseFont = True
        Me.bonusspinedit.Properties.Appearance.Options.UseForeColor = True
        Me.bonusspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.bonusspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.bonusspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bonusspinedit.Properties.EditFormat.FormatString = "n2"
        Me.bonusspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.bonusspinedit.Properties.Mask.EditMask = "n2"
        Me.bonusspinedit.Size = New System.Drawing.Size(269, 30)
        Me.bonusspinedit.TabIndex = 23
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(3, 102)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(166, 30)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "Qalıq Ödəniş"
        '
        'odenisspinedit
        '
        Me.odenisspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.odenisspinedit.Location = New System.Drawing.Point(190, 170)
        Me.odenisspinedit.Name = "odenisspinedit"
        Me.odenisspinedit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.odenisspinedit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.odenisspinedit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.odenisspinedit.Properties.Appearance.Options.UseBackColor = True
        Me.odenisspinedit.Properties.Appearance.Options.UseFont = True
        Me.odenisspinedit.Properties.Appearance.Options.UseForeColor = True
        Me.odenisspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.odenisspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.odenisspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.odenisspinedit.Properties.EditFormat.FormatString = "n2"
        Me.odenisspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.odenisspinedit.Properties.Mask.EditMask = "n2"
        Me.odenisspinedit.Size = New System.Drawing.Size(269, 30)
        Me.odenisspinedit.TabIndex = 23
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.47875!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.52125!))
        Me.TableLayoutPanel2.Controls.Add(Me.nagdspinedit, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.bankspinedit, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.bonusspinedit, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.qaliqSpinEdit, 1, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(15, 12)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(447, 135)
        Me.TableLayoutPanel2.TabIndex = 25
        '
        'qaliqSpinEdit
        '
        Me.qaliqSpinEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.qaliqSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.qaliqSpinEdit.Enabled = False
        Me.qaliqSpinEdit.Location = New System.Drawing.Point(175, 102)
        Me.qaliqSpinEdit.Name = "qaliqSpinEdit"
        Me.qaliqSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.qaliqSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.qaliqSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.qaliqSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.qaliqSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.qaliqSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.qaliqSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.qaliqSpinEdit.Properties.DisplayFormat.FormatString = "n"
        Me.qaliqSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.qaliqSpinEdit.Properties.EditFormat.FormatString = "n"
        Me.qaliqSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.qaliqSpinEdit.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.qaliqSpinEdit.Properties.Mask.EditMask = "n"
        Me.qaliqSpinEdit.Size = New System.Drawing.Size(269, 30)
        Me.qaliqSpinEdit.TabIndex = 30
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(5, 5)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(153, 38)
        Me.Button13.TabIndex = 26
        Me.Button13.Text = "Nağd"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(5, 51)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(153, 38)
        Me.Button14.TabIndex = 26
        Me.Button14.Text = "Bank Kart"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button15.Enabled = False
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(5, 97)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(153, 38)
        Me.Button15.TabIndex = 26
        Me.Button15.Text = "Bonus Kart"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(5, 143)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(153, 40)
        Me.Button16.TabIndex = 26
        Me.Button16.Text = "İmtina [ESC]"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Button13, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button16, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Button14, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Button15, 0, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(15, 218)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(163, 188)
        Me.TableLayoutPanel3.TabIndex = 27
        '
        'qaliqbutton
        '
        Me.qaliqbutton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qaliqbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.qaliqbutton.FlatAppearance.BorderSize = 0
        Me.qaliqbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.qaliqbutton.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.qaliqbutton.Location = New System.Drawing.Point(15, 425)
        Me.qaliqbutton.Name = "qaliqbutton"
        Me.qaliqbutton.Size = New System.Drawing.Size(454, 49)
        Me.qaliqbutton.TabIndex = 28
        Me.qaliqbutton.Text = "Satışı Bitir"
        Me.qaliqbutton.UseVisualStyleBackColor = False
        '
        'hesablaSpinEdit
        '
        Me.hesablaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.hesablaSpinEdit.Location = New System.Drawing.Point(18, 150)
        Me.hesablaSpinEdit.Name = "hesablaSpinEdit"
        Me.hesablaSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Close)})
        Me.hesablaSpinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.hesablaSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.hesablaSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.hesablaSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.hesablaSpinEdit.Size = New System.Drawing.Size(93, 20)
        Me.hesablaSpinEdit.TabIndex = 29
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(20, 383)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(0, 18)
        Me.LabelControl5.TabIndex = 32
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 13.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(18, 174)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(137, 22)
        Me.LabelControl6.TabIndex = 33
        Me.LabelControl6.Text = "Ödəniş Məbləği"
        '
        'nagdodenis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(475, 486)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.hesablaSpinEdit)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.qaliqbutton)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.odenisspinedit)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "nagdodenis"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fərqli Ödəniş"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.nagdspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bankspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bonusspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.odenisspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.qaliqSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.hesablaSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OdemeBindingSource As BindingSource
    Friend WithEvents OdemetiplerBindingSource As BindingSource
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nagdspinedit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bankspinedit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bonusspinedit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents odenisspinedit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents qaliqbutton As Button
    Friend WithEvents hesablaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents qaliqSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
