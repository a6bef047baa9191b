Imports DevExpress.XtraGrid.Views.Base

Public Class kassasiyahi
    Private Sub YeniKassaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniKassaToolStripMenuItem.Click
        Try

            ' Starts a blank row in the yenikassa dialog's binding source so the dialog opens on a
            ' new register; disposing afterwards means the next use of yenikassa gets a fresh
            ' default instance.
            yenikassa.KassalarBindingSource.AddNew()
            yenikassa.ShowDialog()
            yenikassa.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzəlişEtToolStripMenuItem.Click
        Try
            ' Returns early because an empty grid has no focused row to read an id from.
            If GridView1.RowCount = 0 Then
                Return
            End If
            ' Finds the focused row's id again in the dialog's freshly filled table, e.g. id 3
            ' moves the dialog's position to the row whose id is 3.
            Dim ad As String = GridView1.GetFocusedRow()("id")
            yenikassa.KassalarTableAdapter.Fill(yenikassa.Setkassa.kassalar)
            yenikassa.KassalarBindingSource.Position = yenikassa.KassalarBindingSource.Find("id", ad)
            yenikassa.ShowDialog()
            yenikassa.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub kassasiyahi_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' With ClearBeforeFill set in the designer, this replaces the kassalar rows rather
            ' than appending to them.
            Me.KassalarTableAdapter.Fill(Me.Setkassa.kassalar)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
