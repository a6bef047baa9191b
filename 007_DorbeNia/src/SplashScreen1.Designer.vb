<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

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
        Me.yuklenirlabel = New DevExpress.XtraEditors.LabelControl()
        Me.progressBarControl = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComfortLabel = New DevExpress.XtraEditors.LabelControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Coltimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.progressBarControl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'yuklenirlabel
        '
        Me.yuklenirlabel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yuklenirlabel.Appearance.Options.UseFont = True
        Me.yuklenirlabel.Location = New System.Drawing.Point(206, 198)
        Me.yuklenirlabel.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.yuklenirlabel.Name = "yuklenirlabel"
        Me.yuklenirlabel.Size = New System.Drawing.Size(57, 16)
        Me.yuklenirlabel.TabIndex = 12
        Me.yuklenirlabel.Text = "Yüklənir..."
        '
        'progressBarControl
        '
        Me.progressBarControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.progressBarControl.EditValue = 0
        Me.progressBarControl.Location = New System.Drawing.Point(12, 323)
        Me.progressBarControl.Name = "progressBarControl"
        Me.progressBarControl.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.progressBarControl.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.progressBarControl.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.progressBarControl.Size = New System.Drawing.Size(546, 10)
        Me.progressBarControl.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ComfortLabel)
        Me.Panel1.Controls.Add(Me.yuklenirlabel)
        Me.Panel1.Controls.Add(Me.progressBarControl)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 396)
        Me.Panel1.TabIndex = 13
        '
        'ComfortLabel
        '
        Me.ComfortLabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComfortLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.ComfortLabel.Appearance.Options.UseFont = True
        Me.ComfortLabel.Appearance.Options.UseForeColor = True
        Me.ComfortLabel.Location = New System.Drawing.Point(220, 151)
        Me.ComfortLabel.Name = "ComfortLabel"
        Me.ComfortLabel.Size = New System.Drawing.Size(112, 25)
        Me.ComfortLabel.TabIndex = 13
        Me.ComfortLabel.Text = "SelviRo"
        '
        'Timer1
        '
        '
        'Coltimer
        '
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 398)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "SplashScreen1"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "SplashScreen1"
        CType(Me.progressBarControl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents yuklenirlabel As DevExpress.XtraEditors.LabelControl ' Ana yüklənir mətni
    Private WithEvents progressBarControl As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComfortLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Coltimer As Timer
End Class
