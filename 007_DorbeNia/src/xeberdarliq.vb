Imports DevExpress.XtraEditors

''' <summary>
''' The warning shown when a scanned barcode is not found or the product may not be sold:
''' LabelControl1 holds the product (or the problem), LabelControl2 the reason. Enter, Escape or
''' the button closes it, so the cashier can scan again at once.
''' </summary>
Public Class xeberdarliq
    Inherits XtraForm

    Friend WithEvents LabelControl1 As New LabelControl() With {.AutoSizeMode = LabelAutoSizeMode.None, .Dock = DockStyle.Top, .Height = 48}
    Friend WithEvents LabelControl2 As New LabelControl() With {.AutoSizeMode = LabelAutoSizeMode.None, .Dock = DockStyle.Top, .Height = 36}
    Friend WithEvents SimpleButton1 As New SimpleButton() With {.Text = "Bağla", .Dock = DockStyle.Bottom, .Height = 34, .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Xəbərdarlıq"
        ClientSize = New Size(420, 130)
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        TopMost = True
        KeyPreview = True
        LabelControl1.Font = New Font("Segoe UI", 14.0F, FontStyle.Bold)
        LabelControl1.ForeColor = Color.Firebrick
        LabelControl2.Font = New Font("Segoe UI", 11.0F)
        Controls.Add(LabelControl2)
        Controls.Add(LabelControl1)
        Controls.Add(SimpleButton1)
        AcceptButton = SimpleButton1
        CancelButton = SimpleButton1
    End Sub
End Class
