''' <summary>The wait form the sale screen's SplashScreenManager shows while a payment or sync runs.</summary>
Public Class WaitForm2
    Inherits DevExpress.XtraWaitForm.WaitForm

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

    Public Sub New()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl() With {.Dock = DockStyle.Fill, .Text = "Gözləyin..."}
        Controls.Add(LabelControl1)
        ClientSize = New Size(260, 70)
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
    End Sub

    Public Overrides Sub SetDescription(description As String)
        LabelControl1.Text = description
    End Sub
End Class
