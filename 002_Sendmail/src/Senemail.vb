Public Class Senemail
    Private Sub btnsettings_Click(sender As Object, e As EventArgs) Handles btnsettings.Click
        Try
            ' ShowDialog blocks until the settings dialog closes, so the Dispose call below runs
            ' only after the user finishes.
            mailsettings.ShowDialog()
            mailsettings.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnsend_Click(sender As Object, e As EventArgs) Handles btnsend.Click

    End Sub
End Class
