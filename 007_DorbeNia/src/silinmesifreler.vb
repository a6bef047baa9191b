Imports DorbeNia.setistifadecilerTableAdapters
Public Class silinmesifreler
    Private Sub silinmesifreler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            SilinmeparolTableAdapter.Fill(Me.Setistifadeciler.Silinmeparol)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            If TextEdit1.Text = "" Then Exit Sub

            ' AddNew appends a row to the bound Silinmeparol table and makes it Current, so the
            ' next line sets its password, EndEdit commits it to the table, and Update writes it
            ' to the database.
            SilinmeparolBindingSource.AddNew()
            SilinmeparolBindingSource.Current("silparol") = TextEdit1.Text
            SilinmeparolBindingSource.EndEdit()
            SilinmeparolTableAdapter.Update(Setistifadeciler.Silinmeparol)
            GridView1.UpdateCurrentRow()
            TextEdit1.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' An empty grid has no focused row to read an id from.
            If GridView1.RowCount = 0 Then Exit Sub
            ' The focused row's id is read before the prompt, so the confirmed delete targets the
            ' row the user chose.
            Dim id As String = GridView1.GetFocusedRow()("id")
            If MessageBox.Show("Silmək İstədiyinizdən Əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' DeleteQuery removes the row in the database by id, and DeleteSelectedRows then
                ' drops it from the grid.
                SilinmeparolTableAdapter.DeleteQuery(CInt(id))
                GridView1.DeleteSelectedRows()
                Setistifadeciler.Silinmeparol.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
