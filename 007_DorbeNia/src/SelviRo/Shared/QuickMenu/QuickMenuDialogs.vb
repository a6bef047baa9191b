Imports DorbeNia
Namespace Global.SelviRo.Shared.QuickMenu
Friend NotInheritable Class QuickMenuDialogs

    ''' <summary>
    ''' Private and empty so the class is never instantiated; Confirm is called through the type.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Builds a new modal box on every call and returns True only when the Yes button closed it.
    ''' Escape, Enter and the window's close box all give False. The form and its controls are
    ''' disposed when the Using block ends.
    ''' </summary>
    Public Shared Function Confirm(owner As IWin32Window, title As String, message As String) As Boolean
        Using dialog As New Form() With {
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
            Dim lblMessage As New Label() With {
                .Dock = DockStyle.Fill,
                .Padding = New Padding(24, 24, 24, 12),
                .Font = New Font("Segoe UI", 10.5F),
                .ForeColor = Color.FromArgb(15, 23, 42),
                .TextAlign = ContentAlignment.MiddleLeft,
                .Text = message
            }

            ' The right-to-left flow puts the first-added button, btnNo, at the right edge, with
            ' btnYes to its left.
            Dim panel As New FlowLayoutPanel() With {
                .Dock = DockStyle.Bottom,
                .Height = 60,
                .Padding = New Padding(12),
                .FlowDirection = FlowDirection.RightToLeft,
                .BackColor = Color.FromArgb(248, 250, 252)
            }

            Dim btnNo = QuickMenuUiFactory.CreateActionButton("Xeyr", Color.FromArgb(100, 116, 139), 104)
            btnNo.DialogResult = DialogResult.No
            btnNo.Margin = New Padding(8, 0, 0, 0)

            Dim btnYes = QuickMenuUiFactory.CreateActionButton("Bəli", Color.FromArgb(239, 68, 68), 104)
            btnYes.DialogResult = DialogResult.Yes

            panel.Controls.Add(btnNo)
            panel.Controls.Add(btnYes)
            ' The Fill label is added before the bottom panel, so the panel claims its strip first
            ' and the label fills the rest.
            dialog.Controls.Add(lblMessage)
            dialog.Controls.Add(panel)
            ' Accept and cancel both map to the No button, so a stray Enter or Escape never
            ' confirms.
            dialog.AcceptButton = btnNo
            dialog.CancelButton = btnNo

            Return dialog.ShowDialog(owner) = DialogResult.Yes
        End Using
    End Function

End Class
End Namespace
