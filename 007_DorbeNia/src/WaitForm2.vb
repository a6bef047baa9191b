''' <summary>
''' The wait form the SplashScreenManager shows while a long load runs: a progress panel whose
''' caption and description follow SetCaption / SetDescription.
''' </summary>
Public Class WaitForm2
    Inherits DevExpress.XtraWaitForm.WaitForm

    Friend WithEvents ProgressPanel1 As DevExpress.XtraWaitForm.ProgressPanel

    Public Sub New()
        ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel() With {
            .Dock = DockStyle.Fill,
            .Caption = "Zəhmət olmasa gözləyin",
            .Description = "Yüklənir ..."
        }
        ClientSize = New Size(246, 73)
        Controls.Add(ProgressPanel1)
    End Sub

    Public Overrides Sub SetCaption(caption As String)
        MyBase.SetCaption(caption)
        ProgressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(description As String)
        MyBase.SetDescription(description)
        ProgressPanel1.Description = description
    End Sub
End Class

''' <summary>
''' The same wait form, under the name the SQL tasks window registers.
''' </summary>
Public Class WaitForm4
    Inherits WaitForm2
End Class
