Imports DevExpress.XtraEditors
Imports System
Imports System.Windows.Forms
Public Class MobilAgentForm
    Inherits XtraForm

    Public Sub New()
        Text = "Mobil agent"
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
        MinimizeBox = False
        WindowState = FormWindowState.Maximized
        IconOptions.ShowIcon = False
    End Sub

    Private Sub MobilAgentForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ApiSettingsSyncService.SyncFromDefaultConnectionStore()
        Catch
        End Try
    End Sub

End Class
