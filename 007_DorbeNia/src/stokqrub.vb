Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class stokqrub


    Private Sub stokqrub_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Fill reloads the group table into the DataSet, clearing earlier rows first; if
            ' loading fails, the error is shown and the grid stays empty.
            MehsulqrubTableAdapter.Fill(Setmehsul.mehsulqrub)



        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)
            Exit Sub
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            ' An empty name is rejected by putting focus back on the box, but a name made only of
            ' spaces still passes.
            If TextEdit1.Text = "" Then
                TextEdit1.Focus()
                Exit Sub
            End If


            ' AddNew creates a pending row and makes it the current one, so the next line writes
            ' the name into that new row.
            MehsulqrubBindingSource.AddNew()


            MehsulqrubBindingSource.Current("qrubad") = TextEdit1.Text

            GridView1.UpdateCurrentRow()
            ' EndEdit must run before Update, because a row that is still pending is not yet in
            ' the table and would not be inserted.
            MehsulqrubBindingSource.EndEdit()
            MehsulqrubTableAdapter.Update(Setmehsul.mehsulqrub)
            TextEdit1.Text = ""
            ' qrubyukle is called only after the insert has been saved; an exception at any
            ' earlier step skips it and the error is shown.
            yenistok.qrubyukle()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            ' The focused row's id is copied into yenistok's IdqrubSpinEdit before this dialog
            ' closes; double-clicking the grid takes the same path.
            yenistok.IdqrubSpinEdit.EditValue = GridView1.GetFocusedRow()("id")
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick


        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            yenistok.IdqrubSpinEdit.EditValue = GridView1.GetFocusedRow()("id")
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            Dim qrubid As String = GridView1.GetFocusedRow()("id")

            ' A nonzero result from qrubvarsa for this id means products still use the group, so
            ' the delete is refused.
            If MehsulTableAdapter.qrubvarsa(Setmehsul.mehsul, CInt(qrubid)) <> 0 Then
                MessageBox.Show("Silmək İstədiyiniz Qrubda Məhsullar Olduğu Üçün Silinə Bilməz", "", MessageBoxButtons.OK)
                Exit Sub
            End If

            If MessageBox.Show("Qrubu silmək istədiyinizdən əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' DeleteQuery removes the row in the database directly, and DeleteSelectedRows
                ' then removes it from the grid and local table.
                MehsulqrubTableAdapter.DeleteQuery(CInt(qrubid))

                Dim qrubrow As System.Data.DataRow = GridView1.GetFocusedDataRow()
                GridView1.DeleteSelectedRows()
                If qrubrow IsNot Nothing AndAlso qrubrow.RowState = System.Data.DataRowState.Deleted Then
                    qrubrow.AcceptChanges()
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)
        End Try

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click


        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            stokqrubdeyis.TextEdit1.Text = GridView1.GetFocusedRow()("qrubad")
            ' The focused name is preset in stokqrubdeyis before it opens modally; disposing it
            ' afterwards makes the next use of the default instance create a new form.
            stokqrubdeyis.ShowDialog()
            stokqrubdeyis.Dispose()
        Catch ex As Exception

        End Try


    End Sub
End Class
