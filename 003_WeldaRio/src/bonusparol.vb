Imports DevExpress.XtraEditors

Public Class bonusparol
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Sub gonder()
        Try

            ' An empty entry returns here, so no database query is made.
            If TextEdit1.Text = "" Then
                Exit Sub
            End If
            ' Because ClearBeforeFill is set, Fill first empties the Silinmeparol table, then
            ' loads the rows matching the typed value and returns how many rows it loaded.
            If SilinmeparolTableAdapter.Fill(Setperakende.Silinmeparol, TextEdit1.EditValue) = 1 Then

            Else

            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The confirm button hands all checking to gonder.
            gonder()
        Catch ex As Exception

        End Try
    End Sub
End Class
