<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Excelimport
    Inherits System.Windows.Forms.Form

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
        Me.excelimportbutton = New DevExpress.XtraEditors.SimpleButton()
        Me.yuklebutton = New DevExpress.XtraEditors.SimpleButton()
        Me.mehsulcheckedit = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.caricheckedit = New System.Windows.Forms.RadioButton()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'excelimportbutton
        '
        Me.excelimportbutton.Location = New System.Drawing.Point(23, 29)
        Me.excelimportbutton.Name = "excelimportbutton"
        Me.excelimportbutton.Size = New System.Drawing.Size(132, 71)
        Me.excelimportbutton.TabIndex = 0
        Me.excelimportbutton.Text = "Excel fayıldan yüklə"
        '
        'yuklebutton
        '
        Me.yuklebutton.Location = New System.Drawing.Point(367, 29)
        Me.yuklebutton.Name = "yuklebutton"
        Me.yuklebutton.Size = New System.Drawing.Size(132, 71)
        Me.yuklebutton.TabIndex = 1
        Me.yuklebutton.Text = "Yüklə"
        '
        'mehsulcheckedit
        '
        Me.mehsulcheckedit.AutoSize = True
        Me.mehsulcheckedit.Location = New System.Drawing.Point(6, 19)
        Me.mehsulcheckedit.Name = "mehsulcheckedit"
        Me.mehsulcheckedit.Size = New System.Drawing.Size(70, 17)
        Me.mehsulcheckedit.TabIndex = 2
        Me.mehsulcheckedit.TabStop = True
        Me.mehsulcheckedit.Text = "Məhsullar"
        Me.mehsulcheckedit.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.caricheckedit)
        Me.GroupBox1.Controls.Add(Me.mehsulcheckedit)
        Me.GroupBox1.Location = New System.Drawing.Point(161, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 71)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cədvəl Seç"
        '
        'caricheckedit
        '
        Me.caricheckedit.AutoSize = True
        Me.caricheckedit.Location = New System.Drawing.Point(6, 42)
        Me.caricheckedit.Name = "caricheckedit"
        Me.caricheckedit.Size = New System.Drawing.Size(54, 17)
        Me.caricheckedit.TabIndex = 2
        Me.caricheckedit.TabStop = True
        Me.caricheckedit.Text = "Carilər"
        Me.caricheckedit.UseVisualStyleBackColor = True
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(542, 80)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Log faylda saxliyin"
        Me.CheckEdit1.Size = New System.Drawing.Size(258, 20)
        Me.CheckEdit1.TabIndex = 4
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ProgressBar1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 538)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(978, 30)
        Me.PanelControl1.TabIndex = 5
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 2)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(974, 26)
        Me.ProgressBar1.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(542, 29)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(87, 23)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Loga Baxmaq"
        '
        'Excelimport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 568)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.yuklebutton)
        Me.Controls.Add(Me.excelimportbutton)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Excelimport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Excelimport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents excelimportbutton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents yuklebutton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mehsulcheckedit As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents caricheckedit As RadioButton
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
