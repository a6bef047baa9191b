Imports System.Drawing
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

''' <summary>
''' Collects a support message in a modal dialog whose whole layout is built in code into the fields
''' declared in the partial class. ShowIfOnlineAsync is the entry point: it opens the dialog only
''' after an internet check passes. Pressing Send runs BuildRequest, which validates by throwing, so
''' the first failing rule becomes the status text. A valid request is passed to
''' SupportContactClient.SendAsync while SetBusy locks the buttons. On success, ShowSuccess swaps
''' the form panel for the thank-you panel, which shares the same grid cell.
''' </summary>
Public Class SupportContactForm

    ''' <summary>
    ''' Every request carries this same subject; the user never enters one.
    ''' </summary>
    Private Const DefaultSubject As String = "Kassa tətbiqindən mesaj"

    Public Sub New()
        Text = "Bizə yazın"
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.FixedDialog
        MinimizeBox = False
        MaximizeBox = False
        ShowInTaskbar = False
        IconOptions.ShowIcon = False
        ClientSize = New Size(620, 560)

        ' BuildLayout must run here, before the form is shown, because the Shown handler it
        ' attaches focuses fullNameEdit.
        BuildLayout()
    End Sub

    Private Sub BuildLayout()
        rootPanel = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(24),
            .BackColor = Color.White,
            .ColumnCount = 1,
            .RowCount = 4
        }
        ' The root rows are the title (auto), a 14-pixel gap, the content that takes all remaining
        ' height, and the action bar (auto).
        rootPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        rootPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 14))
        rootPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        rootPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        Controls.Add(rootPanel)

        titleLabel = New LabelControl() With {
            .Text = "Dəstək mesajı",
            .AutoSizeMode = LabelAutoSizeMode.Vertical,
            .Dock = DockStyle.Fill
        }
        titleLabel.Appearance.Font = New Font("Segoe UI", 16, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        rootPanel.Controls.Add(titleLabel, 0, 0)

        formPanel = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 5
        }
        formPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 115))
        formPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        ' Rows 0 to 2 hold the single-line editors at 42 pixels each, row 3 is a 12-pixel gap, and
        ' row 4 takes the rest of the height for the message memo.
        For rowIndex As Integer = 0 To 2
            formPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 42))
        Next
        formPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 12))
        formPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        rootPanel.Controls.Add(formPanel, 0, 2)

        fullNameEdit = CreateTextEdit("Adınızı yazın")
        phoneEdit = CreateTextEdit("Telefon nömrəsi")
        emailEdit = CreateTextEdit("E-poçt (istəyə bağlı)")
        messageEdit = New MemoEdit() With {
            .Dock = DockStyle.Fill,
            .MinimumSize = New Size(0, 260)
        }
        messageEdit.Properties.NullValuePrompt = "Problemi və ya istəyinizi ətraflı yazın..."

        AddField(formPanel, 0, "Ad soyad *", fullNameEdit)
        AddField(formPanel, 1, "Telefon *", phoneEdit)
        AddField(formPanel, 2, "E-poçt", emailEdit)
        ' The message goes to row 4, which leaves row 3 empty as the spacer.
        AddField(formPanel, 4, "Mesaj *", messageEdit)

        successPanel = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .Visible = False,
            .ColumnCount = 1,
            .RowCount = 3
        }
        ' The 45/55 split centers the auto-sized label vertically, slightly above the middle.
        successPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 45))
        successPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        successPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 55))
        ' successPanel occupies cell (0, 2), the same cell as formPanel, and starts hidden;
        ' ShowSuccess swaps their Visible flags so only one shows at a time.
        rootPanel.Controls.Add(successPanel, 0, 2)

        Dim successLabel As New LabelControl() With {
            .Text = "Təşəkkür edirik." & Environment.NewLine &
                "Mesajınız göndərildi. Ən qısa zamanda sizinlə əlaqə yaradılacaq.",
            .AutoSizeMode = LabelAutoSizeMode.Vertical,
            .Dock = DockStyle.Fill
        }
        successLabel.Appearance.Font = New Font("Segoe UI", 13, FontStyle.Bold)
        successLabel.Appearance.ForeColor = Color.FromArgb(22, 101, 52)
        successLabel.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        successPanel.Controls.Add(successLabel, 0, 1)

        Dim actionPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2
        }
        actionPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        actionPanel.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        rootPanel.Controls.Add(actionPanel, 0, 3)

        statusLabel = New LabelControl() With {
            .AutoSizeMode = LabelAutoSizeMode.Vertical,
            .Dock = DockStyle.Fill
        }
        statusLabel.Appearance.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        statusLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        statusLabel.Text = "Ad, telefon və mesaj məcburidir."
        actionPanel.Controls.Add(statusLabel, 0, 0)

        ' With RightToLeft flow, the first button added, sendButton, sits at the far right, and
        ' closeButton appears to its left.
        Dim buttonsPanel As New FlowLayoutPanel() With {
            .FlowDirection = FlowDirection.RightToLeft,
            .AutoSize = True,
            .WrapContents = False,
            .Dock = DockStyle.Fill
        }
        actionPanel.Controls.Add(buttonsPanel, 1, 0)

        sendButton = New SimpleButton() With {
            .Text = "Göndər",
            .Width = 120,
            .Height = 36
        }
        ' Because DialogResult is Cancel, clicking this button closes the modal dialog without a
        ' handler; CancelButton below also maps Escape to it.
        closeButton = New SimpleButton() With {
            .Text = "Bağla",
            .Width = 100,
            .Height = 36,
            .DialogResult = DialogResult.Cancel
        }

        AddHandler sendButton.Click, AddressOf SendButton_Click
        buttonsPanel.Controls.Add(sendButton)
        buttonsPanel.Controls.Add(closeButton)

        ' Enter sends until ShowSuccess moves AcceptButton to closeButton.
        AcceptButton = sendButton
        CancelButton = closeButton

        AddHandler Shown, Sub() fullNameEdit.Focus()
    End Sub

    Private Shared Function CreateTextEdit(prompt As String) As TextEdit
        Dim editor As New TextEdit() With {
            .Dock = DockStyle.Fill,
            .Height = 28
        }
        ' With AutoHeight off, the editor takes the height of its docked 42-pixel cell instead of
        ' a font-based height.
        editor.Properties.AutoHeight = False
        editor.Properties.NullValuePrompt = prompt
        Return editor
    End Function

    ''' <summary>
    ''' The editor is typed as Control so that both TextEdit and MemoEdit can be placed with one
    ''' routine.
    ''' </summary>
    Private Shared Sub AddField(parent As TableLayoutPanel, rowIndex As Integer, caption As String, editor As System.Windows.Forms.Control)
        Dim label As New LabelControl() With {
            .Text = caption,
            .Dock = DockStyle.Fill
        }
        label.Appearance.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(51, 65, 85)
        label.Appearance.TextOptions.VAlignment = VertAlignment.Center

        parent.Controls.Add(label, 0, rowIndex)
        parent.Controls.Add(editor, 1, rowIndex)
    End Sub

    ''' <summary>
    ''' Validates the input by throwing InvalidOperationException, and only the first failing check
    ''' is reported. For example, a name of "  Ali " is trimmed to "Ali", a message of "ok" has
    ''' length 2 and is rejected, and an e-mail of "a" is rejected because it has no @.
    ''' </summary>
    Private Function BuildRequest() As SupportContactRequest
        ' If(…, "") turns a null Text into an empty string, so the Trim and Length checks cannot
        ' fail on null.
        Dim fullName = If(fullNameEdit.Text, "").Trim()
        Dim phone = If(phoneEdit.Text, "").Trim()
        Dim email = If(emailEdit.Text, "").Trim()
        Dim message = If(messageEdit.Text, "").Trim()

        If fullName.Length = 0 Then Throw New InvalidOperationException("Ad soyad məcburidir.")
        If phone.Length = 0 Then Throw New InvalidOperationException("Telefon məcburidir.")
        If message.Length < 5 Then Throw New InvalidOperationException("Mesaj ən azı 5 simvol olmalıdır.")
        If email.Length > 0 AndAlso Not email.Contains("@") Then Throw New InvalidOperationException("E-poçt düzgün yazılmalıdır.")

        Return New SupportContactRequest() With {
            .FullName = fullName,
            .Phone = phone,
            .Email = If(email.Length = 0, Nothing, email),
            .Subject = DefaultSubject,
            .Message = BuildMessageBody(message)
        }
    End Function

    ''' <summary>
    ''' Appends a footer after the user's text: a blank line, a "---" separator, the source line and
    ''' the machine name, then the version line only when the setting is non-blank, all joined with
    ''' Environment.NewLine.
    ''' </summary>
    Private Shared Function BuildMessageBody(rawMessage As String) As String
        Dim builder As New List(Of String) From {
            rawMessage,
            "",
            "---",
            "Mənbə: SelviRo Kassa",
            "Kompüter: " & Environment.MachineName
        }
        ' Any failure while reading the setting is swallowed, so the message is still sent, just
        ' without a version line.
        Try
            If Not String.IsNullOrWhiteSpace(My.Settings.versiya) Then
                builder.Add("Versiya: " & My.Settings.versiya.Trim())
            End If
        Catch
        End Try
        Return String.Join(Environment.NewLine, builder)
    End Function

    ''' <summary>
    ''' Disabling both buttons prevents a second send and prevents closing the dialog while
    ''' SendAsync is still awaited.
    ''' </summary>
    Private Sub SetBusy(isBusy As Boolean)
        sendButton.Enabled = Not isBusy
        closeButton.Enabled = Not isBusy
        UseWaitCursor = isBusy
    End Sub

    Private Sub ShowStatus(message As String, isError As Boolean)
        statusLabel.Text = message
        statusLabel.Appearance.ForeColor = If(isError, Color.FromArgb(220, 38, 38), Color.FromArgb(22, 101, 52))
    End Sub

    ''' <summary>
    ''' SetBusy(False) runs after this in the Finally block and re-enables sendButton, but hiding it
    ''' here keeps a sent message from being sent again.
    ''' </summary>
    Private Sub ShowSuccess()
        titleLabel.Text = "Mesaj göndərildi"
        formPanel.Visible = False
        successPanel.Visible = True
        statusLabel.Text = ""
        sendButton.Visible = False
        closeButton.Enabled = True
        closeButton.Focus()
        AcceptButton = closeButton
    End Sub

    ''' <summary>
    ''' When the check reports no access, a warning is shown and no dialog opens. Otherwise the
    ''' Using block disposes the form once the modal ShowDialog returns.
    ''' </summary>
    Public Shared Async Function ShowIfOnlineAsync(owner As IWin32Window) As Task
        If Not Await SupportContactClient.HasInternetAccessAsync(CancellationToken.None) Then
            XtraMessageBox.Show("İnternet bağlantısı yoxdur. Bizə yazmaq üçün əvvəlcə internet bağlantısını yoxlayın.", "Bizə yazın", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Using form As New SupportContactForm()
            form.ShowDialog(owner)
        End Using
    End Function

    ''' <summary>
    ''' Every exception is caught inside this Async Sub handler, so none escapes to the message
    ''' loop. A validation failure returns before SetBusy, so the form stays editable.
    ''' </summary>
    Private Async Sub SendButton_Click(sender As Object, e As EventArgs)
        Dim request As SupportContactRequest
        Try
            request = BuildRequest()
        Catch ex As Exception
            ShowStatus(ex.Message, True)
            Return
        End Try

        SetBusy(True)
        ShowStatus("Mesaj göndərilir...", False)
        Try
            ' CancellationToken.None means the send cannot be cancelled from this dialog, and the
            ' close button stays disabled until it finishes.
            Await SupportContactClient.SendAsync(request, CancellationToken.None)
            ShowSuccess()
        Catch ex As Exception
            ' On failure, the entered fields are kept and the buttons are re-enabled in Finally,
            ' so the user can retry.
            ShowStatus(ex.Message, True)
        Finally
            SetBusy(False)
        End Try
    End Sub
End Class
