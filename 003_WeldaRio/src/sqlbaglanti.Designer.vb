<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sqlbaglanti
    Inherits DevExpress.XtraEditors.XtraForm

    'Form zəmini Dispose edir (komponentlərin siyahısını təmizləyir).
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

    'Windows Form Designer üçün lazımdır
    Private components As System.ComponentModel.IContainer

    'DİQQƏT: Aşağıdakı prosedur Windows Form Designer üçün lazımdır.
    'Onu Windows Form Designer ilə dəyişdirmək olar.  
    'Onu kod redaktoru ilə dəyişdirməyin.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Button1 = New Button()
        btnSave = New Button()
        label4 = New Label()
        label3 = New Label()
        label2 = New Label()
        label1 = New Label()
        txtDatabase = New TextBox()
        txtPassword = New TextBox()
        txtUserId = New TextBox()
        txtDataSource = New TextBox()
        FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        lblstatus = New Label()
        SuspendLayout()
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(199, 165)
        Button1.Margin = New Padding(2)
        Button1.Name = "Button1"
        Button1.Size = New Size(100, 37)
        Button1.TabIndex = 32
        Button1.Text = "Localdb Yarat"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' btnSave
        ' 
        btnSave.Location = New Point(88, 165)
        btnSave.Margin = New Padding(2)
        btnSave.Name = "btnSave"
        btnSave.Size = New Size(107, 37)
        btnSave.TabIndex = 31
        btnSave.Text = "Saxla"
        btnSave.UseVisualStyleBackColor = True
        ' 
        ' label4
        ' 
        label4.AutoSize = True
        label4.Location = New Point(18, 107)
        label4.Margin = New Padding(2, 0, 2, 0)
        label4.Name = "label4"
        label4.Size = New Size(46, 13)
        label4.TabIndex = 27
        label4.Text = "Baza Ad"
        ' 
        ' label3
        ' 
        label3.AutoSize = True
        label3.Location = New Point(18, 75)
        label3.Margin = New Padding(2, 0, 2, 0)
        label3.Name = "label3"
        label3.Size = New Size(29, 13)
        label3.TabIndex = 28
        label3.Text = "Şifrə"
        ' 
        ' label2
        ' 
        label2.AutoSize = True
        label2.Location = New Point(18, 43)
        label2.Margin = New Padding(2, 0, 2, 0)
        label2.Name = "label2"
        label2.Size = New Size(51, 13)
        label2.TabIndex = 29
        label2.Text = "İstifadəçi"
        ' 
        ' label1
        ' 
        label1.AutoSize = True
        label1.Location = New Point(18, 12)
        label1.Margin = New Padding(2, 0, 2, 0)
        label1.Name = "label1"
        label1.Size = New Size(56, 13)
        label1.TabIndex = 30
        label1.Text = "Sql Server"
        ' 
        ' txtDatabase
        ' 
        txtDatabase.Location = New Point(88, 102)
        txtDatabase.Margin = New Padding(2)
        txtDatabase.Multiline = True
        txtDatabase.Name = "txtDatabase"
        txtDatabase.Size = New Size(211, 28)
        txtDatabase.TabIndex = 23
        ' 
        ' txtPassword
        ' 
        txtPassword.Location = New Point(88, 70)
        txtPassword.Margin = New Padding(2)
        txtPassword.Multiline = True
        txtPassword.Name = "txtPassword"
        txtPassword.Size = New Size(211, 28)
        txtPassword.TabIndex = 24
        txtPassword.UseSystemPasswordChar = True
        ' 
        ' txtUserId
        ' 
        txtUserId.Location = New Point(88, 38)
        txtUserId.Margin = New Padding(2)
        txtUserId.Multiline = True
        txtUserId.Name = "txtUserId"
        txtUserId.Size = New Size(211, 28)
        txtUserId.TabIndex = 25
        txtUserId.UseSystemPasswordChar = True
        ' 
        ' txtDataSource
        ' 
        txtDataSource.Location = New Point(88, 7)
        txtDataSource.Margin = New Padding(2)
        txtDataSource.Multiline = True
        txtDataSource.Name = "txtDataSource"
        txtDataSource.Size = New Size(211, 28)
        txtDataSource.TabIndex = 26
        ' 
        ' lblstatus
        ' 
        lblstatus.AutoSize = True
        lblstatus.Location = New Point(18, 269)
        lblstatus.Margin = New Padding(2, 0, 2, 0)
        lblstatus.Name = "lblstatus"
        lblstatus.Size = New Size(0, 13)
        lblstatus.TabIndex = 33
        ' 
        ' sqlbaglanti
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(326, 307)
        Controls.Add(lblstatus)
        Controls.Add(Button1)
        Controls.Add(btnSave)
        Controls.Add(label4)
        Controls.Add(label3)
        Controls.Add(label2)
        Controls.Add(label1)
        Controls.Add(txtDatabase)
        Controls.Add(txtPassword)
        Controls.Add(txtUserId)
        Controls.Add(txtDataSource)
        FormBorderStyle = FormBorderStyle.FixedSingle
        IconOptions.ShowIcon = False
        KeyPreview = True
        MaximizeBox = False
        MinimizeBox = False
        Name = "sqlbaglanti"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Private WithEvents Button1 As Button
    Private WithEvents btnSave As Button
    Private WithEvents label4 As Label
    Private WithEvents label3 As Label
    Private WithEvents label2 As Label
    Private WithEvents label1 As Label
    Private WithEvents txtDatabase As TextBox
    Private WithEvents txtPassword As TextBox
    Private WithEvents txtUserId As TextBox
    Private WithEvents txtDataSource As TextBox
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Private WithEvents lblstatus As Label
End Class
