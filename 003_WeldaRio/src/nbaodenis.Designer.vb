<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nbaodenis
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
        Me.msglabel = New DevExpress.XtraEditors.LabelControl()
        Me.nagd_qebzyox_button = New DevExpress.XtraEditors.SimpleButton()
        Me.cixisbutton = New DevExpress.XtraEditors.SimpleButton()
        Me.nagd_qebzvar_button = New DevExpress.XtraEditors.SimpleButton()
        Me.satismeblegiSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.odenlicekmeblegspinedit = New DevExpress.XtraEditors.SpinEdit()
        Me.qaytarilanmeblegspinedit = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.satismeblegiSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.odenlicekmeblegspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qaytarilanmeblegspinedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'msglabel
        '
        Me.msglabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msglabel.Appearance.Options.UseFont = True
        Me.msglabel.Location = New System.Drawing.Point(26, 509)
        Me.msglabel.Name = "msglabel"
        Me.msglabel.Size = New System.Drawing.Size(33, 20)
        Me.msglabel.TabIndex = 20
        Me.msglabel.Text = "label"
        '
        'nagd_qebzyox_button
        '
        Me.nagd_qebzyox_button.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nagd_qebzyox_button.Appearance.ForeColor = System.Drawing.Color.Green
        Me.nagd_qebzyox_button.Appearance.Options.UseFont = True
        Me.nagd_qebzyox_button.Appearance.Options.UseForeColor = True
        Me.nagd_qebzyox_button.Location = New System.Drawing.Point(166, 437)
        Me.nagd_qebzyox_button.Name = "nagd_qebzyox_button"
        Me.nagd_qebzyox_button.Size = New System.Drawing.Size(130, 52)
        Me.nagd_qebzyox_button.TabIndex = 29
        Me.nagd_qebzyox_button.Text = "Nağd [ENTER]"
        '
        'cixisbutton
        '
        Me.cixisbutton.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cixisbutton.Appearance.ForeColor = System.Drawing.Color.Red
        Me.cixisbutton.Appearance.Options.UseFont = True
        Me.cixisbutton.Appearance.Options.UseForeColor = True
        Me.cixisbutton.Location = New System.Drawing.Point(304, 437)
        Me.cixisbutton.Name = "cixisbutton"
        Me.cixisbutton.Size = New System.Drawing.Size(141, 52)
        Me.cixisbutton.TabIndex = 27
        Me.cixisbutton.Text = "Çıxış [ESC]"
        '
        'nagd_qebzvar_button
        '
        Me.nagd_qebzvar_button.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.nagd_qebzvar_button.Appearance.ForeColor = System.Drawing.Color.Green
        Me.nagd_qebzvar_button.Appearance.Options.UseFont = True
        Me.nagd_qebzvar_button.Appearance.Options.UseForeColor = True
        Me.nagd_qebzvar_button.Location = New System.Drawing.Point(26, 437)
        Me.nagd_qebzvar_button.Name = "nagd_qebzvar_button"
        Me.nagd_qebzvar_button.Size = New System.Drawing.Size(132, 52)
        Me.nagd_qebzvar_button.TabIndex = 21
        Me.nagd_qebzvar_button.Text = "Nağd [SPACE]"
        '
        'satismeblegiSpinEdit
        '
        Me.satismeblegiSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.satismeblegiSpinEdit.Enabled = False
        Me.satismeblegiSpinEdit.Location = New System.Drawing.Point(329, 12)
        Me.satismeblegiSpinEdit.Name = "satismeblegiSpinEdit"
        Me.satismeblegiSpinEdit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.satismeblegiSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.satismeblegiSpinEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.satismeblegiSpinEdit.Properties.Appearance.Options.UseBackColor = True
        Me.satismeblegiSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.satismeblegiSpinEdit.Properties.Appearance.Options.UseForeColor = True
        Me.satismeblegiSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.satismeblegiSpinEdit.Properties.DisplayFormat.FormatString = "n2"
        Me.satismeblegiSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.satismeblegiSpinEdit.Properties.EditFormat.FormatString = "n2"
        Me.satismeblegiSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.satismeblegiSpinEdit.Properties.MaskSettings.Set("mask", "n2")
        Me.satismeblegiSpinEdit.Size = New System.Drawing.Size(111, 20)
        Me.satismeblegiSpinEdit.TabIndex = 28
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton5, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton6, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton7, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton8, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton9, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton10, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton11, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton12, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton13, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton14, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SimpleButton15, 2, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(24, 219)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(421, 210)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton3.Location = New System.Drawing.Point(5, 5)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton3.TabIndex = 7
        Me.SimpleButton3.Text = "7"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton5.Location = New System.Drawing.Point(144, 5)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton5.TabIndex = 8
        Me.SimpleButton5.Text = "8"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton6.Location = New System.Drawing.Point(283, 5)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(133, 44)
        Me.SimpleButton6.TabIndex = 9
        Me.SimpleButton6.Text = "9"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton7.Location = New System.Drawing.Point(5, 57)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton7.TabIndex = 10
        Me.SimpleButton7.Text = "4"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton8.Location = New System.Drawing.Point(144, 57)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton8.TabIndex = 11
        Me.SimpleButton8.Text = "5"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton9.Location = New System.Drawing.Point(283, 57)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(133, 44)
        Me.SimpleButton9.TabIndex = 12
        Me.SimpleButton9.Text = "6"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton10.Location = New System.Drawing.Point(5, 109)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton10.TabIndex = 13
        Me.SimpleButton10.Text = "1"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton11.Location = New System.Drawing.Point(144, 109)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton11.TabIndex = 14
        Me.SimpleButton11.Text = "2"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton12.Location = New System.Drawing.Point(283, 109)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(133, 44)
        Me.SimpleButton12.TabIndex = 15
        Me.SimpleButton12.Text = "3"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton13.Location = New System.Drawing.Point(5, 161)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton13.TabIndex = 16
        Me.SimpleButton13.Text = "X"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton14.Location = New System.Drawing.Point(144, 161)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(131, 44)
        Me.SimpleButton14.TabIndex = 17
        Me.SimpleButton14.Text = "0"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton15.Location = New System.Drawing.Point(283, 161)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(133, 44)
        Me.SimpleButton15.TabIndex = 18
        Me.SimpleButton15.Text = ","
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(26, 118)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(151, 25)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Ödənilən məbləğ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(26, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(129, 25)
        Me.LabelControl2.TabIndex = 25
        Me.LabelControl2.Text = "Məbləğ qaytar"
        '
        'odenlicekmeblegspinedit
        '
        Me.odenlicekmeblegspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.odenlicekmeblegspinedit.Location = New System.Drawing.Point(26, 155)
        Me.odenlicekmeblegspinedit.Name = "odenlicekmeblegspinedit"
        Me.odenlicekmeblegspinedit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.odenlicekmeblegspinedit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.odenlicekmeblegspinedit.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.odenlicekmeblegspinedit.Properties.Appearance.Options.UseBackColor = True
        Me.odenlicekmeblegspinedit.Properties.Appearance.Options.UseFont = True
        Me.odenlicekmeblegspinedit.Properties.Appearance.Options.UseForeColor = True
        Me.odenlicekmeblegspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.odenlicekmeblegspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.odenlicekmeblegspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.odenlicekmeblegspinedit.Properties.EditFormat.FormatString = "n2"
        Me.odenlicekmeblegspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.odenlicekmeblegspinedit.Properties.MaskSettings.Set("mask", "n2")
        Me.odenlicekmeblegspinedit.Size = New System.Drawing.Size(416, 46)
        Me.odenlicekmeblegspinedit.TabIndex = 23
        '
        'qaytarilanmeblegspinedit
        '
        Me.qaytarilanmeblegspinedit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.qaytarilanmeblegspinedit.Enabled = False
        Me.qaytarilanmeblegspinedit.Location = New System.Drawing.Point(26, 54)
        Me.qaytarilanmeblegspinedit.Name = "qaytarilanmeblegspinedit"
        Me.qaytarilanmeblegspinedit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.qaytarilanmeblegspinedit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.qaytarilanmeblegspinedit.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.qaytarilanmeblegspinedit.Properties.Appearance.Options.UseBackColor = True
        Me.qaytarilanmeblegspinedit.Properties.Appearance.Options.UseFont = True
        Me.qaytarilanmeblegspinedit.Properties.Appearance.Options.UseForeColor = True
        Me.qaytarilanmeblegspinedit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.qaytarilanmeblegspinedit.Properties.DisplayFormat.FormatString = "n2"
        Me.qaytarilanmeblegspinedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.qaytarilanmeblegspinedit.Properties.EditFormat.FormatString = "n2"
        Me.qaytarilanmeblegspinedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.qaytarilanmeblegspinedit.Size = New System.Drawing.Size(416, 46)
        Me.qaytarilanmeblegspinedit.TabIndex = 24
        '
        'nbaodenis
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 541)
        Me.Controls.Add(Me.nagd_qebzyox_button)
        Me.Controls.Add(Me.cixisbutton)
        Me.Controls.Add(Me.nagd_qebzvar_button)
        Me.Controls.Add(Me.satismeblegiSpinEdit)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.odenlicekmeblegspinedit)
        Me.Controls.Add(Me.qaytarilanmeblegspinedit)
        Me.Controls.Add(Me.msglabel)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "nbaodenis"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ödəniş"
        CType(Me.satismeblegiSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.odenlicekmeblegspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qaytarilanmeblegspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OdemeBindingSource As BindingSource
    Friend WithEvents OdemetiplerBindingSource As BindingSource
    Friend WithEvents msglabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nagd_qebzyox_button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cixisbutton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents nagd_qebzvar_button As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents satismeblegiSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents odenlicekmeblegspinedit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents qaytarilanmeblegspinedit As DevExpress.XtraEditors.SpinEdit
End Class
