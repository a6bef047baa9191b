''' <summary>The cash register's error, shown by CashRegisterCommand: the title in Text, the message in LabelControl1.</summary>
Public Class errorcashregister
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        ' The label's fixed 420 by 80 size ends at y 96, just above the button row at y 104.
        LabelControl1 = New DevExpress.XtraEditors.LabelControl() With {.Location = New Point(16, 16), .Size = New Size(420, 80)}
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Bağla", .Location = New Point(346, 104), .Size = New Size(90, 32)}
        Controls.AddRange(New Control() {LabelControl1, SimpleButton1})
        ClientSize = New Size(452, 150)
        StartPosition = FormStartPosition.CenterScreen
        ' With AcceptButton set, pressing Enter clicks SimpleButton1 and so closes the dialog
        ' through the same Click handler.
        AcceptButton = SimpleButton1
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Close()
    End Sub
End Class
