Public Class yeniambar
    Private Sub yeniambar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Only an empty string blocks saving; a name made only of spaces still passes.
            If AmbaradTextEdit.Text = "" Then
                MessageBox.Show("Ambar adı qeyd olunmuyub", "")
            Else
                ' Commits pending editor values into Setambar.ambarlar, so Update sees the latest
                ' edits.
                Me.AmbarlarBindingSource.EndEdit()
                Me.AmbarlarTableAdapter.Update(Me.Setambar.ambarlar)
                ' Refills ambarsiyahi's own ambarlar table so its list shows what was saved.
                ambarsiyahi.AmbarlarTableAdapter.Fill(ambarsiyahi.Setambar.ambarlar)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "")

        End Try
    End Sub
End Class
