Imports DevExpress.XtraEditors
Imports System.Drawing.Text

Partial Public Class homeusercontrol
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs one manual refresh through RefreshNowAsync, keeping the chip disabled and the timer
    ''' stopped until it finishes, is cancelled or throws.
    ''' </summary>
    Private Async Sub lblHeaderChip_Click(sender As Object, e As EventArgs) Handles lblHeaderChip.Click
        ' Ignores clicks that arrive while an earlier refresh is still awaited.
        If lblHeaderChip.Enabled = False Then Exit Sub

        lblHeaderChip.Enabled = False
        _refreshTimer?.Stop()

        Try
            Await RefreshNowAsync(True)
        Catch ex As OperationCanceledException
        Catch
        Finally
            lblHeaderChip.Enabled = True
            ' Skips restarting the timer if the control was disposed during the await.
            If _refreshTimer IsNot Nothing AndAlso Not IsDisposed Then _refreshTimer.Start()
        End Try
    End Sub

End Class
