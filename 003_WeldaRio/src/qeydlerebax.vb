Public Class qeydlerebax

    ''' <summary>
    ''' Only closes the dialog; the memo is read-only, so there is no edited text to keep.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            Me.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
