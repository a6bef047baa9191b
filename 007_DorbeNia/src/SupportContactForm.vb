Imports DevExpress.XtraEditors

Partial Public Class SupportContactForm

    ''' <summary>
    ''' Sent as Subject on every request, because the form has no subject field.
    ''' </summary>
    Private Const DefaultSubject As String = "Masaustu tetbiqden mesaj"

    ''' <summary>
    ''' The whole layout is built in code, since the designer part only declares fields. BuildLayout
    ''' must run before PrefillDefaults, which writes to the editors and status label that
    ''' BuildLayout creates.
    ''' </summary>
    Public Sub New()
        Me.Text = "Bizə yazın"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(620, 560)

        BuildLayout()
        PrefillDefaults()
    End Sub

    ''' <summary>
    ''' Root grid rows are the title (auto), a 14-pixel gap, a filling middle row shared by the
    ''' input grid and the thank-you panel, and the footer (auto).
    ''' </summary>
    Private Sub BuildLayout()
        rootPanel = New TableLayoutPanel()
        rootPanel.Dock = DockStyle.Fill
        rootPanel.Padding = New Padding(22)
        rootPanel.BackColor = Color.White
        rootPanel.ColumnCount = 1
        rootPanel.RowCount = 4
        rootPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        rootPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 14))
        rootPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        rootPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        Me.Controls.Add(rootPanel)

        titleLabel = New LabelControl()
        titleLabel.Text = "Dəstək mesajı"
        titleLabel.Appearance.Font = New Font("Segoe UI", 16, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        titleLabel.AutoSizeMode = LabelAutoSizeMode.Vertical
        titleLabel.Dock = DockStyle.Fill
        rootPanel.Controls.Add(titleLabel, 0, 0)

        formPanel = New TableLayoutPanel()
        formPanel.Dock = DockStyle.Fill
        formPanel.ColumnCount = 2
        formPanel.RowCount = 5
        formPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 115))
        formPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))

        ' Rows 0-2 hold name, phone and e-mail at 42 pixels each. Row 3 is a 12-pixel gap, and row
        ' 4 takes the remaining height for the message.
        For i = 0 To 2
            formPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 42))
        Next
        formPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 12))
        formPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        rootPanel.Controls.Add(formPanel, 0, 2)

        fullNameEdit = CreateTextEdit("Adınızı yazın")
        phoneEdit = CreateTextEdit("Telefon nömrəsi")
        emailEdit = CreateTextEdit("E-poçt (istəyə bağlı)")
        messageEdit = New MemoEdit()
        messageEdit.Dock = DockStyle.Fill
        ' Keeps the memo at least 260 pixels tall even when the filling row is shorter.
        messageEdit.MinimumSize = New Size(0, 260)
        messageEdit.Properties.NullValuePrompt = "Problemi və ya istəyinizi yazın..."

        AddField(formPanel, 0, "Ad soyad *", fullNameEdit)
        AddField(formPanel, 1, "Telefon *", phoneEdit)
        AddField(formPanel, 2, "E-poçt", emailEdit)
        ' Row 4, not 3, so the message sits below the gap row.
        AddField(formPanel, 4, "Mesaj *", messageEdit)

        ' Starts hidden and is given the same root row as formPanel. ShowSuccess toggles the two
        ' so that only one is visible.
        successPanel = New TableLayoutPanel()
        successPanel.Dock = DockStyle.Fill
        successPanel.Visible = False
        successPanel.ColumnCount = 1
        successPanel.RowCount = 3
        successPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 45))
        successPanel.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        successPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 55))
        rootPanel.Controls.Add(successPanel, 0, 2)

        Dim messageLabel As New LabelControl()
        messageLabel.Text = "Təşəkkür edirik." & Environment.NewLine &
                            "Mesajınız göndərildi. Ən qısa zamanda sizinlə əlaqə yaradılacaq."
        messageLabel.Appearance.Font = New Font("Segoe UI", 13, FontStyle.Bold)
        messageLabel.Appearance.ForeColor = Color.FromArgb(22, 101, 52)
        messageLabel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        messageLabel.AutoSizeMode = LabelAutoSizeMode.Vertical
        messageLabel.Dock = DockStyle.Fill
        successPanel.Controls.Add(messageLabel, 0, 1)

        Dim footerPanel As New TableLayoutPanel()
        footerPanel.Dock = DockStyle.Fill
        footerPanel.ColumnCount = 2
        footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        rootPanel.Controls.Add(footerPanel, 0, 3)

        statusLabel = New LabelControl()
        statusLabel.AutoSizeMode = LabelAutoSizeMode.Vertical
        statusLabel.Appearance.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        statusLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        statusLabel.Dock = DockStyle.Fill
        footerPanel.Controls.Add(statusLabel, 0, 0)

        Dim buttonPanel As New FlowLayoutPanel()
        ' Right-to-left flow puts the first control added, sendButton, at the right edge, with
        ' closeButton to its left.
        buttonPanel.FlowDirection = FlowDirection.RightToLeft
        buttonPanel.AutoSize = True
        buttonPanel.WrapContents = False
        buttonPanel.Dock = DockStyle.Fill
        footerPanel.Controls.Add(buttonPanel, 1, 0)

        sendButton = New SimpleButton()
        sendButton.Text = "Göndər"
        sendButton.Width = 120
        sendButton.Height = 34
        AddHandler sendButton.Click, AddressOf SendButton_Click

        closeButton = New SimpleButton()
        closeButton.Text = "Bağla"
        closeButton.Width = 100
        closeButton.Height = 34
        ' With DialogResult set, a click closes the form when it is shown with ShowDialog. SetBusy
        ' disables the button while a send runs.
        closeButton.DialogResult = DialogResult.Cancel

        buttonPanel.Controls.Add(sendButton)
        buttonPanel.Controls.Add(closeButton)

        ' Maps Enter to send and Esc to close. ShowSuccess later moves AcceptButton to
        ' closeButton.
        Me.AcceptButton = sendButton
        Me.CancelButton = closeButton
    End Sub

    Private Shared Function CreateTextEdit(prompt As String) As TextEdit
        Dim editor As New TextEdit()
        editor.Dock = DockStyle.Fill
        ' Turning AutoHeight off lets the editor take a height other than the one derived from its
        ' font.
        editor.Properties.AutoHeight = False
        editor.Properties.NullValuePrompt = prompt
        editor.Height = 28
        Return editor
    End Function

    Private Shared Sub AddField(parent As TableLayoutPanel, rowIndex As Integer, caption As String, editor As Control)
        Dim label As New LabelControl()
        label.Text = caption
        label.Dock = DockStyle.Fill
        label.Appearance.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(51, 65, 85)
        label.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        parent.Controls.Add(label, 0, rowIndex)
        parent.Controls.Add(editor, 1, rowIndex)
    End Sub

    ''' <summary>
    ''' Clears the three text editors and shows the required-field hint; the memo is left as it was
    ''' created.
    ''' </summary>
    Private Sub PrefillDefaults()
        fullNameEdit.Text = ""
        phoneEdit.Text = ""
        emailEdit.Text = ""
        statusLabel.Text = "Ad, telefon və mesaj məcburidir."
        fullNameEdit.Focus()
    End Sub

    ''' <summary>
    ''' Checks run in the order name, phone, message, e-mail, and the first failure throws, so only
    ''' one problem is reported at a time. Each value is trimmed first, so a phone of three spaces
    ''' counts as empty. For example, the message "  abc  " trims to length 3 and is rejected, while
    ''' "abcde" passes.
    ''' </summary>
    Private Function BuildRequest() As SupportContactRequest
        Dim fullName = If(fullNameEdit.Text, "").Trim()
        If fullName.Length = 0 Then Throw New InvalidOperationException("Ad soyad məcburidir.")

        Dim phone = If(phoneEdit.Text, "").Trim()
        If phone.Length = 0 Then Throw New InvalidOperationException("Telefon məcburidir.")

        Dim rawMessage = If(messageEdit.Text, "").Trim()
        If rawMessage.Length < 5 Then Throw New InvalidOperationException("Mesaj ən azı 5 simvol olmalıdır.")

        Dim email = If(emailEdit.Text, "").Trim()
        If email.Length > 0 AndAlso Not email.Contains("@") Then
            Throw New InvalidOperationException("E-poçt düzgün yazılmalıdır.")
        End If

        ' Email goes through Clean, so an empty field becomes Nothing and is serialized as JSON
        ' null rather than an empty string. Message is the user's text with the footer appended.
        Return New SupportContactRequest With {
            .FullName = fullName,
            .Phone = phone,
            .Email = Clean(email),
            .Subject = DefaultSubject,
            .Message = BuildMessageBody(rawMessage)
        }
    End Function

    Private Shared Function Clean(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return Nothing
        Return value.Trim()
    End Function

    ''' <summary>
    ''' Appends a footer after a blank line and a separator: a source line, the computer name, and a
    ''' version line only when versiya is non-blank. For example, "Printer stuck" becomes five
    ''' entries, or six with a version, joined by Environment.NewLine.
    ''' </summary>
    Private Shared Function BuildMessageBody(rawMessage As String) As String
        Dim lines As New List(Of String)
        lines.Add(rawMessage)
        lines.Add("")
        lines.Add("---")
        lines.Add("Mənbə: SelviRo masaüstü tətbiq")
        lines.Add("Kompüter: " & Environment.MachineName)
        ' Any failure reading the setting is swallowed, so the message is still built, just
        ' without the version line.
        Try
            If Not String.IsNullOrWhiteSpace(My.Settings.versiya) Then
                lines.Add("Versiya: " & My.Settings.versiya.Trim())
            End If
        Catch
        End Try
        Return String.Join(Environment.NewLine, lines)
    End Function

    ''' <summary>
    ''' Disables both buttons during a send, so a send cannot start twice and the dialog cannot be
    ''' closed mid-request.
    ''' </summary>
    Private Sub SetBusy(isBusy As Boolean)
        sendButton.Enabled = Not isBusy
        closeButton.Enabled = Not isBusy
        Me.UseWaitCursor = isBusy
    End Sub

    ''' <summary>
    ''' Uses red for errors and green otherwise. The text is whatever the caller passes, including
    ''' exception messages.
    ''' </summary>
    Private Sub ShowStatus(message As String, isError As Boolean)
        statusLabel.Text = message
        statusLabel.Appearance.ForeColor = If(isError, Color.FromArgb(220, 38, 38), Color.FromArgb(22, 101, 52))
    End Sub

    ''' <summary>
    ''' Swaps the input grid for the thank-you panel and leaves Close as the only visible button,
    ''' with Enter bound to it.
    ''' </summary>
    Private Sub ShowSuccess()
        titleLabel.Text = "Mesaj göndərildi"
        formPanel.Visible = False
        successPanel.Visible = True
        statusLabel.Text = ""
        ' SetBusy(False) runs after this in SendMessageAsync's Finally and re-enables sendButton,
        ' but the button stays hidden.
        sendButton.Visible = False
        closeButton.Enabled = True
        closeButton.Focus()
        Me.AcceptButton = closeButton
    End Sub

    ''' <summary>
    ''' Async Sub fits the event signature. SendMessageAsync catches its own exceptions, so none
    ''' escape here.
    ''' </summary>
    Private Async Sub SendButton_Click(sender As Object, e As EventArgs)
        Await SendMessageAsync()
    End Sub

    ''' <summary>
    ''' Validation errors are shown without entering the busy state, and only a request that was
    ''' built goes to the service.
    ''' </summary>
    Private Async Function SendMessageAsync() As Task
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
            ' The await resumes on the UI thread, so ShowSuccess and ShowStatus can touch
            ' controls. The client's validation errors and HTTP failures land in the Catch below.
            Await SupportContactClient.SendAsync(request)
            ShowSuccess()
        Catch ex As Exception
            ShowStatus(ex.Message, True)
        Finally
            ' Always restores the buttons and the cursor, whether the send succeeded, failed or
            ' timed out.
            SetBusy(False)
        End Try
    End Function

End Class
