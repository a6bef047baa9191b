Public Class yenilmeyox


    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub HyperlinkLabelControl1_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnxeyir_Click(sender As Object, e As EventArgs) Handles btnxeyir.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub yenilmeyox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Replaces LabelControl2's designer placeholder text with the installed version from
            ' application settings each time the dialog loads.
            LabelControl2.Text = "Mövcud Versiya  " + My.Settings.versiya
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub Guna2TileButton1_Click(sender As Object, e As EventArgs) Handles Guna2TileButton1.Click
        Try

            ' Opens the changes page in the default browser; if Process.Start throws, the
            ' exception is discarded and Close below is skipped, so the dialog stays open.
            Process.Start("https://www.vendor.example/yenilikler.html")
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
