Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class istifadeciforum
    Private Sub YeniİstifadəçiToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub istifadeciforum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Shows the saved multiuser setting in the checkbox when the form opens. If reading it
            ' fails, the empty Catch leaves the checkbox at its designer default.
            CheckEdit2.EditValue = My.Settings.multiuser
        Catch ex As Exception

        End Try
       
    End Sub

    Private Sub istifadeciforum_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Writes the checkbox state back on close, and Save persists it so the choice is still
            ' there the next time the program starts.
            My.Settings.multiuser = CBool(CheckEdit2.EditValue)
            My.Settings.Save()
        Catch ex As Exception

        End Try
       
    End Sub
End Class
