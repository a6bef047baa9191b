''' <summary>
''' Fills the customer-group table on load and shows it in the grid through the binding source.
''' Adding a group commits a new row to the database, then calls yenicari.qrubyukle. Choosing
''' returns the focused row's id to yenicari. Double-click opens cariqrubdeyis with the focused
''' name. The load and add handlers report exceptions; the others swallow them silently.
''' </summary>
Public Class cariqrub
    Private Sub stokqrub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.CariqrublarTableAdapter.Fill(Me.Setcariler.cariqrublar)
        Catch ex As Exception
            Button1.Enabled = False
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Only an exactly empty string is rejected, so whitespace-only names are still saved.
            If TextEdit1.Text = "" Then
                TextEdit1.Focus()
                Exit Sub
            End If
            Me.CariqrublarBindingSource.AddNew()
            Me.CariqrublarBindingSource.Current()("qrubad") = TextEdit1.Text
            Me.GridView1.UpdateCurrentRow()
            ' EndEdit commits the pending AddNew row into the table; without it, Update would not
            ' insert it.
            Me.CariqrublarBindingSource.EndEdit()
            Me.CariqrublarTableAdapter.Update(Me.Setcariler.cariqrublar)
            TextEdit1.Text = ""
            yenicari.qrubyukle()
        Catch ex As Exception
            Me.CariqrublarBindingSource.CancelEdit()
            Me.Setcariler.cariqrublar.RejectChanges()
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' With no rows there is no focused row to read.
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            yenicari.IdqrubSpinEdit.EditValue = GridView1.GetFocusedRow()("id")
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            cariqrubdeyis.TextEdit1.Text = GridView1.GetFocusedRow()("qrubad")
            cariqrubdeyis.ShowDialog()
            ' Disposing means the next access to cariqrubdeyis builds a fresh default instance.
            cariqrubdeyis.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
