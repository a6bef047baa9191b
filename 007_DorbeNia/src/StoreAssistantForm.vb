Imports System.Threading
Imports DevExpress.XtraEditors

''' <summary>
''' Chat window that keeps two things in step: the conversation list and the rows shown in
''' chatStack. Every message goes through AddMessage, so the history sent with each request matches
''' what staff see. At most one request runs at a time, and its CancellationTokenSource exists only
''' while that request is awaited. Navigation requests from message rows are passed on to the host
''' through NavigationRequested.
''' </summary>
Public Class StoreAssistantForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set once in the constructor and never Nothing. It is read for ModeCaption while the header
    ''' is built, and AskAsync is called on it once per question.
    ''' </summary>
    Private ReadOnly assistantService As IStoreAssistantService
    ''' <summary>
    ''' Every message in display order, including the welcome text. Each request sends it as a
    ''' read-only view. StartNewConversation clears it together with the chat rows.
    ''' </summary>
    Private ReadOnly conversation As New List(Of StoreAssistantMessage)
    ''' <summary>
    ''' Holds a value only from the start of a request until that request's Finally block. Closing
    ''' the form cancels it.
    ''' </summary>
    Private requestCancellation As CancellationTokenSource

    ''' <summary>
    ''' Shared colours. PageColor is reused as the background of the viewport, the stack and the
    ''' suggestion panel so they blend into the page.
    ''' </summary>
    Private Shared ReadOnly PageColor As Color = Color.FromArgb(244, 247, 252)
    Private Shared ReadOnly TextColor As Color = Color.FromArgb(15, 23, 42)
    Private Shared ReadOnly MutedColor As Color = Color.FromArgb(100, 116, 139)
    Private Shared ReadOnly PrimaryColor As Color = Color.FromArgb(37, 99, 235)

    ''' <summary>
    ''' The form never navigates by itself. The host must handle this event to open the screen an
    ''' answer points to.
    ''' </summary>
    Public Event NavigationRequested As EventHandler(Of StoreAssistantNavigationEventArgs)

    ''' <summary>
    ''' Without an argument the form uses PreviewStoreAssistantService.
    ''' </summary>
    Public Sub New()
        Me.New(New PreviewStoreAssistantService())
    End Sub

    ''' <summary>
    ''' The order matters. assistantService must be set before BuildLayout because BuildHeader reads
    ''' ModeCaption. BuildLayout must run before StartNewConversation, which uses chatStack,
    ''' questionEdit and the buttons that BuildLayout creates.
    ''' </summary>
    Public Sub New(service As IStoreAssistantService)
        If service Is Nothing Then
            Throw New ArgumentNullException(NameOf(service))
        End If

        assistantService = service
        InitializeWindow()
        BuildLayout()
        StartNewConversation()
    End Sub

    Private Sub InitializeWindow()
        Text = "Mağaza köməkçisi"
        StartPosition = FormStartPosition.CenterScreen
        MinimumSize = New Size(900, 620)
        ClientSize = New Size(1120, 760)
        ShowInTaskbar = False
        MinimizeBox = True
        BackColor = PageColor
        Font = New Font("Segoe UI", 10.0!, FontStyle.Regular)
        KeyPreview = True
    End Sub

    ''' <summary>
    ''' Two columns: a 238 px topic rail and a chat column that fills the rest. Three rows: a 100 px
    ''' header, a chat area that fills the rest and a 128 px composer.
    ''' </summary>
    Private Sub BuildLayout()
        Dim root As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .BackColor = PageColor,
            .ColumnCount = 2,
            .RowCount = 3,
            .Margin = Padding.Empty,
            .Padding = Padding.Empty
        }
        root.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 238.0!))
        root.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 100.0!))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 128.0!))
        Controls.Add(root)

        root.Controls.Add(BuildHeader(), 0, 0)
        ' GetControlFromPosition fetches the header just placed at 0,0 so it can span both
        ' columns.
        root.SetColumnSpan(root.GetControlFromPosition(0, 0), 2)
        Dim topicRail = BuildTopicRail()
        root.Controls.Add(topicRail, 0, 1)
        ' The rail spans rows 1 and 2, so the chat area and the composer take only the right-hand
        ' column.
        root.SetRowSpan(topicRail, 2)
        root.Controls.Add(BuildConversationArea(), 1, 1)
        root.Controls.Add(BuildComposer(), 1, 2)
    End Sub

    ''' <summary>
    ''' Builds the left rail. The heading and the topic stack dock to the top, and the status card
    ''' docks to the bottom.
    ''' </summary>
    Private Function BuildTopicRail() As Control
        Dim rail As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(248, 250, 252),
            .Padding = New Padding(14, 18, 14, 16)
        }
        ' Paints a one-pixel line on the right edge as a separator. Width - 1 keeps the line
        ' inside the client area.
        AddHandler rail.Paint, Sub(sender, e)
                                   Using borderPen As New Pen(Color.FromArgb(226, 232, 240))
                                       e.Graphics.DrawLine(borderPen, rail.Width - 1, 0, rail.Width - 1, rail.Height)
                                   End Using
                               End Sub

        Dim heading As New Label With {
            .Text = "SÜRƏTLİ KÖMƏK",
            .Dock = DockStyle.Top,
            .Height = 30,
            .Font = New Font("Segoe UI", 9.0!, FontStyle.Bold),
            .ForeColor = MutedColor,
            .TextAlign = ContentAlignment.MiddleLeft
        }
        rail.Controls.Add(heading)

        Dim topicStack As New FlowLayoutPanel With {
            .Dock = DockStyle.Top,
            .Height = 340,
            .FlowDirection = FlowDirection.TopDown,
            .WrapContents = False,
            .BackColor = rail.BackColor,
            .Padding = New Padding(0, 8, 0, 0)
        }
        rail.Controls.Add(topicStack)
        ' WinForms docks controls in reverse z-order. Bringing the stack to the front makes it
        ' dock after the heading, so it sits below the heading instead of above it.
        topicStack.BringToFront()

        ' Each button shows a short caption, and its Tag holds the full question that gets sent.
        AddTopicButton(topicStack, "Məhsullar və qiymətlər", "Məhsulun satış qiymətini necə dəyişdirim?")
        AddTopicButton(topicStack, "Alış və fakturalar", "Alış fakturası necə yaradılır?")
        AddTopicButton(topicStack, "Satış və qaytarma", "Satış və qaytarma necə aparılır?")
        AddTopicButton(topicStack, "Kampaniyalar", "Satış kampaniyası necə hazırlanır?")
        AddTopicButton(topicStack, "Hesabat və arxiv", "Nəzarət və arxiv nə üçündür?")
        AddTopicButton(topicStack, "Problem həlli", "Bağlantı problemi olanda nə etməliyəm?")

        ' SurfaceColor is set to the rail background so the card's corners blend into the rail.
        Dim statusPanel As New AssistantRoundedPanel With {
            .Dock = DockStyle.Bottom,
            .Height = 150,
            .FillColor = Color.White,
            .BorderColor = Color.FromArgb(226, 232, 240),
            .SurfaceColor = rail.BackColor,
            .CornerRadius = 14,
            .Padding = New Padding(14, 12, 12, 10)
        }
        ' The readiness text is fixed here and is never updated by this form.
        Dim statusLabel = New Label With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .Font = New Font("Segoe UI", 9.3!, FontStyle.Regular),
            .ForeColor = TextColor,
            .Text = "SİSTEM HAZIRLIĞI" & Environment.NewLine & Environment.NewLine &
                    "●  Təlimat bazası hazır" & Environment.NewLine &
                    "●  5 təhlükəsiz canlı alət hazır" & Environment.NewLine &
                    "○  OpenAI bağlantısı gözləyir"
        }
        statusPanel.Controls.Add(statusLabel)
        rail.Controls.Add(statusPanel)

        Return rail
    End Function

    ''' <summary>
    ''' The width of 206 fits the rail: 238 minus 14 + 14 padding leaves 210. The Options.Use flags
    ''' must be on, or DevExpress ignores the Appearance values set just above.
    ''' </summary>
    Private Sub AddTopicButton(container As FlowLayoutPanel, caption As String, question As String)
        Dim button As New SimpleButton With {
            .Text = caption & "  ›",
            .Tag = question,
            .Width = 206,
            .Height = 43,
            .Margin = New Padding(0, 0, 0, 8)
        }
        button.Appearance.BackColor = Color.White
        button.Appearance.BorderColor = Color.FromArgb(203, 213, 225)
        button.Appearance.Font = New Font("Segoe UI", 9.4!, FontStyle.Bold)
        button.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseBorderColor = True
        button.Appearance.Options.UseFont = True
        button.Appearance.Options.UseForeColor = True
        ' Shares its handler with the chat suggestions: a click copies Tag into the editor and
        ' sends it at once.
        AddHandler button.Click, AddressOf SuggestionButton_Click
        container.Controls.Add(button)
    End Sub

    ''' <summary>
    ''' The header grid has a 66 px avatar, a title that fills the remaining width, a 140 px mode
    ''' badge and a 140 px new-conversation button.
    ''' </summary>
    Private Function BuildHeader() As Control
        Dim header As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(26, 14, 24, 12)
        }
        AddHandler header.Paint, Sub(sender, e)
                                     Using borderPen As New Pen(Color.FromArgb(226, 232, 240))
                                         e.Graphics.DrawLine(borderPen, 0, header.Height - 1, header.Width, header.Height - 1)
                                     End Using
                                 End Sub

        Dim layout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 4,
            .RowCount = 1,
            .Margin = Padding.Empty,
            .Padding = Padding.Empty
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 66.0!))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140.0!))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        header.Controls.Add(layout)

        Dim operatorAvatar As New AssistantOperatorAvatar With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 3, 12, 3),
            .AccessibleName = "Mağaza köməkçisi virtual operatoru"
        }
        layout.Controls.Add(operatorAvatar, 0, 0)

        Dim titleStack As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2,
            .Margin = Padding.Empty,
            .Padding = Padding.Empty
        }
        titleStack.RowStyles.Add(New RowStyle(SizeType.Absolute, 40.0!))
        titleStack.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Dim titleLabel = New Label With {
            .Text = "Mağaza köməkçisi",
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI", 18.0!, FontStyle.Bold),
            .ForeColor = TextColor,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Margin = Padding.Empty
        }
        Dim subtitleLabel = New Label With {
            .Text = "SelviRo istifadəsi üzrə virtual operator",
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI", 10.0!, FontStyle.Regular),
            .ForeColor = MutedColor,
            .TextAlign = ContentAlignment.TopLeft,
            .Margin = Padding.Empty
        }
        titleStack.Controls.Add(titleLabel, 0, 0)
        titleStack.Controls.Add(subtitleLabel, 0, 1)
        layout.Controls.Add(titleStack, 1, 0)

        Dim modeBadge As New AssistantRoundedPanel With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(8, 12, 8, 12),
            .FillColor = Color.FromArgb(239, 246, 255),
            .BorderColor = Color.FromArgb(191, 219, 254),
            .SurfaceColor = Color.White,
            .CornerRadius = 16
        }
        ' ModeCaption is read only once, at build time, so later changes in the service do not
        ' reach this badge.
        Dim modeLabel = New Label With {
            .Text = assistantService.ModeCaption,
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI", 9.0!, FontStyle.Bold),
            .ForeColor = PrimaryColor,
            .TextAlign = ContentAlignment.MiddleCenter,
            .BackColor = Color.Transparent,
            .AutoSize = False,
            .UseCompatibleTextRendering = False
        }
        modeBadge.Controls.Add(modeLabel)
        layout.Controls.Add(modeBadge, 2, 0)

        ' Stored in a field so SetBusy can disable it while a request is awaited. That stops a new
        ' conversation from starting mid-request.
        newConversationButton = New SimpleButton With {
            .Text = "Yeni söhbət",
            .Dock = DockStyle.Fill,
            .Margin = New Padding(8, 12, 0, 12)
        }
        newConversationButton.Appearance.Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
        newConversationButton.Appearance.Options.UseFont = True
        newConversationButton.Appearance.Options.UseTextOptions = True
        newConversationButton.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        newConversationButton.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        AddHandler newConversationButton.Click, AddressOf NewConversationButton_Click
        layout.Controls.Add(newConversationButton, 3, 0)

        Return header
    End Function

    ''' <summary>
    ''' chatStack is not docked. It sits at the viewport's padding offset and grows in height with
    ''' its content, which lets the viewport scroll. Its width is set separately by
    ''' ResizeConversationContent.
    ''' </summary>
    Private Function BuildConversationArea() As Control
        chatViewport = New Panel With {
            .Dock = DockStyle.Fill,
            .AutoScroll = True,
            .BackColor = PageColor,
            .Padding = New Padding(28, 22, 28, 16)
        }
        chatStack = New FlowLayoutPanel With {
            .AutoSize = True,
            .AutoSizeMode = AutoSizeMode.GrowAndShrink,
            .FlowDirection = FlowDirection.TopDown,
            .WrapContents = False,
            .BackColor = PageColor,
            .Margin = Padding.Empty,
            .Padding = Padding.Empty,
            .Location = New Point(chatViewport.Padding.Left, chatViewport.Padding.Top)
        }
        chatViewport.Controls.Add(chatStack)
        ' Recalculates the row widths whenever the viewport size changes, for example on a window
        ' resize or when the scrollbar appears.
        AddHandler chatViewport.ClientSizeChanged, AddressOf ChatViewport_ClientSizeChanged
        Return chatViewport
    End Function

    ''' <summary>
    ''' The composer grid puts the editor beside a 126 px send column. A 24 px bottom row holds the
    ''' activity label across both columns.
    ''' </summary>
    Private Function BuildComposer() As Control
        Dim composerPanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(28, 13, 28, 12)
        }
        AddHandler composerPanel.Paint, Sub(sender, e)
                                            Using borderPen As New Pen(Color.FromArgb(226, 232, 240))
                                                e.Graphics.DrawLine(borderPen, 0, 0, composerPanel.Width, 0)
                                            End Using
                                        End Sub

        Dim layout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 2,
            .Margin = Padding.Empty,
            .Padding = Padding.Empty
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 126.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0!))
        composerPanel.Controls.Add(layout)

        questionEdit = New MemoEdit With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 0, 12, 5)
        }
        questionEdit.Properties.NullValuePrompt = "Sualınızı yazın..."
        questionEdit.Properties.NullValuePromptShowForEmptyValue = True
        questionEdit.Properties.ScrollBars = ScrollBars.Vertical
        ' Questions are capped at 2000 characters at input time.
        questionEdit.Properties.MaxLength = 2000
        questionEdit.Properties.Appearance.Font = New Font("Segoe UI", 11.5!, FontStyle.Regular)
        questionEdit.Properties.Appearance.Options.UseFont = True
        AddHandler questionEdit.KeyDown, AddressOf QuestionEdit_KeyDown
        layout.Controls.Add(questionEdit, 0, 0)

        sendButton = New SimpleButton With {
            .Text = "Göndər  →",
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 0, 0, 5)
        }
        sendButton.Appearance.BackColor = PrimaryColor
        sendButton.Appearance.BorderColor = PrimaryColor
        sendButton.Appearance.Font = New Font("Segoe UI", 10.5!, FontStyle.Bold)
        sendButton.Appearance.ForeColor = Color.White
        sendButton.Appearance.Options.UseBackColor = True
        sendButton.Appearance.Options.UseBorderColor = True
        sendButton.Appearance.Options.UseFont = True
        sendButton.Appearance.Options.UseForeColor = True
        AddHandler sendButton.Click, AddressOf SendButton_Click
        layout.Controls.Add(sendButton, 1, 0)

        activityLabel = New Label With {
            .Text = "Enter: göndər  •  Shift+Enter: yeni sətir  •  Real AI bağlantısı hələ aktiv deyil",
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI", 9.0!, FontStyle.Regular),
            .ForeColor = MutedColor,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Margin = Padding.Empty
        }
        ' The column span can be set before the label is added because the layout keeps spans per
        ' control.
        layout.SetColumnSpan(activityLabel, 2)
        layout.Controls.Add(activityLabel, 0, 1)

        Return composerPanel
    End Function

    ''' <summary>
    ''' Cancels any request still in flight, then empties the history and the rows together. The
    ''' welcome text is added through AddMessage, so it also becomes part of the history sent with
    ''' later requests.
    ''' </summary>
    Private Sub StartNewConversation()
        If requestCancellation IsNot Nothing Then
            requestCancellation.Cancel()
            requestCancellation.Dispose()
            requestCancellation = Nothing
        End If

        conversation.Clear()
        For index = chatStack.Controls.Count - 1 To 0 Step -1
            chatStack.Controls(index).Dispose()
        Next
        chatStack.Controls.Clear()

        AddMessage(New StoreAssistantMessage(
            StoreAssistantRole.Assistant,
            "Salam! Mən sizin Mağaza köməkçinizəm. SelviRo ilə bağlı sizə necə kömək edə bilərəm?" & Environment.NewLine & Environment.NewLine &
            "Buyurun, sualınızı yazın və ya soldakı mövzulardan birini seçin." & Environment.NewLine &
            "Təlimat və təhlükəsiz mağaza alətləri hazırdır; real OpenAI bağlantısı növbəti mərhələdə qoşulacaq."))

        ' Restores the input controls. The activity label is reset only if it still shows the busy
        ' text.
        SetBusy(False)
        questionEdit.Clear()
        questionEdit.Focus()
    End Sub

    ''' <summary>
    ''' Builds a wrapping panel of four question buttons and adds it to the chat like a row.
    ''' ResizeConversationContent then gives the panel the content width, so the 238 px buttons wrap
    ''' into lines. SendQuestionAsync hides the panel on the first send.
    ''' </summary>
    Private Sub AddSuggestionButtons()
        suggestionsPanel = New FlowLayoutPanel With {
            .AutoSize = True,
            .AutoSizeMode = AutoSizeMode.GrowAndShrink,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = True,
            .BackColor = PageColor,
            .Margin = New Padding(0, 2, 0, 14),
            .Padding = New Padding(0, 0, 0, 2)
        }

        Dim suggestions() As String = {
            "Məhsulun satış qiymətini necə dəyişdirim?",
            "Yeni məhsul necə əlavə olunur?",
            "Alış fakturası necə yaradılır?",
            "Hesabata necə baxım?"
        }

        For Each suggestion In suggestions
            Dim button As New SimpleButton With {
                .Text = suggestion,
                .Tag = suggestion,
                .Width = 238,
                .Height = 40,
                .Margin = New Padding(0, 0, 10, 8)
            }
            button.Appearance.BackColor = Color.White
            button.Appearance.BorderColor = Color.FromArgb(203, 213, 225)
            button.Appearance.Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
            button.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
            button.Appearance.Options.UseBackColor = True
            button.Appearance.Options.UseBorderColor = True
            button.Appearance.Options.UseFont = True
            button.Appearance.Options.UseForeColor = True
            AddHandler button.Click, AddressOf SuggestionButton_Click
            suggestionsPanel.Controls.Add(button)
        Next

        chatStack.Controls.Add(suggestionsPanel)
        ResizeConversationContent()
    End Sub

    ''' <summary>
    ''' Records the message first, then builds its row. When no response is given, as for user
    ''' messages and the welcome text, the row gets StoreAssistantNavigationTarget.None and no
    ''' caption. The row's navigation event is wired here and forwarded by
    ''' MessageRow_NavigationRequested.
    ''' </summary>
    Private Sub AddMessage(message As StoreAssistantMessage, Optional response As StoreAssistantResponse = Nothing)
        conversation.Add(message)
        Dim row As New AssistantMessageRow(
            message,
            If(response Is Nothing, StoreAssistantNavigationTarget.None, response.NavigationTarget),
            If(response Is Nothing, Nothing, response.NavigationCaption)
        ) With {
            .Margin = New Padding(0, 0, 0, 10)
        }
        AddHandler row.NavigationRequested, AddressOf MessageRow_NavigationRequested
        chatStack.Controls.Add(row)
        ' Gives the new row the current content width before scrolling to it.
        ResizeConversationContent()
        ScrollToBottom(row)
    End Sub

    ''' <summary>
    ''' Content width is the client width minus the horizontal padding (28 + 28) and one scrollbar
    ''' width, minus 2, with a floor of 360. For example, 834 − 56 − 17 − 2 = 759, while a client
    ''' width of 400 would give 325 and is raised to 360. Reserving the scrollbar width keeps rows
    ''' from overflowing once the vertical bar appears.
    ''' </summary>
    Private Sub ResizeConversationContent()
        If chatViewport Is Nothing OrElse chatStack Is Nothing Then Return
        Dim contentWidth = Math.Max(
            360,
            chatViewport.ClientSize.Width - chatViewport.Padding.Horizontal - SystemInformation.VerticalScrollBarWidth - 2)
        chatStack.Width = contentWidth

        ' Every child gets the same width, because a top-down flow panel does not stretch its
        ' children.
        For Each child As Control In chatStack.Controls
            child.Width = contentWidth
        Next
    End Sub

    ''' <summary>
    ''' Scrolling is queued with BeginInvoke so it runs after the new row has been laid out. It is
    ''' skipped before the handle exists, as for the welcome message added in the constructor,
    ''' because BeginInvoke needs a window handle.
    ''' </summary>
    Private Sub ScrollToBottom(control As Control)
        If control Is Nothing OrElse Not IsHandleCreated Then Return
        BeginInvoke(New MethodInvoker(Sub()
                                          ' The control may be disposed before the queued call
                                          ' runs, for example if the form closes first.
                                          If control.IsDisposed Then Return
                                          chatViewport.ScrollControlIntoView(control)
                                      End Sub))
    End Sub

    Private Sub ChatViewport_ClientSizeChanged(sender As Object, e As EventArgs)
        ResizeConversationContent()
    End Sub

    Private Sub NewConversationButton_Click(sender As Object, e As EventArgs)
        StartNewConversation()
    End Sub

    ''' <summary>
    ''' Lets the host return focus to the editor. CanFocus is False while the editor is disabled
    ''' during a request or while it is hidden.
    ''' </summary>
    Public Sub FocusComposer()
        If questionEdit IsNot Nothing AndAlso questionEdit.CanFocus Then
            questionEdit.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Passes the row's arguments on unchanged but with the form as sender, so the host sees a
    ''' single source.
    ''' </summary>
    Private Sub MessageRow_NavigationRequested(sender As Object, e As StoreAssistantNavigationEventArgs)
        RaiseEvent NavigationRequested(Me, e)
    End Sub

    ''' <summary>
    ''' Enables or disables the editor and both buttons together. sendButton.Enabled also serves as
    ''' the guard against re-entry in SendQuestionAsync.
    ''' </summary>
    Private Sub SetBusy(isBusy As Boolean)
        If sendButton Is Nothing Then Return
        sendButton.Enabled = Not isBusy
        newConversationButton.Enabled = Not isBusy
        questionEdit.Enabled = Not isBusy
        sendButton.Text = If(isBusy, "Gözləyin...", "Göndər  →")
        ' The label is replaced only while it shows the busy text. A success, cancel or error
        ' message written in SendQuestionAsync just before its Finally block therefore survives
        ' SetBusy(False).
        If isBusy Then
            activityLabel.Text = "Mağaza köməkçisi cavab hazırlayır..."
            activityLabel.ForeColor = PrimaryColor
        ElseIf activityLabel.Text.StartsWith("Mağaza köməkçisi cavab hazırlayır", StringComparison.Ordinal) Then
            activityLabel.Text = "Enter: göndər  •  Shift+Enter: yeni sətir  •  Real AI bağlantısı hələ aktiv deyil"
            activityLabel.ForeColor = MutedColor
        End If
        If Not isBusy Then questionEdit.Focus()
    End Sub

    ''' <summary>
    ''' Only cancels here. The pending SendQuestionAsync disposes the source in its Finally block.
    ''' Cancelling has an effect only if the service observes the token.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        If requestCancellation IsNot Nothing Then
            requestCancellation.Cancel()
        End If
        MyBase.OnFormClosing(e)
    End Sub

    ''' <summary>
    ''' Tag holds the full question. If Tag is Nothing, Convert.ToString gives an empty string, and
    ''' the empty-question hint is shown instead of a request.
    ''' </summary>
    Private Async Sub SuggestionButton_Click(sender As Object, e As EventArgs)
        Dim suggestion = Convert.ToString(DirectCast(sender, Control).Tag)
        questionEdit.Text = suggestion
        Await SendQuestionAsync()
    End Sub

    Private Async Sub SendButton_Click(sender As Object, e As EventArgs)
        Await SendQuestionAsync()
    End Sub

    ''' <summary>
    ''' Enter alone sends the question. SuppressKeyPress keeps the memo from inserting a newline.
    ''' Shift+Enter falls through and inserts a newline as usual.
    ''' </summary>
    Private Async Sub QuestionEdit_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter AndAlso Not e.Shift Then
            e.SuppressKeyPress = True
            e.Handled = True
            Await SendQuestionAsync()
        End If
    End Sub

    ''' <summary>
    ''' Sends one question and shows the outcome. The first guard uses the disabled send button as a
    ''' busy flag, so Enter, a suggestion and the button cannot start a second request while one is
    ''' awaited.
    ''' </summary>
    Private Async Function SendQuestionAsync() As Task
        If sendButton Is Nothing OrElse Not sendButton.Enabled Then Return

        ' Handles a Nothing editor value and trims spaces, so a question of only whitespace counts
        ' as empty.
        Dim question = If(questionEdit.Text, String.Empty).Trim()
        If question.Length = 0 Then
            activityLabel.Text = "Sual yazdıqdan sonra Göndər düyməsini basın."
            activityLabel.ForeColor = Color.FromArgb(220, 38, 38)
            questionEdit.Focus()
            Return
        End If

        ' The suggestion panel is hidden after the first real question and is not shown again.
        If suggestionsPanel IsNot Nothing Then suggestionsPanel.Visible = False
        questionEdit.Clear()
        ' The question is added before the request is built, so the conversation it carries
        ' already ends with this question.
        AddMessage(New StoreAssistantMessage(StoreAssistantRole.User, question))
        SetBusy(True)
        requestCancellation = New CancellationTokenSource()

        Dim request As New StoreAssistantRequest With {
            .Question = question,
            .Conversation = conversation.AsReadOnly()
        }
        Dim response As StoreAssistantResponse = Nothing

        Try
            ' The Await resumes on the UI thread, which lets the lines after it update controls
            ' directly.
            response = Await assistantService.AskAsync(request, requestCancellation.Token)
            ' A Nothing or blank answer becomes an exception, so it is reported by the general
            ' Catch with its message.
            If response Is Nothing OrElse String.IsNullOrWhiteSpace(response.Answer) Then
                Throw New InvalidOperationException("Köməkçi boş cavab qaytardı.")
            End If
            ' The response is passed along so the answer row can offer its navigation target and
            ' caption.
            AddMessage(New StoreAssistantMessage(StoreAssistantRole.Assistant, response.Answer.Trim()), response)
            activityLabel.Text = "Sınaq cavabı hazırdır  •  Real AI bağlantısı hələ aktiv deyil"
            activityLabel.ForeColor = Color.FromArgb(22, 101, 52)
        Catch ex As OperationCanceledException
            activityLabel.Text = "Sorğu dayandırıldı."
            activityLabel.ForeColor = MutedColor
        Catch ex As Exception
            activityLabel.Text = "Cavab alınmadı: " & ex.Message
            activityLabel.ForeColor = Color.FromArgb(220, 38, 38)
        Finally
            If requestCancellation IsNot Nothing Then
                requestCancellation.Dispose()
                requestCancellation = Nothing
            End If
            SetBusy(False)
        End Try
    End Function
End Class
