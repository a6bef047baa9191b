Imports System.Drawing.Drawing2D

''' <summary>
''' Borderless, rounded modal dialog used both for one-button messages and for two-button
''' confirmations. Its constructor is private, so instances come only from Confirm and the Show
''' helpers, which build, show and dispose it in one call. The kind sets the accent color, the soft
''' icon background and the icon glyph. The isConfirmation flag decides which buttons exist and what
''' result closing or Escape produces.
''' </summary>
Friend NotInheritable Class ModernTaskDialog
    Inherits Form

    ''' <summary>
    ''' Set once from the kind and reused for the accent strip, the icon's text color, and the
    ''' primary button's fill and border.
    ''' </summary>
    Private ReadOnly _accentColor As Color
    ''' <summary>
    ''' Read by the close-button and Escape handlers after construction, so dismissing a
    ''' confirmation yields Cancel while dismissing a plain message yields OK.
    ''' </summary>
    Private ReadOnly _isConfirmation As Boolean
    Private ReadOnly _primaryButton As Button
    ''' <summary>
    ''' Stays Nothing for plain messages; the Shown handler tests it to decide where focus starts.
    ''' </summary>
    Private ReadOnly _secondaryButton As Button

    Private Sub New(owner As IWin32Window,
                    title As String,
                    message As String,
                    kind As ModernTaskDialogKind,
                    isConfirmation As Boolean,
                    primaryText As String,
                    secondaryText As String)
        _accentColor = ResolveAccentColor(kind)
        _isConfirmation = isConfirmation

        ' Sizes are clamped to the work area of the monitor the owner sits on, or of the primary
        ' screen when that cannot be resolved.
        Dim screenBounds = ResolveWorkingArea(owner)
        ' Width stays between 500 and 680. A 1920-pixel work area gives Min(680, 1840) = 680,
        ' while a 560-pixel one gives Min(680, 480) = 480, which is raised to 500.
        Dim dialogWidth = Math.Max(500, Math.Min(680, screenBounds.Width - 80))
        Dim messageFont As New Font("Segoe UI", 10.5F, FontStyle.Regular)
        ' The message is measured at the width the text box will get (dialog width minus 104 for
        ' padding) so that the word wrapping matches the measurement; a null message is measured
        ' as empty.
        Dim measuredMessage = TextRenderer.MeasureText(If(message, ""), messageFont, New Size(dialogWidth - 104, Integer.MaxValue), TextFormatFlags.TextBoxControl Or TextFormatFlags.WordBreak)
        ' Height follows the wrapped text plus 190 for header, footer and padding, clamped to
        ' 270–560. For example, 60 pixels of text gives 250, which is raised to 270; 500 pixels
        ' gives 690, which is cut to 560, and the read-only text box then scrolls.
        Dim dialogHeight = Math.Max(270, Math.Min(560, measuredMessage.Height + 190))

        Text = title
        StartPosition = FormStartPosition.CenterParent
        FormBorderStyle = FormBorderStyle.None
        ShowInTaskbar = False
        MinimizeBox = False
        MaximizeBox = False
        ' Lets the form's KeyDown handler see Escape before the focused child control does.
        KeyPreview = True
        BackColor = Color.White
        Font = New Font("Segoe UI", 9.5F)
        ClientSize = New Size(dialogWidth, dialogHeight)
        MinimumSize = New Size(500, 270)
        ' Never below the minimum size, even on a very small work area; otherwise 40 pixels short
        ' of the screen in each direction.
        MaximumSize = New Size(Math.Max(500, screenBounds.Width - 40), Math.Max(270, screenBounds.Height - 40))

        ' The form's one-pixel padding keeps the layout panel off the edge, so the border drawn in
        ' OnPaint stays visible.
        Padding = New Padding(1)
        Dim rootLayout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .BackColor = Color.White,
            .Padding = New Padding(0)
        }
        ' Fixed header and footer rows; the middle row takes all remaining height for the message.
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 76))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72))

        Dim headerPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(22, 13, 16, 8)
        }
        Dim accentLine As New Panel With {
            .Dock = DockStyle.Left,
            .Width = 6,
            .BackColor = _accentColor
        }
        Dim iconLabel As New Label With {
            .Size = New Size(42, 42),
            .Location = New Point(24, 16),
            .Text = ResolveIcon(kind),
            .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font("Segoe UI Semibold", 17.0F, FontStyle.Bold),
            .ForeColor = _accentColor,
            .BackColor = ResolveSoftColor(kind)
        }
        Dim titleLabel As New Label With {
            .AutoSize = False,
            .Height = 46,
            .Location = New Point(80, 14),
            .Text = If(title, "Məlumat"),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True,
            .Font = New Font("Segoe UI Semibold", 14.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(25, 39, 65)
        }
        ' Placed from the computed width and anchored right so it follows later resizes; with a
        ' width of 680 it sits at x = 632.
        Dim closeButton As New Button With {
            .Anchor = AnchorStyles.Top Or AnchorStyles.Right,
            .Size = New Size(36, 34),
            .Location = New Point(dialogWidth - 48, 10),
            .Text = "×",
            .Font = New Font("Segoe UI", 14.0F),
            .FlatStyle = FlatStyle.Flat,
            .BackColor = Color.White,
            .ForeColor = Color.FromArgb(95, 111, 139),
            .Cursor = Cursors.Hand,
            .TabStop = False
        }
        closeButton.FlatAppearance.BorderSize = 0
        ' Stretches the title up to the close button. With a width of 680 the label is 680 - 80 -
        ' 64 = 536 pixels wide, and longer titles end in an ellipsis.
        titleLabel.Width = dialogWidth - titleLabel.Left - 64

        AddHandler closeButton.Click, Sub()
                                          ' Closing from the header never counts as confirmation.
                                          DialogResult = If(_isConfirmation, DialogResult.Cancel, DialogResult.OK)
                                          Close()
                                      End Sub

        headerPanel.Controls.Add(titleLabel)
        headerPanel.Controls.Add(iconLabel)
        headerPanel.Controls.Add(closeButton)
        headerPanel.Controls.Add(accentLine)

        Dim bodyPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(30, 8, 30, 12)
        }
        ' A read-only RichTextBox rather than a label, so long messages scroll vertically and
        ' their text can be selected.
        Dim messageTextBox As New RichTextBox With {
            .Dock = DockStyle.Fill,
            .ReadOnly = True,
            .BorderStyle = BorderStyle.None,
            .BackColor = Color.White,
            .ForeColor = Color.FromArgb(42, 53, 75),
            .Font = messageFont,
            .Text = If(message, ""),
            .DetectUrls = False,
            .WordWrap = True,
            .ScrollBars = RichTextBoxScrollBars.Vertical,
            .TabStop = False
        }
        bodyPanel.Controls.Add(messageTextBox)

        Dim footerPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(246, 249, 253),
            .Padding = New Padding(20, 15, 20, 13)
        }
        ' Right-to-left flow places the first button added, the primary one, at the far right,
        ' with the secondary to its left.
        Dim buttonPanel As New FlowLayoutPanel With {
            .Dock = DockStyle.Right,
            .AutoSize = True,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .BackColor = footerPanel.BackColor,
            .Padding = New Padding(0)
        }

        ' Blank button text falls back to default captions. A confirmation's primary button
        ' returns Yes and a message's returns OK; the button's DialogResult closes the modal form
        ' on click.
        _primaryButton = CreateDialogButton(If(String.IsNullOrWhiteSpace(primaryText), If(isConfirmation, "Təsdiq et", "Bağla"), primaryText),
                                            _accentColor,
                                            Color.White,
                                            If(isConfirmation, DialogResult.Yes, DialogResult.OK))
        buttonPanel.Controls.Add(_primaryButton)

        If isConfirmation Then
            _secondaryButton = CreateDialogButton(If(String.IsNullOrWhiteSpace(secondaryText), "Ləğv et", secondaryText),
                                                  Color.White,
                                                  Color.FromArgb(42, 53, 75),
                                                  DialogResult.Cancel)
            _secondaryButton.FlatAppearance.BorderColor = Color.FromArgb(201, 210, 224)
            buttonPanel.Controls.Add(_secondaryButton)
            ' In a confirmation, Escape is also routed to this button through CancelButton. Plain
            ' messages have no CancelButton and rely on the KeyDown handler instead.
            CancelButton = _secondaryButton
        End If

        AcceptButton = _primaryButton
        footerPanel.Controls.Add(buttonPanel)

        rootLayout.Controls.Add(headerPanel, 0, 0)
        rootLayout.Controls.Add(bodyPanel, 0, 1)
        rootLayout.Controls.Add(footerPanel, 0, 2)
        Controls.Add(rootLayout)

        ' Focus is set once the form appears; in a confirmation it starts on the secondary button
        ' rather than on the one that confirms.
        AddHandler Shown, Sub()
                              If _secondaryButton IsNot Nothing Then
                                  _secondaryButton.Focus()
                              Else
                                  _primaryButton.Focus()
                              End If
                          End Sub

        AddHandler KeyDown, Sub(sender, e)
                                If e.KeyCode = Keys.Escape Then
                                    ' Uses the same result mapping as the close button, so Escape
                                    ' on a plain message still returns OK.
                                    DialogResult = If(_isConfirmation, DialogResult.Cancel, DialogResult.OK)
                                    Close()
                                    e.Handled = True
                                End If
                            End Sub
    End Sub

    ''' <summary>
    ''' Returns True only when the dialog ends with Yes, which only the primary button produces. The
    ''' close button, Escape and the secondary button all give False. The default kind is Warning.
    ''' </summary>
    Public Shared Function Confirm(owner As IWin32Window,
                                   title As String,
                                   message As String,
                                   Optional primaryText As String = "Təsdiq et",
                                   Optional secondaryText As String = "Ləğv et",
                                   Optional kind As ModernTaskDialogKind = ModernTaskDialogKind.Warning) As Boolean
        ' The Using block disposes the form and its controls after ShowDialog returns.
        Using dialog As New ModernTaskDialog(owner, title, message, kind, True, primaryText, secondaryText)
            Dim result = dialog.ShowDialog(owner)
            Return result = DialogResult.Yes
        End Using
    End Function

    ''' <summary>
    ''' The four Show helpers differ only in the kind they pass, which sets the color and icon.
    ''' </summary>
    Public Shared Sub ShowInformation(owner As IWin32Window, title As String, message As String)
        ShowMessage(owner, title, message, ModernTaskDialogKind.Information)
    End Sub

    Public Shared Sub ShowSuccess(owner As IWin32Window, title As String, message As String)
        ShowMessage(owner, title, message, ModernTaskDialogKind.Success)
    End Sub

    Public Shared Sub ShowWarning(owner As IWin32Window, title As String, message As String)
        ShowMessage(owner, title, message, ModernTaskDialogKind.Warning)
    End Sub

    Public Shared Sub ShowError(owner As IWin32Window, title As String, message As String)
        ShowMessage(owner, title, message, ModernTaskDialogKind.Danger)
    End Sub

    ''' <summary>
    ''' Always shows a single Close button; the secondary text is Nothing because no second button
    ''' is built when isConfirmation is False.
    ''' </summary>
    Private Shared Sub ShowMessage(owner As IWin32Window, title As String, message As String, kind As ModernTaskDialogKind)
        Using dialog As New ModernTaskDialog(owner, title, message, kind, False, "Bağla", Nothing)
            dialog.ShowDialog(owner)
        End Using
    End Sub

    ''' <summary>
    ''' Shared styling for the dialog buttons. The border color equals the fill, so a filled button
    ''' shows no separate outline; the caller overrides it for the white secondary button.
    ''' </summary>
    Private Shared Function CreateDialogButton(text As String,
                                               backColor As Color,
                                               foreColor As Color,
                                               result As DialogResult) As Button
        Dim dialogButton As New Button With {
            .Text = text,
            .DialogResult = result,
            .Size = New Size(126, 40),
            .FlatStyle = FlatStyle.Flat,
            .BackColor = backColor,
            .ForeColor = foreColor,
            .Font = New Font("Segoe UI Semibold", 9.5F, FontStyle.Bold),
            .Cursor = Cursors.Hand,
            .Margin = New Padding(8, 0, 0, 0),
            .UseVisualStyleBackColor = False
        }
        dialogButton.FlatAppearance.BorderColor = backColor
        dialogButton.FlatAppearance.BorderSize = 1
        Return dialogButton
    End Function

    ''' <summary>
    ''' Uses the monitor containing the owner window. A missing owner, or any exception while
    ''' resolving it, falls back to the primary screen's work area.
    ''' </summary>
    Private Shared Function ResolveWorkingArea(owner As IWin32Window) As Rectangle
        Try
            If owner IsNot Nothing Then
                Return Screen.FromHandle(owner.Handle).WorkingArea
            End If
        Catch
        End Try

        Return Screen.PrimaryScreen.WorkingArea
    End Function

    ''' <summary>
    ''' Any kind other than Success, Warning or Danger gets the blue accent; the same holds for the
    ''' blue soft color and the "i" glyph in the two functions below.
    ''' </summary>
    Private Shared Function ResolveAccentColor(kind As ModernTaskDialogKind) As Color
        Select Case kind
            Case ModernTaskDialogKind.Success
                Return Color.FromArgb(12, 148, 98)
            Case ModernTaskDialogKind.Warning
                Return Color.FromArgb(224, 126, 24)
            Case ModernTaskDialogKind.Danger
                Return Color.FromArgb(205, 56, 67)
            Case Else
                Return Color.FromArgb(38, 103, 230)
        End Select
    End Function

    Private Shared Function ResolveSoftColor(kind As ModernTaskDialogKind) As Color
        Select Case kind
            Case ModernTaskDialogKind.Success
                Return Color.FromArgb(232, 248, 240)
            Case ModernTaskDialogKind.Warning
                Return Color.FromArgb(255, 246, 225)
            Case ModernTaskDialogKind.Danger
                Return Color.FromArgb(255, 235, 238)
            Case Else
                Return Color.FromArgb(232, 243, 255)
        End Select
    End Function

    Private Shared Function ResolveIcon(kind As ModernTaskDialogKind) As String
        Select Case kind
            Case ModernTaskDialogKind.Success
                Return "✓"
            Case ModernTaskDialogKind.Warning
                Return "!"
            Case ModernTaskDialogKind.Danger
                Return "×"
            Case Else
                Return "i"
        End Select
    End Function

    ''' <summary>
    ''' Rebuilds a rounded clipping region on every resize so the corners follow the current size.
    ''' </summary>
    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)

        ' Skips a zero or negative size, where the arc coordinates would be meaningless.
        If Width <= 0 OrElse Height <= 0 Then
            Return
        End If

        Using path As New GraphicsPath()
            ' Each corner arc is drawn in a 14 by 14 box; on a 500 by 270 form the right-hand arcs
            ' start at x = 485 and the bottom ones at y = 255.
            Dim radius = 14
            path.AddArc(0, 0, radius, radius, 180, 90)
            path.AddArc(Width - radius - 1, 0, radius, radius, 270, 90)
            path.AddArc(Width - radius - 1, Height - radius - 1, radius, radius, 0, 90)
            path.AddArc(0, Height - radius - 1, radius, radius, 90, 90)
            path.CloseFigure()

            ' The old region is disposed only after the new one is assigned, so the form never
            ' holds a disposed region and the replaced one does not leak.
            Dim previous = Region
            Region = New System.Drawing.Region(path)
            If previous IsNot Nothing Then
                previous.Dispose()
            End If
        End Using
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Using borderPen As New Pen(Color.FromArgb(202, 211, 225), 1)
            ' Width - 1 and Height - 1 keep the right and bottom edges of the one-pixel border
            ' inside the form.
            e.Graphics.DrawRectangle(borderPen, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            ' Adds a class-style bit to the base window parameters before the window is created.
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property

End Class
