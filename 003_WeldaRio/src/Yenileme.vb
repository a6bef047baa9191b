Imports System.IO



Public Class Yenileme

    ''' <summary>
    ''' Runs when the yes button is clicked; StartUpdate reports its own errors, so this handler
    ''' only starts the update.
    ''' </summary>
    Private Sub btnhesabat_Click(sender As Object, e As EventArgs) Handles btnbeli.Click

        Try
            StartUpdate()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Guna2TileButton1_Click(sender As Object, e As EventArgs) Handles btnxeyir.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Looks for wyUpdate.exe in the running app's base directory. If it is missing, an error box
    ''' is shown and the app keeps running.
    ''' </summary>
    Private Sub StartUpdate()
        Try
            Dim updaterPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wyUpdate.exe")

            If Not File.Exists(updaterPath) Then
                MessageBox.Show("Yeniləmə Tapılmadı.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Dim p As New Process()
            p.StartInfo.FileName = updaterPath
            p.StartInfo.Arguments = "/skipinfo"
            p.StartInfo.UseShellExecute = True
            p.Start()

            ' Exit is requested only after Start returns. If Start throws, the catch below shows
            ' the message and the app stays open.
            ApplicationShutdownCoordinator.RequestExit("Yenileme.UpdateStarted")

        Catch ex As Exception
            MessageBox.Show("Yeniləmə Xətası: " & ex.Message, "Xeta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Yenileme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Shows the installed version string stored in the application settings.
            LabelControl2.Text = "Mövcud Versiya  " + My.Settings.versiya


        Catch ex As Exception
        End Try


    End Sub

    Private Sub Guna2TileButton1_Click_1(sender As Object, e As EventArgs) Handles Guna2TileButton1.Click
        Try
            ' Opens the release-notes page with the system's default handler. If that throws,
            ' Close is skipped and the dialog stays open.
            Process.Start("https://www.vendor-site.example/yenilikler.html")

            Me.Close()


        Catch ex As Exception
        End Try

    End Sub
End Class
