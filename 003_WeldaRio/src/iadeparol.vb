' Checks a typed password against the Silinmeparol table and then either reports success to a
' caller or opens qaytarmamenu. ShowAuthorizationDialog puts the form in authorization-only mode,
' shows it modally, and returns True only when gonder accepted the password and closed the form
' with OK. Enter or btnhesabat runs gonder, and Escape or Guna2TileButton1 closes the form.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Public Class iadeparol
    Inherits XtraForm
    ''' <summary>
    ''' Set only while ShowAuthorizationDialog runs, and decides what a successful check does.
    ''' </summary>
    Private _authorizationOnly As Boolean
    Private _authorizationSucceeded As Boolean

    Public ReadOnly Property AuthorizationSucceeded As Boolean
        Get
            Return _authorizationSucceeded
        End Get
    End Property

    Public Function ShowAuthorizationDialog(owner As IWin32Window) As Boolean
        _authorizationOnly = True
        ' Reset before showing, so an earlier success cannot carry over into this call.
        _authorizationSucceeded = False
        TextEdit1.Text = String.Empty
        Try
            Return ShowDialog(owner) = DialogResult.OK AndAlso AuthorizationSucceeded
        Finally
            ' Restores normal mode and clears the text, so a reused form keeps neither the mode
            ' nor the password.
            _authorizationOnly = False
            TextEdit1.Text = String.Empty
        End Try
    End Function
    Public Sub gonder()

        Try
            If TextEdit1.Text = "" Then
                Exit Sub
            Else
                Dim givensifre As String = TextEdit1.Text.Trim
                Dim dogrulandi As Boolean = False

                Dim parolsay As Integer = 0
                ' Fill returns the number of rows loaded for the entered value.
                parolsay = SilinmeparolTableAdapter.Fill(Setperakende.Silinmeparol, CStr(TextEdit1.EditValue))

                ' Only exactly one matching row counts as success, so 0 or 2 rows fail.
                If parolsay = 1 Then
                    dogrulandi = True
                End If

                If dogrulandi Then
                    If _authorizationOnly Then
                        _authorizationSucceeded = True
                        DialogResult = DialogResult.OK
                        Close()
                    Else
                        qaytarmamenu.ShowDialog()
                        qaytarmamenu.Dispose()
                        Me.Close()
                    End If
                Else
                    ' A wrong password clears the field for retry without any message.
                    TextEdit1.Text = ""
                    TextEdit1.Focus()
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                gonder()
            ElseIf e.KeyCode = Keys.Escape Then
                ' Closing here leaves DialogResult not OK, so ShowAuthorizationDialog returns
                ' False.
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnhesabat_Click(sender As Object, e As EventArgs) Handles btnhesabat.Click
        Try
            gonder()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Guna2TileButton1_Click(sender As Object, e As EventArgs) Handles Guna2TileButton1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
