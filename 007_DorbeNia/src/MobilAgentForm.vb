' Shows a maximized dialog with no taskbar entry or icon and, when it loads, passes the saved
' content root to HostingApiSettingsSyncService.SyncFromMiteroStore.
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
            ' Settings are read from disk on each load; any exception is swallowed so the form
            ' still opens.
            HostingApiSettingsSyncService.SyncFromMiteroStore(New HostingSettingsStore(New HostingPaths()).Load().ContentRootPath)
        Catch
        End Try
    End Sub

End Class
