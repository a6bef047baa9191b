Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Partial Class MobileDiagnosticsMenuForm

    Private ReadOnly _diagnosticsButton As SimpleButton = New SimpleButton()
    Private ReadOnly _repairButton As SimpleButton = New SimpleButton()
    Private ReadOnly _statusLabel As Label = New Label()

End Class
