<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelSutunSecForm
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
        Me.ComboBoxBarkod = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMiqdar = New System.Windows.Forms.ComboBox()
        Me.ComboBoxQiymet = New System.Windows.Forms.ComboBox()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LabelProgress = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonLoadExcel = New System.Windows.Forms.Button()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Satisqiymet = New System.Windows.Forms.Label()
        Me.ComboBoxsatisqiymet = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'ComboBoxBarkod
        '
        Me.ComboBoxBarkod.FormattingEnabled = True
        Me.ComboBoxBarkod.Location = New System.Drawing.Point(109, 47)
        Me.ComboBoxBarkod.Name = "ComboBoxBarkod"
        Me.ComboBoxBarkod.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxBarkod.TabIndex = 0
        '
        'ComboBoxMiqdar
        '
        Me.ComboBoxMiqdar.FormattingEnabled = True
        Me.ComboBoxMiqdar.Location = New System.Drawing.Point(109, 74)
        Me.ComboBoxMiqdar.Name = "ComboBoxMiqdar"
        Me.ComboBoxMiqdar.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxMiqdar.TabIndex = 1
        '
        'ComboBoxQiymet
        '
        Me.ComboBoxQiymet.FormattingEnabled = True
        Me.ComboBoxQiymet.Location = New System.Drawing.Point(109, 101)
        Me.ComboBoxQiymet.Name = "ComboBoxQiymet"
        Me.ComboBoxQiymet.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxQiymet.TabIndex = 1
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(93, 320)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "İmtina"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 415)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(800, 35)
        Me.ProgressBar1.TabIndex = 4
        '
        'LabelProgress
        '
        Me.LabelProgress.AutoSize = True
        Me.LabelProgress.Location = New System.Drawing.Point(27, 381)
        Me.LabelProgress.Name = "LabelProgress"
        Me.LabelProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelProgress.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Barkod"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Miqdar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Qiymət"
        '
        'ButtonLoadExcel
        '
        Me.ButtonLoadExcel.Location = New System.Drawing.Point(12, 320)
        Me.ButtonLoadExcel.Name = "ButtonLoadExcel"
        Me.ButtonLoadExcel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLoadExcel.TabIndex = 7
        Me.ButtonLoadExcel.Text = "Təsdiq"
        Me.ButtonLoadExcel.UseVisualStyleBackColor = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 381)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "LabelControl1"
        '
        'Satisqiymet
        '
        Me.Satisqiymet.AutoSize = True
        Me.Satisqiymet.Location = New System.Drawing.Point(29, 141)
        Me.Satisqiymet.Name = "Satisqiymet"
        Me.Satisqiymet.Size = New System.Drawing.Size(39, 13)
        Me.Satisqiymet.TabIndex = 10
        Me.Satisqiymet.Text = "Qiymət"
        '
        'ComboBoxsatisqiymet
        '
        Me.ComboBoxsatisqiymet.FormattingEnabled = True
        Me.ComboBoxsatisqiymet.Location = New System.Drawing.Point(109, 138)
        Me.ComboBoxsatisqiymet.Name = "ComboBoxsatisqiymet"
        Me.ComboBoxsatisqiymet.Size = New System.Drawing.Size(167, 21)
        Me.ComboBoxsatisqiymet.TabIndex = 9
        '
        'ExcelSutunSecForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.Satisqiymet)
        Me.Controls.Add(Me.ComboBoxsatisqiymet)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ButtonLoadExcel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelProgress)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ComboBoxQiymet)
        Me.Controls.Add(Me.ComboBoxMiqdar)
        Me.Controls.Add(Me.ComboBoxBarkod)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExcelSutunSecForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComboBoxBarkod As ComboBox
    Friend WithEvents ComboBoxMiqdar As ComboBox
    Friend WithEvents ComboBoxQiymet As ComboBox
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents LabelProgress As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ButtonLoadExcel As Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Satisqiymet As Label
    Friend WithEvents ComboBoxsatisqiymet As ComboBox
End Class
