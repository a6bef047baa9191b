''' <summary>The warning the sale screen shows when a quantity goes past the stock (LabelControl1) with a detail line (LabelControl2).</summary>
Public Class xeberdarliq
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        ' Both labels start empty and size to their text, so their text has to be set before the
        ' form is shown.
        LabelControl1 = New DevExpress.XtraEditors.LabelControl() With {.Location = New Point(16, 16), .AutoSize = True}
        LabelControl2 = New DevExpress.XtraEditors.LabelControl() With {.Location = New Point(16, 48), .AutoSize = True}
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "OK", .Location = New Point(300, 84), .Size = New Size(90, 32)}
        Controls.AddRange(New Control() {LabelControl1, LabelControl2, SimpleButton1})
        Text = "Xəbərdarlıq"
        ClientSize = New Size(410, 130)
        StartPosition = FormStartPosition.CenterScreen
        KeyPreview = True
        AcceptButton = SimpleButton1
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Close()
    End Sub

    Private Sub xeberdarliq_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview routes keys here first, so Enter or Escape closes the warning from any
        ' control.
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Escape Then Close()
    End Sub
End Class
