Partial Class CustomMessageError
    Inherits System.Windows.Forms.Form

    Private lblMessage As Label
    Private btnOK As Button
    Private btnClose As Button

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'CustomMessageError
        '
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "CustomMessageError"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
