<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Yenileme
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
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.btnbeli = New Guna.UI2.WinForms.Guna2TileButton()
        Me.btnxeyir = New Guna.UI2.WinForms.Guna2TileButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Guna2TileButton1 = New Guna.UI2.WinForms.Guna2TileButton()
        Me.SuspendLayout()
        '
        'btnbeli
        '
        Me.btnbeli.BackColor = System.Drawing.Color.Transparent
        Me.btnbeli.BorderRadius = 20
        Me.btnbeli.CheckedState.Parent = Me.btnbeli
        Me.btnbeli.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnbeli.CustomImages.Parent = Me.btnbeli
        Me.btnbeli.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnbeli.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbeli.ForeColor = System.Drawing.Color.White
        Me.btnbeli.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnbeli.HoverState.Parent = Me.btnbeli
        Me.btnbeli.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnbeli.Location = New System.Drawing.Point(140, 335)
        Me.btnbeli.Name = "btnbeli"
        Me.btnbeli.PressedDepth = 10
        Me.btnbeli.ShadowDecoration.BorderRadius = 25
        Me.btnbeli.ShadowDecoration.Parent = Me.btnbeli
        Me.btnbeli.Size = New System.Drawing.Size(172, 72)
        Me.btnbeli.TabIndex = 65
        Me.btnbeli.Text = "Bəli"
        Me.btnbeli.UseTransparentBackground = True
        '
        'btnxeyir
        '
        Me.btnxeyir.BackColor = System.Drawing.Color.Transparent
        Me.btnxeyir.BorderRadius = 20
        Me.btnxeyir.CheckedState.Parent = Me.btnxeyir
        Me.btnxeyir.CustomBorderColor = System.Drawing.Color.Gray
        Me.btnxeyir.CustomImages.Parent = Me.btnxeyir
        Me.btnxeyir.FillColor = System.Drawing.Color.Red
        Me.btnxeyir.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnxeyir.ForeColor = System.Drawing.Color.White
        Me.btnxeyir.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.btnxeyir.HoverState.Parent = Me.btnxeyir
        Me.btnxeyir.ImageSize = New System.Drawing.Size(48, 48)
        Me.btnxeyir.Location = New System.Drawing.Point(330, 335)
        Me.btnxeyir.Name = "btnxeyir"
        Me.btnxeyir.PressedDepth = 10
        Me.btnxeyir.ShadowDecoration.BorderRadius = 25
        Me.btnxeyir.ShadowDecoration.Parent = Me.btnxeyir
        Me.btnxeyir.Size = New System.Drawing.Size(172, 72)
        Me.btnxeyir.TabIndex = 65
        Me.btnxeyir.Text = "Xeyir"
        Me.btnxeyir.UseTransparentBackground = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl1.AutoEllipsis = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(660, 156)
        Me.LabelControl1.TabIndex = 66
        Me.LabelControl1.Text = "LabelControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl2.AutoEllipsis = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(660, 36)
        Me.LabelControl2.TabIndex = 68
        Me.LabelControl2.Text = "LabelControl2"
        '
        'Guna2TileButton1
        '
        Me.Guna2TileButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2TileButton1.BorderRadius = 10
        Me.Guna2TileButton1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Guna2TileButton1.BorderThickness = 1
        Me.Guna2TileButton1.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Guna2TileButton1.CheckedState.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2TileButton1.CustomBorderColor = System.Drawing.Color.Gray
        Me.Guna2TileButton1.CustomImages.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Guna2TileButton1.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2TileButton1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2TileButton1.ForeColor = System.Drawing.Color.White
        Me.Guna2TileButton1.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Guna2TileButton1.HoverState.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.ImageSize = New System.Drawing.Size(48, 48)
        Me.Guna2TileButton1.Location = New System.Drawing.Point(96, 239)
        Me.Guna2TileButton1.Name = "Guna2TileButton1"
        Me.Guna2TileButton1.PressedDepth = 10
        Me.Guna2TileButton1.ShadowDecoration.BorderRadius = 25
        Me.Guna2TileButton1.ShadowDecoration.Parent = Me.Guna2TileButton1
        Me.Guna2TileButton1.Size = New System.Drawing.Size(507, 40)
        Me.Guna2TileButton1.TabIndex = 69
        Me.Guna2TileButton1.Text = "Əvvəl Yenilikləri Nəzərdən Keçirmək İstiyirəm"
        Me.Guna2TileButton1.UseTransparentBackground = True
        '
        'Yenileme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 439)
        Me.Controls.Add(Me.Guna2TileButton1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnxeyir)
        Me.Controls.Add(Me.btnbeli)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "Office 2019 Dark Gray"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Yenileme"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yenileme"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents btnbeli As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents btnxeyir As Guna.UI2.WinForms.Guna2TileButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Guna2TileButton1 As Guna.UI2.WinForms.Guna2TileButton
End Class
