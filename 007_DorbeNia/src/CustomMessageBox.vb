''' <summary>
''' The confirmation box: CustomMessageError's dark borderless window with "Bəli" / "Xeyr" instead
''' of a single OK. Show returns DialogResult.Yes or No (Cancel when closed with X).
''' </summary>
Public Class CustomMessageBox
    Inherits CustomMessageError

    Private Sub New(message As String)
        MyBase.New(message)
        Dim yesButton = Controls.OfType(Of Button)().First(Function(b) b.Text = "Ok")
        yesButton.Text = "Bəli"
        yesButton.DialogResult = DialogResult.Yes
        Dim noButton As New Button With {
            .Size = yesButton.Size,
            .Text = "Xeyr",
            .DialogResult = DialogResult.No,
            .BackColor = Color.FromArgb(90, 90, 94),
            .ForeColor = Color.White,
            .FlatStyle = FlatStyle.Flat,
            .Cursor = Cursors.Hand
        }
        noButton.FlatAppearance.BorderSize = 0
        yesButton.Left = ClientSize.Width \ 2 - yesButton.Width - 5
        noButton.Location = New Point(ClientSize.Width \ 2 + 5, yesButton.Top)
        Controls.Add(noButton)
    End Sub

    Public Shared Shadows Function Show(message As String) As DialogResult
        Using box As New CustomMessageBox(message)
            Return box.ShowDialog()
        End Using
    End Function
End Class
