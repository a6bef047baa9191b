Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Public Class stokkateqorya1

    ''' <summary>
    ''' Loads every category into the form's typed DataSet, which the grid shows through
    ''' MehsulkateqroiyaBindingSource; ClearBeforeFill is set, so a second fill replaces the rows
    ''' instead of appending them.
    ''' </summary>
    Private Sub stokqrub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.MehsulkateqroiyaTableAdapter.Fill(Me.Setmehsul.mehsulkateqroiya)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' A blank name adds nothing and only returns focus to the text box.
            If TextEdit1.Text = "" Then
                TextEdit1.Focus()
            Else

                ' AddNew appends a row and makes it current, so the following lines write into the
                ' new row.
                Me.MehsulkateqroiyaBindingSource.AddNew()
                MehsulkateqroiyaBindingSource.Current("kateqoriyad") = TextEdit1.Text
                GridView1.UpdateCurrentRow()
                ' EndEdit commits the new row to the DataTable; without it, Update would find no
                ' added row to insert.
                MehsulkateqroiyaBindingSource.EndEdit()
                MehsulkateqroiyaTableAdapter.Update(Setmehsul.mehsulkateqroiya)
                TextEdit1.Text = ""
                ' Called only after Update has returned without throwing.
                yenistok.kateqoryayukle()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)

        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
    End Sub


    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            ' With no rows there is nothing to pick, so the dialog stays open.
            If GridView1.RowCount = 0 Then

            Else
                ' Hands the focused row's id to yenistok's IdkateqoriyaSpinEdit before closing.
                yenistok.IdkateqoriyaSpinEdit.EditValue = GridView1.GetFocusedRow("id")
                Me.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try

            If GridView1.RowCount = 0 Then

            Else
                Dim id As String = CStr(GridView1.GetFocusedRow("id"))
                ' A nonzero result from kateqoryavarsa for this id blocks the delete.
                Dim mehsulvar As Integer = MehsulTableAdapter.kateqoryavarsa(Setmehsul.mehsul, CInt(id))
                If mehsulvar <> 0 Then
                    MessageBox.Show("Silmək İstədiyiniz Kateqoriyada Məhsullar Olduğu Üçün Silinə Bilməz", "", MessageBoxButtons.OK)
                Else
                    If MessageBox.Show("Kateqoriya silmək istədiyinizdən əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        ' The database row is removed first, then the grid row, so the list
                        ' matches without a refill.
                        MehsulkateqroiyaTableAdapter.DeleteQuery(CInt(id))
                        GridView1.DeleteSelectedRows()
                        Setmehsul.mehsulkateqroiya.AcceptChanges()

                    Else

                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            If GridView1.RowCount = 0 Then

            Else

                ' Prefills the rename dialog with the focused name, then shows it modally and
                ' disposes it when it closes.
                stokkateqoryadeyis1.TextEdit1.Text = GridView1.GetFocusedRow("kateqoriyad")
                stokkateqoryadeyis1.ShowDialog()
                stokkateqoryadeyis1.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
