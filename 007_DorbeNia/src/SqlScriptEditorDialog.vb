''' <summary>
''' Resizable modal editor for a script's name and SQL text. The caller constructs it, calls
''' ShowDialog, and on OK reads ScriptName and SqlText. Save keeps the form open until both fields
''' pass validation, while Cancel closes it through its DialogResult.
''' </summary>
Friend NotInheritable Class SqlScriptEditorDialog
    Inherits Form

    Private ReadOnly _nameBox As TextBox
    Private ReadOnly _editor As RichTextBox
    Private Shared ReadOnly PageBackground As Color = Color.FromArgb(244, 247, 252)
    Private Shared ReadOnly PrimaryBlue As Color = Color.FromArgb(38, 103, 230)
    Private Shared ReadOnly DarkText As Color = Color.FromArgb(25, 39, 65)
    Private Shared ReadOnly MutedText As Color = Color.FromArgb(95, 111, 139)

    ''' <summary>
    ''' Trimmed, so surrounding spaces are never part of the name and a whitespace-only name reads
    ''' as empty.
    ''' </summary>
    Public ReadOnly Property ScriptName As String
        Get
            Return _nameBox.Text.Trim()
        End Get
    End Property

    ''' <summary>
    ''' Returned exactly as typed, including leading and trailing whitespace.
    ''' </summary>
    Public ReadOnly Property SqlText As String
        Get
            Return _editor.Text
        End Get
    End Property

    ''' <summary>
    ''' allowNameEditing only toggles the name box's read-only state, its background and where focus
    ''' starts; saving requires a non-blank name either way.
    ''' </summary>
    Public Sub New(dialogTitle As String, initialName As String, initialSql As String, allowNameEditing As Boolean)
        Text = dialogTitle
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.Sizable
        ShowInTaskbar = False
        MinimizeBox = False
        MaximizeBox = True
        KeyPreview = True
        BackColor = PageBackground
        Font = New Font("Segoe UI", 9.5F)
        MinimumSize = New Size(760, 540)

        ' Size comes from the primary screen only, clamped to 760–1120 wide by 540–760 high. A
        ' 1920 by 1040 work area gives 1120 by 760; a 1366 by 728 one gives 1120 by 578.
        Dim workingArea = Screen.PrimaryScreen.WorkingArea
        ClientSize = New Size(Math.Max(760, Math.Min(1120, workingArea.Width - 160)),
                              Math.Max(540, Math.Min(760, workingArea.Height - 150)))

        Dim rootLayout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 4,
            .BackColor = PageBackground,
            .Padding = New Padding(18)
        }
        ' Fixed rows for the header, name and buttons; the editor row takes the remaining height
        ' when the form is resized.
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 64))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 60))

        Dim headerPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(18, 8, 18, 7),
            .Margin = New Padding(0, 0, 0, 8)
        }
        ' A null title falls back to a default heading here, even though the window caption was
        ' set from the raw value.
        Dim titleLabel As New Label With {
            .AutoSize = True,
            .Text = If(dialogTitle, "SQL redaktoru"),
            .Font = New Font("Segoe UI Semibold", 15.0F, FontStyle.Bold),
            .ForeColor = DarkText,
            .Location = New Point(17, 6)
        }
        Dim subtitleLabel As New Label With {
            .AutoSize = True,
            .Text = "Skriptin adını və SQL kodunu aydın şəkildə yazın.",
            .Font = New Font("Segoe UI", 9.0F),
            .ForeColor = MutedText,
            .Location = New Point(19, 37)
        }
        headerPanel.Controls.Add(titleLabel)
        headerPanel.Controls.Add(subtitleLabel)

        Dim metadataPanel As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.White,
            .Padding = New Padding(18, 13, 18, 12),
            .Margin = New Padding(0, 0, 0, 8)
        }
        metadataPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 115))
        metadataPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        metadataPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        Dim nameLabel As New Label With {
            .Dock = DockStyle.Fill,
            .Text = "Skriptin adı",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI Semibold", 10.0F, FontStyle.Bold),
            .ForeColor = DarkText
        }
        ' Read-only with a tinted background when name editing is off; a null initial name starts
        ' as empty text.
        _nameBox = New TextBox With {
            .Dock = DockStyle.Fill,
            .Text = If(initialName, ""),
            .ReadOnly = Not allowNameEditing,
            .Font = New Font("Segoe UI", 11.0F),
            .BorderStyle = BorderStyle.FixedSingle,
            .BackColor = If(allowNameEditing, Color.White, Color.FromArgb(245, 248, 252)),
            .Margin = New Padding(0, 5, 0, 5)
        }
        metadataPanel.Controls.Add(nameLabel, 0, 0)
        metadataPanel.Controls.Add(_nameBox, 1, 0)

        Dim editorPanel As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2,
            .BackColor = Color.White,
            .Padding = New Padding(18, 12, 18, 16),
            .Margin = New Padding(0)
        }
        editorPanel.RowStyles.Add(New RowStyle(SizeType.Absolute, 34))
        editorPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        Dim editorLabel As New Label With {
            .Dock = DockStyle.Fill,
            .Text = "SQL kodu",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI Semibold", 10.5F, FontStyle.Bold),
            .ForeColor = DarkText
        }
        ' Tab inserts a tab character for indentation instead of moving focus. With wrapping off
        ' and both scrollbars shown, long SQL lines stay on one line and scroll horizontally.
        _editor = New RichTextBox With {
            .Dock = DockStyle.Fill,
            .Text = If(initialSql, ""),
            .AcceptsTab = True,
            .DetectUrls = False,
            .WordWrap = False,
            .ScrollBars = RichTextBoxScrollBars.Both,
            .BorderStyle = BorderStyle.FixedSingle,
            .BackColor = Color.FromArgb(252, 253, 255),
            .ForeColor = Color.FromArgb(27, 40, 63),
            .Font = New Font("Consolas", 11.0F)
        }
        editorPanel.Controls.Add(editorLabel, 0, 0)
        editorPanel.Controls.Add(_editor, 0, 1)

        Dim buttonPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = PageBackground,
            .Padding = New Padding(0, 12, 0, 0)
        }
        Dim buttonFlow As New FlowLayoutPanel With {
            .Dock = DockStyle.Right,
            .AutoSize = True,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .BackColor = PageBackground
        }
        ' The save button gets no DialogResult, so clicking it does not close the form by itself;
        ' SaveButton_Click decides whether to close.
        Dim saveButton = CreateButton("Saxla", PrimaryBlue, Color.White, 118)
        Dim cancelDialogButton = CreateButton("Ləğv et", Color.White, DarkText, 104)
        cancelDialogButton.FlatAppearance.BorderColor = Color.FromArgb(201, 210, 224)
        ' Cancel closes the modal form directly with a Cancel result, and as the CancelButton it
        ' also answers Escape.
        cancelDialogButton.DialogResult = DialogResult.Cancel

        AddHandler saveButton.Click, AddressOf SaveButton_Click
        buttonFlow.Controls.Add(saveButton)
        buttonFlow.Controls.Add(cancelDialogButton)
        buttonPanel.Controls.Add(buttonFlow)

        rootLayout.Controls.Add(headerPanel, 0, 0)
        rootLayout.Controls.Add(metadataPanel, 0, 1)
        rootLayout.Controls.Add(editorPanel, 0, 2)
        rootLayout.Controls.Add(buttonPanel, 0, 3)
        Controls.Add(rootLayout)

        ' Enter runs the same validation path as clicking Save.
        AcceptButton = saveButton
        CancelButton = cancelDialogButton
        ' When the name is editable, focus goes to it with its text selected so that typing
        ' replaces it; otherwise focus goes straight into the SQL editor.
        AddHandler Shown, Sub()
                              If allowNameEditing Then
                                  _nameBox.SelectAll()
                                  _nameBox.Focus()
                              Else
                                  _editor.Focus()
                              End If
                          End Sub
    End Sub

    ''' <summary>
    ''' Checks the name first, then the SQL. On a failure it shows an information dialog owned by
    ''' this form, moves focus to the offending field and leaves the form open. Only when both
    ''' fields are non-blank does it set OK and close.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs)
        If String.IsNullOrWhiteSpace(ScriptName) Then
            ModernTaskDialog.ShowInformation(Me, "Skriptin adı boşdur", "Saxlamaq üçün skriptə aydın bir ad yazın.")
            _nameBox.Focus()
            Return
        End If

        If String.IsNullOrWhiteSpace(SqlText) Then
            ModernTaskDialog.ShowInformation(Me, "SQL kodu boşdur", "Saxlamaq üçün əvvəlcə SQL kodunu yazın.")
            _editor.Focus()
            Return
        End If

        DialogResult = DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' The border color equals the fill, so callers that want a visible outline set it afterwards,
    ''' as the cancel button does.
    ''' </summary>
    Private Shared Function CreateButton(text As String,
                                         backColor As Color,
                                         foreColor As Color,
                                         width As Integer) As Button
        Dim createdButton As New Button With {
            .Text = text,
            .Width = width,
            .Height = 40,
            .FlatStyle = FlatStyle.Flat,
            .BackColor = backColor,
            .ForeColor = foreColor,
            .Font = New Font("Segoe UI Semibold", 9.5F, FontStyle.Bold),
            .Cursor = Cursors.Hand,
            .Margin = New Padding(8, 0, 0, 0),
            .UseVisualStyleBackColor = False
        }
        createdButton.FlatAppearance.BorderColor = backColor
        Return createdButton
    End Function

End Class
