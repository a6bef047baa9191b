Imports DevExpress.XtraEditors

Public Class fotoyabax
    ''' <summary>
    ''' Product number, set by the caller before showing the form; Load converts it with CInt.
    ''' </summary>
    Public id As String
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fotoyabax_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' FotoPictureEdit is bound to DataTable1's foto column, so filling the table shows the
            ' photo; a non-numeric id makes CInt throw before any fill.
            DataTable1TableAdapter.FillBy(Setperakende.DataTable1, CInt(id))
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' KeyPreview is on, so Escape reaches the form even while a child control has focus.
    ''' </summary>
    Private Sub fotoyabax_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
