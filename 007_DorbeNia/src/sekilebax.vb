Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class sekilebax
    Private Sub sekilebax_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes the window, and any exception from Close is caught and discarded so the click never
    ''' raises an error.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
