' A password gate in front of another window. The typed text is counted against the silparol
' column of Silinmeparol. A match hides this dialog, shows silmeemaliyati modally, disposes it and
' then closes this dialog. A miss clears the field and keeps the dialog open for another try.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' Asks for a deletion password (dbo.Silinmeparol, kept in "Şifrələr") before the SQL tasks and
''' bulk price window (silmeemaliyati) opens.
''' </summary>
Public Class tapsiriqparol
    Inherits XtraForm

    Friend WithEvents TextEdit1 As New TextEdit() With {.Location = New Point(20, 36), .Size = New Size(260, 20)}
    Friend WithEvents SimpleButton1 As New SimpleButton() With {.Text = "Daxil ol", .Location = New Point(118, 70), .Size = New Size(78, 26)}
    Friend WithEvents SimpleButton2 As New SimpleButton() With {.Text = "Çıxış", .Location = New Point(202, 70), .Size = New Size(78, 26), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Tapşırıqlar"
        ClientSize = New Size(300, 110)
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        TextEdit1.Properties.PasswordChar = "*"c
        Controls.Add(New Label() With {.Text = "Şifrə :", .Location = New Point(18, 16), .AutoSize = True})
        Controls.AddRange(New Control() {TextEdit1, SimpleButton1, SimpleButton2})
        ' Enter in the password box clicks SimpleButton1 and Escape clicks SimpleButton2, which
        ' closes with Cancel.
        AcceptButton = SimpleButton1
        CancelButton = SimpleButton2
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim accepted As Boolean
            ' Both the connection and the command are disposed at End Using, so the connection is
            ' closed before any other window opens.
            Using connection As New SqlConnection(My.Settings.datamagazaConnectionString),
                  command As New SqlCommand("SELECT COUNT(*) FROM Silinmeparol WHERE silparol = @parol", connection)
                ' The typed text is sent as a parameter value rather than joined into the SQL
                ' text.
                command.Parameters.AddWithValue("@parol", TextEdit1.Text)
                connection.Open()
                ' Any count above zero is accepted, so two matching rows (count 2) pass the same
                ' as one.
                accepted = CInt(command.ExecuteScalar()) > 0
            End Using
            If Not accepted Then
                XtraMessageBox.Show("Şifrə yanlışdır")
                TextEdit1.Text = ""
                Exit Sub
            End If
            ' Hiding first leaves only the tasks window on screen. Disposing the default instance
            ' means the next opening builds a fresh silmeemaliyati.
            Hide()
            silmeemaliyati.ShowDialog()
            silmeemaliyati.Dispose()
            Close()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
