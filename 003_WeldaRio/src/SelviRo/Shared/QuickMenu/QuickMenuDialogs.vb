Imports WeldaRio
Namespace Global.SelviRo.Shared.QuickMenu

    ''' <summary>
    ''' Holds only shared members. The private constructor keeps it from being instantiated.
    ''' </summary>
    Friend NotInheritable Class QuickMenuDialogs
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Returns True only when the dialog ends with Yes. Escape, Enter and the close box all
        ''' give something else, so the result is False. Using disposes the form after ShowDialog
        ''' returns.
        ''' </summary>
        Public Shared Function Confirm(owner As IWin32Window, title As String, message As String) As Boolean
            Using dialog As New Form With {
                .Text = title,
                .StartPosition = FormStartPosition.CenterParent,
                .FormBorderStyle = FormBorderStyle.FixedDialog,
                .ClientSize = New Size(470, 174),
                .ShowInTaskbar = False,
                .MinimizeBox = False,
                .MaximizeBox = False,
                .BackColor = Color.White,
                .Font = New Font("Segoe UI", 9.5F)
            }
                Dim messageLabel As New Label With {
                    .Dock = DockStyle.Fill,
                    .Padding = New Padding(24, 24, 24, 12),
                    .Font = New Font("Segoe UI", 10.5F),
                    .ForeColor = Color.FromArgb(15, 23, 42),
                    .TextAlign = ContentAlignment.MiddleLeft,
                    .Text = message
                }

                ' RightToLeft places the first-added cancel button rightmost, with the confirm
                ' button to its left.
                Dim actions As New FlowLayoutPanel With {
                    .Dock = DockStyle.Bottom,
                    .Height = 60,
                    .Padding = New Padding(12),
                    .FlowDirection = FlowDirection.RightToLeft,
                    .BackColor = Color.FromArgb(248, 250, 252)
                }
                Dim cancelButton As Button = QuickMenuUiFactory.CreateActionButton("Xeyr", Color.FromArgb(100, 116, 139), 104)
                cancelButton.DialogResult = DialogResult.No
                cancelButton.Margin = New Padding(8, 0, 0, 0)

                Dim confirmButton As Button = QuickMenuUiFactory.CreateActionButton("Bəli", Color.FromArgb(239, 68, 68), 104)
                confirmButton.DialogResult = DialogResult.Yes

                actions.Controls.Add(cancelButton)
                actions.Controls.Add(confirmButton)
                dialog.Controls.Add(messageLabel)
                dialog.Controls.Add(actions)
                ' Enter and Escape both press "Xeyr", so a Yes answer requires choosing "Bəli"
                ' itself.
                dialog.AcceptButton = cancelButton
                dialog.CancelButton = cancelButton

                Return dialog.ShowDialog(owner) = DialogResult.Yes
            End Using
        End Function

    End Class

End Namespace
