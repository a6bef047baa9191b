Imports DorbeNia.setambarTableAdapters

''' <summary>
''' Lists warehouses loaded into the ambarlar table on load and routes the context menu to add, edit
''' or delete. Add and edit both use the yeniambar default instance: add appends a new row to its
''' binding source, edit reloads its table with just the focused row, then the dialog is shown
''' modally and disposed so the next use gets a fresh instance. Delete is blocked while any
''' malhereket row references the warehouse. Load and delete errors are shown; other exceptions are silently swallowed.
''' </summary>
Public Class ambarsiyahi


    Private Sub ambarsiyahi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.AmbarlarTableAdapter.Fill(Me.Setambar.ambarlar)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub YeniAmbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniAmbarToolStripMenuItem.Click
        Try
            yeniambar.AmbarlarBindingSource.AddNew()
            yeniambar.ShowDialog()
            yeniambar.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzəlişEtToolStripMenuItem.Click
        Try

            If GridView1.RowCount = 0 Then
                Exit Sub

            Else
                ' GetFocusedRow is only read after the empty-grid check, since an empty grid has
                ' no focused row to index.
                Dim id As String = GridView1.GetFocusedRow()("id")
                yeniambar.AmbarlarTableAdapter.FillBy(yeniambar.Setambar.ambarlar, id)
                yeniambar.ShowDialog()
                yeniambar.Dispose()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub AmbarıSilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmbarıSilToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            Else
                Dim secilidocid As String = GridView1.GetFocusedRow()("id")
                ' FillBy returns the count of movement rows loaded for this id, e.g. 3 movements
                ' gives 3 and blocks deletion.
                Dim say As Integer = Me.MalhereketTableAdapter.FillBy(Me.Setambar.malhereket, secilidocid)
                If say <> 0 Then
                    MessageBox.Show("Silmək İstədiyiniz Ambarın Fəaliyyəti Var Silinə Bilməz", "", MessageBoxButtons.OK)
                Else

                    Dim sual As DialogResult = MessageBox.Show("Silmək İstədiyinizdən Əminsiniz ?", "Məlumatı Sil", MessageBoxButtons.YesNo)
                    If sual = DialogResult.Yes Then
                        ' The database row goes first, then DeleteSelectedRows removes it from the
                        ' grid's bound table so no reload is needed.
                        Me.AmbarlarTableAdapter.DeleteQuery(secilidocid)
                        GridView1.DeleteSelectedRows()
                    End If


                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
