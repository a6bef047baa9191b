<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mailsettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mailsettings))
        Me.txtmail = New System.Windows.Forms.TextBox()
        Me.txtheader = New System.Windows.Forms.MaskedTextBox()
        Me.btnsavesettings = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btnsendtest = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.autocheckbox = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtSendTime = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbPeriod = New System.Windows.Forms.ComboBox()
        Me.lblSendTime = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtmail
        '
        Me.txtmail.Location = New System.Drawing.Point(184, 55)
        Me.txtmail.Name = "txtmail"
        Me.txtmail.Size = New System.Drawing.Size(307, 20)
        Me.txtmail.TabIndex = 0
        '
        'txtheader
        '
        Me.txtheader.Location = New System.Drawing.Point(184, 23)
        Me.txtheader.Name = "txtheader"
        Me.txtheader.Size = New System.Drawing.Size(307, 20)
        Me.txtheader.TabIndex = 1
        '
        'btnsavesettings
        '
        Me.btnsavesettings.Location = New System.Drawing.Point(34, 34)
        Me.btnsavesettings.Name = "btnsavesettings"
        Me.btnsavesettings.Size = New System.Drawing.Size(163, 28)
        Me.btnsavesettings.TabIndex = 2
        Me.btnsavesettings.Text = "Ayarları Saxla"
        Me.btnsavesettings.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Görünən Ad :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Göndəriləcək E-poçtlar :"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(19, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(486, 98)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtmail)
        Me.GroupBox1.Controls.Add(Me.txtheader)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(522, 177)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ümumi Ayarlar"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Btnsendtest)
        Me.GroupBox2.Controls.Add(Me.btnsavesettings)
        Me.GroupBox2.Location = New System.Drawing.Point(311, 213)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(228, 141)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Əməliyyatlar"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(34, 102)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Log fayıl"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btnsendtest
        '
        Me.Btnsendtest.Location = New System.Drawing.Point(34, 68)
        Me.Btnsendtest.Name = "Btnsendtest"
        Me.Btnsendtest.Size = New System.Drawing.Size(163, 28)
        Me.Btnsendtest.TabIndex = 3
        Me.Btnsendtest.Text = "Test göndər"
        Me.Btnsendtest.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbPeriod)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.autocheckbox)
        Me.GroupBox3.Controls.Add(Me.lblSendTime)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.dtSendTime)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 212)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 141)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Qrafik"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Aktiv :"
        '
        'autocheckbox
        '
        Me.autocheckbox.AutoSize = True
        Me.autocheckbox.Location = New System.Drawing.Point(94, 103)
        Me.autocheckbox.Name = "autocheckbox"
        Me.autocheckbox.Size = New System.Drawing.Size(181, 17)
        Me.autocheckbox.TabIndex = 13
        Me.autocheckbox.Text = "Aftomatik E-Poçt göndərmə aktiv"
        Me.autocheckbox.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Tip :"
        '
        'dtSendTime
        '
        Me.dtSendTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtSendTime.Location = New System.Drawing.Point(94, 58)
        Me.dtSendTime.Name = "dtSendTime"
        Me.dtSendTime.Size = New System.Drawing.Size(159, 20)
        Me.dtSendTime.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 368)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(522, 38)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Bu ayarlar SelviRo sisteminin avtomatik göndərdiyi e-poçtlar üçündür." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hər e-poçt üçün ayrıca ""Görünən Ad"" yazılmalıdır."
        '
        'cmbPeriod
        '
        Me.cmbPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPeriod.FormattingEnabled = True
        Me.cmbPeriod.Items.AddRange(New Object() {"Gündə 1 dəfə", "Hər 2 saat", "Hər 3 saat", "Hər 4 saat", "Hər 5 saat", "Hər 6 saat"})
        Me.cmbPeriod.Location = New System.Drawing.Point(94, 31)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Size = New System.Drawing.Size(159, 21)
        Me.cmbPeriod.TabIndex = 15
        '
        'lblSendTime
        '
        Me.lblSendTime.AutoSize = True
        Me.lblSendTime.Location = New System.Drawing.Point(19, 64)
        Me.lblSendTime.Name = "lblSendTime"
        Me.lblSendTime.Size = New System.Drawing.Size(51, 13)
        Me.lblSendTime.TabIndex = 3
        Me.lblSendTime.Text = "Hər gün :"
        '
        'mailsettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 585)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mailsettings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selviro E-Poçt Ayarları"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents txtheader As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnsavesettings As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Btnsendtest As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtSendTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents autocheckbox As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents cmbPeriod As ComboBox
    Friend WithEvents lblSendTime As Label
End Class
