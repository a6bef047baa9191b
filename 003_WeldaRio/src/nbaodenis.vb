Imports System.Drawing.Drawing2D
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

''' <summary>
''' Cash payment form whose fields _isCompleting, _success, _paymentResultLogged and remainingPaid are read
''' together by FormClosing to decide whether the window may close. Every step writes a
''' PAYMENT_WINDOW entry through LogPaymentWindow. The actual sale is saved by calls into
''' perakendesatis.
''' </summary>
Public Class nbaodenis
    Public tip As String
    Public satisid As String
    Public i As Boolean = True
    Public c As Boolean = True
    Public kartno As String
    Public idkart As String = 0
    ''' <summary>
    ''' FormClosing refuses to close while this is False and shows a message asking for the
    ''' remaining payment. Both the success path and the error path of ExecuteTransactionAsync set
    ''' it back to True.
    ''' </summary>
    Public remainingPaid As Boolean = True
    Public Property PaymentTraceId As String
    Public Property LaunchSource As String

    ''' <summary>
    ''' True from the start of a submit until it succeeds or fails. While it is set, KeyDown
    ''' swallows every key and FormClosing cancels the close. A second submit is logged as
    ''' SubmitIgnored instead of running.
    ''' </summary>
    Private _isCompleting As Boolean = False
    ''' <summary>
    ''' Set only after the save call returns without throwing. FormClosing returns early when it is
    ''' True, so the deferred Close after a completed sale is never blocked or logged as a cancel.
    ''' </summary>
    Private _success As Boolean = False
    ''' <summary>
    ''' Set by MarkPaymentResult. FormClosing writes its own Cancelled entry only when no Completed,
    ''' Error or Cancelled result has been recorded yet.
    ''' </summary>
    Private _paymentResultLogged As Boolean = False
    ''' <summary>
    ''' Label of the keyboard shortcut that is about to click a submit button. The click handler
    ''' reads and clears it through ConsumeSubmitSource, and a blank value means the click came from
    ''' the mouse or touch.
    ''' </summary>
    Private _pendingSubmitSource As String = Nothing
    ''' <summary>
    ''' Holds whatever CurrentInteractionSettings loaded last. Callers go through that method, which
    ''' reloads every time, rather than reading this field.
    ''' </summary>
    Private _interactionSettings As PerakendeSatisInteractionSettings = Nothing

    Private Const UseModernPaymentUi As Boolean = False
    ''' <summary>
    ''' Makes InitializeModernPaymentUi run once. A second run would clear Controls and re-parent
    ''' controls that already sit in the rebuilt layout.
    ''' </summary>
    Private _modernPaymentUiInitialized As Boolean = False
    ''' <summary>
    ''' Containers built by InitializeModernPaymentUi. They are kept in fields so
    ''' ApplyModernRoundedRegions can reshape them on every resize, and so RefreshPaymentSummary can
    ''' reach the total label.
    ''' </summary>
    Private _paymentMainLayout As TableLayoutPanel
    Private _paymentHeaderLayout As TableLayoutPanel
    Private _paymentIconPanel As PanelControl
    Private _paymentTotalPanel As PanelControl
    Private _paymentPaidPanel As PanelControl
    Private _paymentChangePanel As PanelControl
    Private _paymentTotalValueLabel As LabelControl

    ''' <summary>
    ''' Shared palette of the rebuilt layout. CreateAmountPanel and ConfigureModernButton compare
    ''' incoming colours with PaymentSuccess and PaymentPrimaryBlue to pick border, caption and
    ''' hover shades. Changing one of these values therefore also changes which branch those
    ''' comparisons take.
    ''' </summary>
    Private Shared ReadOnly PaymentPrimaryBlue As Color = Color.FromArgb(37, 99, 235)
    Private Shared ReadOnly PaymentPrimaryBlueHover As Color = Color.FromArgb(29, 78, 216)
    Private Shared ReadOnly PaymentNavy As Color = Color.FromArgb(15, 23, 42)
    Private Shared ReadOnly PaymentMuted As Color = Color.FromArgb(100, 116, 139)
    Private Shared ReadOnly PaymentSurface As Color = Color.FromArgb(248, 250, 252)
    Private Shared ReadOnly PaymentWindowSurface As Color = Color.FromArgb(236, 242, 250)
    Private Shared ReadOnly PaymentBorder As Color = Color.FromArgb(214, 222, 234)
    Private Shared ReadOnly PaymentSuccess As Color = Color.FromArgb(22, 163, 74)
    Private Shared ReadOnly PaymentDanger As Color = Color.FromArgb(220, 38, 38)

    Private Sub InitializeModernPaymentUi()
        If _modernPaymentUiInitialized Then Return
        _modernPaymentUiInitialized = True

        SuspendLayout()
        Try
            Dim workingArea = Screen.FromControl(Me).WorkingArea
            MinimumSize = New Size(480, 500)
            MaximumSize = Size.Empty
            ' Width is clamped to 500–560 and height to 540–590 around the working area minus 80.
            ' For example, a 1366×728 area gives 560×590, and a 1024×600 area gives width 560 and
            ' height max(540, 520) = 540.
            ClientSize = New Size(Math.Min(560, Math.Max(500, workingArea.Width - 80)),
                                  Math.Min(590, Math.Max(540, workingArea.Height - 80)))
            BackColor = PaymentWindowSurface
            Appearance.BackColor = PaymentWindowSurface
            Appearance.Options.UseBackColor = True
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            FormBorderEffect = FormBorderEffect.Shadow
            StartPosition = FormStartPosition.Manual
            Padding = New Padding(0)
            ' Clearing only detaches the designer layout; the controls are not disposed, so the
            ' same instances can be re-added below.
            Controls.Clear()

            _paymentMainLayout = New TableLayoutPanel() With {
                .Name = "PaymentMainLayout",
                .Dock = DockStyle.Fill,
                .BackColor = PaymentWindowSurface,
                .ColumnCount = 1,
                .RowCount = 6,
                .Padding = New Padding(16, 14, 16, 12),
                .Margin = New Padding(0)
            }
            _paymentMainLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            _paymentMainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 60))
            _paymentMainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 76))
            _paymentMainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 108))
            _paymentMainLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            _paymentMainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 58))
            _paymentMainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 22))
            _paymentMainLayout.Controls.Add(CreatePaymentHeader(), 0, 0)

            _paymentTotalPanel = CreateTotalPanel()
            _paymentMainLayout.Controls.Add(_paymentTotalPanel, 0, 1)

            Dim amountLayout As New TableLayoutPanel() With {
                .Dock = DockStyle.Fill,
                .BackColor = Color.Transparent,
                .ColumnCount = 2,
                .RowCount = 1,
                .Margin = New Padding(0, 8, 0, 8)
            }
            amountLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            amountLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            amountLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

            _paymentPaidPanel = CreateAmountPanel(LabelControl3, odenlicekmeblegspinedit, Color.White, PaymentPrimaryBlue)
            _paymentPaidPanel.Margin = New Padding(0, 0, 7, 0)
            amountLayout.Controls.Add(_paymentPaidPanel, 0, 0)

            _paymentChangePanel = CreateAmountPanel(LabelControl2, qaytarilanmeblegspinedit, Color.FromArgb(240, 253, 244), PaymentSuccess)
            _paymentChangePanel.Margin = New Padding(7, 0, 0, 0)
            amountLayout.Controls.Add(_paymentChangePanel, 1, 0)
            _paymentMainLayout.Controls.Add(amountLayout, 0, 2)

            ConfigureKeypad()
            _paymentMainLayout.Controls.Add(TableLayoutPanel1, 0, 3)
            _paymentMainLayout.Controls.Add(CreatePaymentActions(), 0, 4)

            msglabel.AutoSizeMode = LabelAutoSizeMode.None
            msglabel.Dock = DockStyle.Fill
            msglabel.Appearance.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
            msglabel.Appearance.ForeColor = PaymentMuted
            msglabel.Appearance.TextOptions.HAlignment = HorzAlignment.Center
            msglabel.Appearance.TextOptions.VAlignment = VertAlignment.Center
            msglabel.Appearance.Options.UseFont = True
            msglabel.Appearance.Options.UseForeColor = True
            msglabel.Appearance.Options.UseTextOptions = True
            msglabel.Margin = New Padding(0, 5, 0, 0)
            _paymentMainLayout.Controls.Add(msglabel, 0, 5)

            ' The total editor stays hidden but must remain on the form, since
            ' RefreshPaymentSummary, the submit logic and the log all read its EditValue.
            satismeblegiSpinEdit.Visible = False
            satismeblegiSpinEdit.TabStop = False
            Controls.Add(satismeblegiSpinEdit)
            Controls.Add(_paymentMainLayout)
            _paymentMainLayout.BringToFront()
            ' Rounded regions are fixed pixel shapes, so they must be rebuilt whenever the window
            ' size changes.
            AddHandler Resize, AddressOf ModernPaymentUi_Resize
            RefreshPaymentSummary()
        Finally
            ResumeLayout(True)
        End Try

        ' Deferred through the message queue so regions and position are computed after
        ' ResumeLayout has given the controls their final sizes. ApplyRoundedRegion skips any
        ' control that is still 1 px or smaller. BeginInvoke needs the window handle to exist when
        ' this line runs.
        BeginInvoke(Sub()
                        ApplyModernRoundedRegions()
                        CenterModernPaymentWindow()
                    End Sub)
    End Sub

    ''' <summary>
    ''' Builds the navy header strip: a 48-px column holds the sale icon on a blue tile, and a text
    ''' column holds the title and subtitle split 55/45. The title is aligned to the bottom and the
    ''' subtitle to the top, so the two lines meet in the middle. The strip and the tile are stored
    ''' in fields for rounding.
    ''' </summary>
    Private Function CreatePaymentHeader() As Control
        _paymentHeaderLayout = New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = PaymentNavy,
            .ColumnCount = 2,
            .RowCount = 1,
            .Margin = New Padding(0, 0, 0, 5),
            .Padding = New Padding(10, 6, 10, 6)
        }
        _paymentHeaderLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 48))
        _paymentHeaderLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))

        _paymentIconPanel = New PanelControl() With {
            .Dock = DockStyle.Fill,
            .BorderStyle = BorderStyles.NoBorder,
            .Margin = New Padding(0, 0, 10, 0)
        }
        _paymentIconPanel.Appearance.BackColor = PaymentPrimaryBlue
        _paymentIconPanel.Appearance.Options.UseBackColor = True
        Dim iconPicture As New PictureEdit() With {
            .Dock = DockStyle.Fill,
            .BorderStyle = BorderStyles.NoBorder,
            .Margin = New Padding(7),
            .TabStop = False
        }
        With iconPicture
            .Properties.AllowFocused = False
            .Properties.ShowCameraMenuItem = CameraMenuItemVisibility.Never
            .Properties.SizeMode = PictureSizeMode.Squeeze
            .Properties.Appearance.BackColor = Color.Transparent
            .Properties.Appearance.Options.UseBackColor = True
            .Image = SelviRoVisualStyle.CreateMenuIcon(SelviRoMenuIcon.Sale, Color.White, 26)
            _paymentIconPanel.Controls.Add(iconPicture)
        End With
        _paymentHeaderLayout.Controls.Add(_paymentIconPanel, 0, 0)

        Dim headerText As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .ColumnCount = 1,
            .RowCount = 2,
            .Margin = New Padding(0)
        }
        headerText.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        headerText.RowStyles.Add(New RowStyle(SizeType.Percent, 55))
        headerText.RowStyles.Add(New RowStyle(SizeType.Percent, 45))

        Dim titleLabel As New LabelControl() With {
            .Text = "Ödəniş",
            .Dock = DockStyle.Fill,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Margin = New Padding(0)
        }
        titleLabel.Appearance.Font = New Font("Segoe UI", 18.0!, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.White
        titleLabel.Appearance.TextOptions.VAlignment = VertAlignment.Far
        titleLabel.Appearance.Options.UseFont = True
        titleLabel.Appearance.Options.UseForeColor = True
        titleLabel.Appearance.Options.UseTextOptions = True
        headerText.Controls.Add(titleLabel, 0, 0)

        Dim subtitleLabel As New LabelControl() With {
            .Text = "Satışı tamamlamaq üçün məbləği daxil edin",
            .Dock = DockStyle.Fill,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Margin = New Padding(0)
        }
        subtitleLabel.Appearance.Font = New Font("Segoe UI", 9.5!, FontStyle.Regular)
        subtitleLabel.Appearance.ForeColor = Color.FromArgb(203, 213, 225)
        subtitleLabel.Appearance.TextOptions.VAlignment = VertAlignment.Top
        subtitleLabel.Appearance.Options.UseFont = True
        subtitleLabel.Appearance.Options.UseForeColor = True
        subtitleLabel.Appearance.Options.UseTextOptions = True
        headerText.Controls.Add(subtitleLabel, 0, 1)
        _paymentHeaderLayout.Controls.Add(headerText, 1, 0)
        Return _paymentHeaderLayout
    End Function

    ''' <summary>
    ''' Builds a white card with the caption in the left 42% and the right-aligned total in the
    ''' remaining 58%. The value label is kept in _paymentTotalValueLabel, which
    ''' RefreshPaymentSummary fills.
    ''' </summary>
    Private Function CreateTotalPanel() As PanelControl
        Dim panel As New PanelControl() With {
            .Dock = DockStyle.Fill,
            .BorderStyle = BorderStyles.Simple,
            .Margin = New Padding(0, 2, 0, 6),
            .Padding = New Padding(16, 6, 16, 6)
        }
        panel.Appearance.BackColor = Color.White
        panel.Appearance.BorderColor = Color.FromArgb(191, 213, 255)
        panel.Appearance.Options.UseBackColor = True
        panel.Appearance.Options.UseBorderColor = True

        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .ColumnCount = 2,
            .RowCount = 1,
            .Margin = New Padding(0)
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 42))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 58))

        Dim caption As New LabelControl() With {
            .Text = "Yekun məbləğ",
            .Dock = DockStyle.Fill,
            .AutoSizeMode = LabelAutoSizeMode.None
        }
        caption.Appearance.Font = New Font("Segoe UI", 12.0!, FontStyle.Bold)
        caption.Appearance.ForeColor = PaymentNavy
        caption.Appearance.TextOptions.VAlignment = VertAlignment.Center
        caption.Appearance.Options.UseFont = True
        caption.Appearance.Options.UseForeColor = True
        caption.Appearance.Options.UseTextOptions = True
        layout.Controls.Add(caption, 0, 0)

        _paymentTotalValueLabel = New LabelControl() With {
            .Dock = DockStyle.Fill,
            .AutoSizeMode = LabelAutoSizeMode.None
        }
        _paymentTotalValueLabel.Appearance.Font = New Font("Segoe UI", 23.0!, FontStyle.Bold)
        _paymentTotalValueLabel.Appearance.ForeColor = PaymentNavy
        _paymentTotalValueLabel.Appearance.TextOptions.HAlignment = HorzAlignment.Far
        _paymentTotalValueLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center
        _paymentTotalValueLabel.Appearance.Options.UseFont = True
        _paymentTotalValueLabel.Appearance.Options.UseForeColor = True
        _paymentTotalValueLabel.Appearance.Options.UseTextOptions = True
        layout.Controls.Add(_paymentTotalValueLabel, 1, 0)
        panel.Controls.Add(layout)
        Return panel
    End Function

    ''' <summary>
    ''' Wraps an existing caption label and spin editor in a bordered card, with the caption on the
    ''' top 38% and the value on the bottom 62%. Passing PaymentSuccess as valueColor gives the card
    ''' its green border and dark-green caption; any other colour gets the neutral border and navy
    ''' caption.
    ''' </summary>
    Private Function CreateAmountPanel(caption As LabelControl, editor As SpinEdit, surfaceColor As Color, valueColor As Color) As PanelControl
        Dim panel As New PanelControl() With {
            .Dock = DockStyle.Fill,
            .BorderStyle = BorderStyles.Simple,
            .Padding = New Padding(8, 6, 8, 6)
        }
        panel.Appearance.BackColor = surfaceColor
        panel.Appearance.BorderColor = If(valueColor = PaymentSuccess, Color.FromArgb(183, 228, 199), PaymentBorder)
        panel.Appearance.Options.UseBackColor = True
        panel.Appearance.Options.UseBorderColor = True

        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .ColumnCount = 1,
            .RowCount = 2,
            .Margin = New Padding(0)
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 38))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 62))

        ' Caption text is chosen by editor identity, not by which label is passed in. Each card
        ' therefore gets the text matching its editor.
        caption.Text = If(editor Is odenlicekmeblegspinedit, "Ödənilən məbləğ", "Qaytarılacaq məbləğ")
        caption.AutoSizeMode = LabelAutoSizeMode.None
        caption.Dock = DockStyle.Fill
        caption.Margin = New Padding(0)
        caption.Appearance.Font = New Font("Segoe UI", 10.5!, FontStyle.Bold)
        caption.Appearance.ForeColor = If(valueColor = PaymentSuccess, Color.FromArgb(21, 128, 61), PaymentNavy)
        caption.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        caption.Appearance.TextOptions.VAlignment = VertAlignment.Center
        caption.Appearance.Options.UseFont = True
        caption.Appearance.Options.UseForeColor = True
        caption.Appearance.Options.UseTextOptions = True
        layout.Controls.Add(caption, 0, 0)

        editor.Dock = DockStyle.Fill
        editor.Margin = New Padding(0)
        editor.Properties.BorderStyle = BorderStyles.NoBorder
        editor.Properties.Appearance.BackColor = surfaceColor
        editor.Properties.Appearance.ForeColor = valueColor
        editor.Properties.Appearance.Font = New Font("Segoe UI", 18.5!, FontStyle.Bold)
        editor.Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        editor.Properties.Appearance.TextOptions.VAlignment = VertAlignment.Center
        editor.Properties.Appearance.Options.UseBackColor = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseTextOptions = True
        ' Clearing the buttons drops the combo button the designer added. The display format
        ' appends the manat sign while the edit format stays plain n2, so the sign never appears
        ' in the text being typed.
        editor.Properties.Buttons.Clear()
        editor.Properties.DisplayFormat.FormatString = "#,##0.00 '₼'"
        editor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        editor.Properties.EditFormat.FormatString = "n2"
        editor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' The change editor is enabled but read-only and skipped by Tab. It is drawn with the
        ' colours set above instead of a disabled look, while still refusing input.
        If editor Is qaytarilanmeblegspinedit Then
            editor.Enabled = True
            editor.Properties.ReadOnly = True
            editor.TabStop = False
        End If
        layout.Controls.Add(editor, 0, 1)
        panel.Controls.Add(layout)
        Return panel
    End Function

    ''' <summary>
    ''' Restyles the twelve designer keypad buttons in place as white tiles with navy text and a
    ''' border. Tiles are spaced 4 px apart, and the panel's inset cell borders are turned off.
    ''' </summary>
    Private Sub ConfigureKeypad()
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Margin = New Padding(0, 3, 0, 5)
        TableLayoutPanel1.Padding = New Padding(0)
        TableLayoutPanel1.BackColor = PaymentWindowSurface
        TableLayoutPanel1.CellBorderStyle = TableLayoutPanelCellBorderStyle.None
        For Each button In {SimpleButton3, SimpleButton5, SimpleButton6, SimpleButton7, SimpleButton8, SimpleButton9,
                            SimpleButton10, SimpleButton11, SimpleButton12, SimpleButton13, SimpleButton14, SimpleButton15}
            ConfigureModernButton(button, Color.White, PaymentNavy, PaymentBorder, 14.5!, True)
            button.Margin = New Padding(4)
        Next
    End Sub

    ''' <summary>
    ''' Splits the bottom row 30/38/32 between the green receipt button, the blue receiptless button
    ''' and the red-outlined exit button. Outer margins are zero on the row edges, so the row lines
    ''' up with the cards above.
    ''' </summary>
    Private Function CreatePaymentActions() As Control
        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent,
            .ColumnCount = 3,
            .RowCount = 1,
            .Margin = New Padding(0, 4, 0, 4)
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 30))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 38))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 32))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        ConfigureModernButton(nagd_qebzvar_button, PaymentSuccess, Color.White, PaymentSuccess, 10.5!, False)
        nagd_qebzvar_button.Margin = New Padding(0, 4, 6, 4)
        layout.Controls.Add(nagd_qebzvar_button, 0, 0)

        ConfigureModernButton(nagd_qebzyox_button, PaymentPrimaryBlue, Color.White, PaymentPrimaryBlue, 10.5!, False)
        nagd_qebzyox_button.Margin = New Padding(6, 4, 6, 4)
        layout.Controls.Add(nagd_qebzyox_button, 1, 0)

        ConfigureModernButton(cixisbutton, Color.FromArgb(255, 250, 250), PaymentDanger, PaymentDanger, 10.5!, True)
        cixisbutton.Margin = New Padding(6, 4, 0, 4)
        layout.Controls.Add(cixisbutton, 2, 0)
        Return layout
    End Function

    ''' <summary>
    ''' AllowFocus and TabStop are turned off so a tap on a keypad or action button leaves focus in
    ''' the amount editor. The hover colour is a fixed darker blue for PaymentPrimaryBlue and a 6%
    ''' lighter shade for other colours; the pressed colour is 6% darker than the base.
    ''' </summary>
    Private Sub ConfigureModernButton(button As SimpleButton, backColor As Color, foreColor As Color, borderColor As Color,
                                      fontSize As Single, showBorder As Boolean)
        button.Dock = DockStyle.Fill
        button.AllowFocus = False
        button.TabStop = False
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = LookAndFeelStyle.Flat
        button.ButtonStyle = If(showBorder, BorderStyles.HotFlat, BorderStyles.NoBorder)
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        button.Appearance.BorderColor = borderColor
        button.Appearance.Font = New Font("Segoe UI", fontSize, FontStyle.Bold)
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseBorderColor = True
        button.Appearance.Options.UseFont = True
        button.AppearanceHovered.BackColor = If(backColor = PaymentPrimaryBlue, PaymentPrimaryBlueHover,
                                                ControlPaint.Light(backColor, 0.06F))
        button.AppearanceHovered.ForeColor = foreColor
        button.AppearanceHovered.Options.UseBackColor = True
        button.AppearanceHovered.Options.UseForeColor = True
        button.AppearancePressed.BackColor = ControlPaint.Dark(backColor, 0.06F)
        button.AppearancePressed.ForeColor = foreColor
        button.AppearancePressed.Options.UseBackColor = True
        button.AppearancePressed.Options.UseForeColor = True
        button.AppearanceDisabled.BackColor = Color.FromArgb(226, 232, 240)
        button.AppearanceDisabled.ForeColor = Color.FromArgb(148, 163, 184)
        button.AppearanceDisabled.Options.UseBackColor = True
        button.AppearanceDisabled.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' Shows the hidden total editor's value with the manat sign; for example, 37.4 becomes "37.40
    ''' ₼". It does nothing until CreateTotalPanel has made the label, so the EditValueChanged
    ''' handler can call it in any layout.
    ''' </summary>
    Private Sub RefreshPaymentSummary()
        If _paymentTotalValueLabel Is Nothing OrElse _paymentTotalValueLabel.IsDisposed Then Return
        _paymentTotalValueLabel.Text = MoneyText(satismeblegiSpinEdit.EditValue) & " ₼"
    End Sub

    ''' <summary>
    ''' Gives the window a 22-px corner radius, the header 12, the icon 14, the cards 15 and all
    ''' fifteen buttons 11. It is skipped before the handle exists or after disposal, since both the
    ''' deferred call and Resize can arrive at either time.
    ''' </summary>
    Private Sub ApplyModernRoundedRegions()
        If IsDisposed OrElse Not IsHandleCreated Then Return

        ApplyRoundedRegion(Me, 22)
        ApplyRoundedRegion(_paymentHeaderLayout, 12)
        ApplyRoundedRegion(_paymentIconPanel, 14)
        ApplyRoundedRegion(_paymentTotalPanel, 15)
        ApplyRoundedRegion(_paymentPaidPanel, 15)
        ApplyRoundedRegion(_paymentChangePanel, 15)

        For Each button In {SimpleButton3, SimpleButton5, SimpleButton6, SimpleButton7, SimpleButton8, SimpleButton9,
                            SimpleButton10, SimpleButton11, SimpleButton12, SimpleButton13, SimpleButton14, SimpleButton15,
                            nagd_qebzvar_button, nagd_qebzyox_button, cixisbutton}
            ApplyRoundedRegion(button, 11)
        Next
    End Sub

    ''' <summary>
    ''' The new region is assigned before the previous one is disposed, so the control never holds a
    ''' disposed region. The path is disposed by Using once the Region has been built from it.
    ''' Controls with a side of 1 px or less are skipped.
    ''' </summary>
    Private Shared Sub ApplyRoundedRegion(control As Control, radius As Integer)
        If control Is Nothing OrElse control.IsDisposed OrElse control.Width <= 1 OrElse control.Height <= 1 Then Return
        Using path = SplashSurfacePanel.CreateRoundedPath(New RectangleF(0, 0, control.Width, control.Height), radius)
            Dim oldRegion = control.Region
            control.Region = New Region(path)
            If oldRegion IsNot Nothing Then oldRegion.Dispose()
        End Using
    End Sub

    Private Sub ModernPaymentUi_Resize(sender As Object, e As EventArgs)
        ApplyModernRoundedRegions()
    End Sub

    ''' <summary>
    ''' Centres the window on the owner when one is visible, otherwise on the current screen's
    ''' working area. Example: an owner at 0,0 sized 1366×728 and a 560×590 window give Location
    ''' (403, 69).
    ''' </summary>
    Private Sub CenterModernPaymentWindow()
        Dim referenceBounds As Rectangle
        If Owner IsNot Nothing AndAlso Owner.Visible Then
            referenceBounds = Owner.Bounds
        Else
            referenceBounds = Screen.FromControl(Me).WorkingArea
        End If

        Dim referenceWa = Screen.FromRectangle(referenceBounds).WorkingArea
        ' Clipping to the working area keeps an owner that hangs off-screen or under the taskbar
        ' from pulling the dialog out of view. When there is no overlap at all, the whole working
        ' area is used instead.
        referenceBounds = Rectangle.Intersect(referenceBounds, referenceWa)
        If referenceBounds.Width <= 0 OrElse referenceBounds.Height <= 0 Then referenceBounds = referenceWa

        ' Math.Max(0, …) pins a window larger than the reference area to its top-left corner
        ' instead of giving it a negative offset.
        Location = New Point(
            referenceBounds.Left + Math.Max(0, (referenceBounds.Width - Width) \ 2),
            referenceBounds.Top + Math.Max(0, (referenceBounds.Height - Height) \ 2))
    End Sub

    ''' <summary>
    ''' Keeps the total label in step whenever the caller sets the sale total.
    ''' </summary>
    Private Sub satismeblegiSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles satismeblegiSpinEdit.EditValueChanged
        RefreshPaymentSummary()
    End Sub

    ''' <summary>
    ''' Nothing and DBNull become "0.00". Anything convertible is shown with two decimals in the
    ''' current culture, e.g. 12.5 gives "12.50". A value that fails conversion is returned as its
    ''' raw string, so logging never throws here.
    ''' </summary>
    Private Function MoneyText(value As Object) As String
        Try
            If value Is Nothing OrElse value Is DBNull.Value Then Return "0.00"
            Return Convert.ToDecimal(value).ToString("0.00")
        Catch
            Return Convert.ToString(value)
        End Try
    End Function

    ''' <summary>
    ''' Writes one multi-line PAYMENT_WINDOW entry with the three amounts, the parent form's ids and
    ''' grid row count, the terminal settings, the current shortcut settings, the focused control
    ''' and the completion flags. Any exception while gathering or writing is logged and swallowed,
    ''' so a logging failure never interrupts the flow that called it.
    ''' </summary>
    Private Sub LogPaymentWindow(actionName As String, Optional details As String = "")
        Try
            Dim sb As New Text.StringBuilder()
            sb.AppendLine("Form=nbaodenis")
            sb.AppendLine("Action=" & actionName)
            sb.AppendLine("Time=" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"))
            sb.AppendLine("TraceId=" & If(String.IsNullOrWhiteSpace(PaymentTraceId), "-", PaymentTraceId))
            sb.AppendLine("LaunchSource=" & If(String.IsNullOrWhiteSpace(LaunchSource), "Unknown", LaunchSource))
            sb.AppendLine("SaleTotal=" & MoneyText(satismeblegiSpinEdit.EditValue))
            sb.AppendLine("EnteredAmount=" & MoneyText(odenlicekmeblegspinedit.EditValue))
            sb.AppendLine("ChangeAmount=" & MoneyText(qaytarilanmeblegspinedit.EditValue))
            sb.AppendLine("IdCari=" & Convert.ToString(perakendesatis.IdcariSpinEdit.EditValue))
            sb.AppendLine("IdTip=" & Convert.ToString(perakendesatis.IdtipSpinEdit.EditValue))
            sb.AppendLine("IdOdeme=" & Convert.ToString(perakendesatis.idodeme))
            sb.AppendLine("GridRowCount=" & perakendesatis.GridView1.RowCount.ToString())
            sb.AppendLine("CashPOS=" & My.Settings.cashpos.ToString())
            sb.AppendLine("WizarPOS=" & My.Settings.wizarpos.ToString())
            sb.AppendLine("DataPay=" & My.Settings.datapay.ToString())
            sb.AppendLine("Omnitech=" & My.Settings.omnitech.ToString())
            sb.AppendLine("NBA=" & My.Settings.nba.ToString())
            sb.AppendLine("FiscalProvider=" & FiscalRegisterSettings.ProviderName(FiscalRegisterProvider.None))
            ' This goes through CurrentInteractionSettings, so every log entry also reloads the
            ' settings.
            sb.AppendLine("InteractionSettings=" & PerakendeSatisInteractionSettingsService.Describe(CurrentInteractionSettings()))
            sb.AppendLine("FocusedControl=" & FocusedControlName())
            sb.AppendLine("IsCompleting=" & _isCompleting.ToString())
            sb.AppendLine("Success=" & _success.ToString())
            If Not String.IsNullOrWhiteSpace(details) Then sb.AppendLine("Details=" & details)
            PerakendeSatisLogger.Info("PAYMENT_WINDOW", sb.ToString())
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Cash payment window log failed.", "LogPaymentWindow", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 559)
        End Try
    End Sub

    ''' <summary>
    ''' Used for final outcomes only. Setting _paymentResultLogged stops FormClosing from adding its
    ''' own Cancelled entry for the same close.
    ''' </summary>
    Private Sub MarkPaymentResult(actionName As String, Optional details As String = "")
        _paymentResultLogged = True
        LogPaymentWindow(actionName, details)
    End Sub

    ''' <summary>
    ''' Disables all three action buttons for the duration of a save, so mouse and touch cannot
    ''' start a second submit or close the window.
    ''' </summary>
    Private Sub LockUi()
        nagd_qebzvar_button.Enabled = False
        nagd_qebzyox_button.Enabled = False
        cixisbutton.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-enables the receipt and exit buttons unconditionally, but the receiptless button only
    ''' when ReceiptlessSaleAvailable allows it. A failed save therefore never reopens a path the
    ''' policy has closed.
    ''' </summary>
    Private Sub UnlockUi()
        nagd_qebzvar_button.Enabled = True
        nagd_qebzyox_button.Enabled = ReceiptlessSaleAvailable()
        cixisbutton.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the settings afresh on every call. A shortcut or policy change made elsewhere
    ''' therefore applies at the next key press or submit without reopening the window.
    ''' </summary>
    Private Function CurrentInteractionSettings() As PerakendeSatisInteractionSettings
        _interactionSettings = PerakendeSatisInteractionSettingsService.Load()
        Return _interactionSettings
    End Function


    ''' <summary>
    ''' Receiptless sale is offered only when no fiscal register is enabled and the settings policy
    ''' does not disable it; either condition alone blocks it.
    ''' </summary>
    Private Function ReceiptlessSaleAvailable() As Boolean
        Return Not FiscalRegisterSettings.IsFiscalRegisterEnabled() AndAlso
               Not PerakendeSatisInteractionSettingsService.IsReceiptlessDisabled(CurrentInteractionSettings())
    End Function

    ''' <summary>
    ''' Used only for logging. Any exception from reading the active control yields "unknown" rather
    ''' than breaking the log entry.
    ''' </summary>
    Private Function FocusedControlName() As String
        Try
            If ActiveControl Is Nothing Then Return "none"
            Return ActiveControl.Name & " (" & ActiveControl.GetType().Name & ")"
        Catch
            Return "unknown"
        End Try
    End Function


    ''' <summary>
    ''' Builds the bracketed shortcut suffix for a button caption. The id "None", in any letter
    ''' case, gives an empty suffix, so the button shows its plain label.
    ''' </summary>
    Private Function ShortcutCaption(shortcutId As String) As String
        If String.Equals(shortcutId, "None", StringComparison.OrdinalIgnoreCase) Then Return ""
        Return " [" & PerakendeSatisInteractionSettingsService.ShortcutDisplayName(shortcutId) & "]"
    End Function

    ''' <summary>
    ''' Sets both submit captions from the current shortcut settings and enables the receiptless
    ''' button only when allowed. When the policy disables receiptless sales, that button shows a
    ''' fixed notice instead of a shortcut.
    ''' </summary>
    Private Sub ApplyInteractionSettingsToPaymentUi()
        Dim settings = CurrentInteractionSettings()
        nagd_qebzvar_button.Text = "Nağd" & ShortcutCaption(settings.ReceiptPaymentShortcut)
        If PerakendeSatisInteractionSettingsService.IsReceiptlessDisabled(settings) Then
            nagd_qebzyox_button.Text = "Qəbzsiz bağlıdır"
        Else
            nagd_qebzyox_button.Text = "Qəbzsiz" & ShortcutCaption(settings.ReceiptlessPaymentShortcut)
        End If
        nagd_qebzyox_button.Enabled = ReceiptlessSaleAvailable()
    End Sub

    ''' <summary>
    ''' Read-and-clear: returns the pending shortcut label once and resets it, so a later mouse
    ''' click is not attributed to an earlier shortcut. A blank value falls back to the caller's
    ''' default.
    ''' </summary>
    Private Function ConsumeSubmitSource(defaultSource As String) As String
        Dim source = _pendingSubmitSource
        _pendingSubmitSource = Nothing
        If String.IsNullOrWhiteSpace(source) Then Return defaultSource
        Return source
    End Function

    ''' <summary>
    ''' Runs the matching submit button's click with _pendingSubmitSource already set, so the submit
    ''' is logged with the shortcut as its source rather than a button press.
    ''' </summary>
    Private Sub TriggerPaymentShortcut(isQebzVar As Boolean, shortcutId As String)
        Dim action = If(isQebzVar, "ReceiptSale", "ReceiptlessSale")
        Dim source = "Shortcut:" & PerakendeSatisInteractionSettingsService.ShortcutDisplayName(shortcutId)
        _pendingSubmitSource = source
        Try
            LogPaymentWindow("ShortcutTriggered", "Action=" & action & "; Source=" & source & "; DeviceNote=Windows keyboard message; physical keyboard and keyboard-wedge scanner cannot be distinguished")
            If isQebzVar Then
                ' PerformClick invokes the Async Sub click handler. That handler reaches
                ' ConsumeSubmitSource before its first Await, so it takes the source while this
                ' call is still on the stack.
                nagd_qebzvar_button.PerformClick()
            Else
                nagd_qebzyox_button.PerformClick()
            End If
        Finally
            ' Clears the source only if it still holds this call's own value, i.e. no handler
            ' consumed it; any other value is left untouched.
            If String.Equals(_pendingSubmitSource, source, StringComparison.Ordinal) Then _pendingSubmitSource = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Shows the busy cursor and the saving message. DoEvents lets them paint before the save work
    ''' runs on the UI thread. DoEvents also dispatches queued input, and KeyDown and
    ''' ExecuteTransactionAsync both check _isCompleting before doing anything.
    ''' </summary>
    Private Sub ShowWait()
        Try
            Cursor = Cursors.WaitCursor
            msglabel.Text = "Satış qeyd olunur..."
            msglabel.Show()
            System.Windows.Forms.Application.DoEvents()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "ShowWait", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 657)
        End Try
    End Sub

    ''' <summary>
    ''' Only restores the cursor. The status label is left showing, so the last message stays
    ''' visible.
    ''' </summary>
    Private Sub HideWait()
        Try
            Cursor = Cursors.Default
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "HideWait", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 665)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in this order. A shutdown bypass or a completed sale closes freely. A running
    ''' save, or remainingPaid = False, cancels the close with a message. Otherwise the close proceeds and is
    ''' logged as a cancellation if no result was recorded.
    ''' </summary>
    Private Sub nagdodenis_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If ApplicationShutdownCoordinator.ShouldBypassCloseGuard(e) Then Return
            If _success Then Return
            If _isCompleting Then
                msglabel.Text = "Əməliyyat gedir, zəhmət olmasa gözləyin..."
                msglabel.Show()
                LogPaymentWindow("CloseBlocked", "Reason=PaymentCompleting; CloseReason=" & e.CloseReason.ToString())
                e.Cancel = True
            Else
                If remainingPaid = False Then
                    msglabel.Text = "Lütfən qalıq ödənişi tamamlayın."
                    msglabel.Show()
                    LogPaymentWindow("CloseBlocked", "Reason=RemainingPaymentIncomplete; CloseReason=" & e.CloseReason.ToString())
                    e.Cancel = True
                Else
                    If Not _paymentResultLogged Then
                        MarkPaymentResult("Cancelled", "CloseReason=" & e.CloseReason.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_FormClosing", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 694)
            msglabel.Text = "Form bağlanarkən bir xəta baş verdi."
            msglabel.Show()
            ' A failure inside this guard also cancels the close, so an error here keeps the
            ' window open.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Sets the termalayar setting to a fixed Jet 4.0 OLE DB connection string for terminal.mdb. On
    ''' failure the message goes to msglabel, which stays hidden unless something later calls Show.
    ''' </summary>
    Public Sub terminalayaryukle()
        Try
            My.Settings("termalayar") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=terminal.mdb;"
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "terminalayaryukle", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 706)
            msglabel.Text = "Terminal ayarları yüklənərkən bir xəta baş verdi: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Applies the shortcut captions and receiptless state first, so the buttons are right on first
    ''' paint. It then hides the total editor and the status line. If the caller prefilled a paid
    ''' amount equal to the total, the change is set to 0 before the Opened entry is logged.
    ''' </summary>
    Private Sub Hiseliodeme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ApplyInteractionSettingsToPaymentUi()

            satismeblegiSpinEdit.Hide()
            msglabel.Hide()

            If CDec(odenlicekmeblegspinedit.EditValue) = CDec(satismeblegiSpinEdit.EditValue) Then
                qaytarilanmeblegspinedit.EditValue = 0D
            End If

            LogPaymentWindow("Opened", "")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Hiseliodeme_Load", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 727)
            msglabel.Text = "Form yüklənərkən bir xəta baş verdi."
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every activation. Returning from a message box therefore selects the whole amount
    ''' again, and the next keypad or typed digit replaces it instead of appending to it.
    ''' </summary>
    Private Sub nagdodenis_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Try
            odenlicekmeblegspinedit.SelectAll()
            odenlicekmeblegspinedit.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_Activated", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 884)
            msglabel.Text = "Form aktifleştirilərkən xəta baş verdi."
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so this handler sees keys before the focused editor. Keys are matched
    ''' against freshly loaded settings in this order: receipt shortcut, then receiptless shortcut,
    ''' then Escape. A shortcut configured as Escape therefore submits instead of exiting.
    ''' </summary>
    Private Sub nagdodenis_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' While a save runs, every key is swallowed, Escape included, so neither a shortcut
            ' nor exit can start during it.
            If _isCompleting Then
                e.SuppressKeyPress = True
                Return
            End If
            Dim settings = CurrentInteractionSettings()
            LogPaymentWindow("KeyDown", "Key=" & e.KeyCode.ToString() & "; Modifiers=" & e.Modifiers.ToString() & "; ReceiptShortcut=" & settings.ReceiptPaymentShortcut &
                             "; ReceiptlessShortcut=" & settings.ReceiptlessPaymentShortcut & "; ReceiptlessPolicy=" & settings.ReceiptlessSalePolicy)

            If PerakendeSatisInteractionSettingsService.Matches(settings.ReceiptPaymentShortcut, e) Then
                TriggerPaymentShortcut(True, settings.ReceiptPaymentShortcut)
                e.SuppressKeyPress = True
                e.Handled = True
            ElseIf PerakendeSatisInteractionSettingsService.Matches(settings.ReceiptlessPaymentShortcut, e) Then
                ' A matching receiptless key is suppressed even when the sale is not allowed, so
                ' it neither submits nor reaches the amount editor as input.
                If ReceiptlessSaleAvailable() Then
                    TriggerPaymentShortcut(False, settings.ReceiptlessPaymentShortcut)
                Else
                    LogPaymentWindow("ShortcutIgnored", "Action=ReceiptlessSale; Reason=ReceiptlessDisabled; Key=" & e.KeyCode.ToString() & "; Modifiers=" & e.Modifiers.ToString())
                End If
                e.SuppressKeyPress = True
                e.Handled = True
            ElseIf e.KeyCode = Keys.Escape Then
                cixisbutton.PerformClick()
                e.SuppressKeyPress = True
                e.Handled = True
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_KeyDown", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 926)
            msglabel.Text = "Əməliyyat zamanı xəta baş verdi."
        End Try
    End Sub

    Private Sub SimpleButton_Click(sender As Object, e As EventArgs)
        Try
            Dim clickedButton = DirectCast(sender, SimpleButton)
            odenlicekmeblegspinedit.Focus()
            SendKeys.Send(clickedButton.Text)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton_Click", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 938)
            msglabel.Text = "Əməliyyat zamanı xəta baş verdi: " & ex.Message
        End Try
    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs)
        Try
            odenlicekmeblegspinedit.Focus()
            odenlicekmeblegspinedit.Text = ""
            odenlicekmeblegspinedit.SelectAll()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton13_Click", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 949)
            msglabel.Text = "Əməliyyat zamanı xəta baş verdi: " & ex.Message
        End Try
    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs)
        Try
            odenlicekmeblegspinedit.Focus()
            SendKeys.Send(".")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton15_Click", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 959)
            msglabel.Text = "Əməliyyat zamanı xəta baş verdi: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs after every close, successful or not. It asks the parent form to recalculate its grid,
    ''' empties its TextEdit1 and returns focus to it.
    ''' </summary>
    Private Sub nagdodenis_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            perakendesatis.TriggerGridViewCalculations()
            perakendesatis.TextEdit1.Text = ""
            perakendesatis.Focus()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_FormClosed", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 970)
            msglabel.Text = "Form bağlanarkən xəta baş verdi."
        End Try
    End Sub

    Private Sub cixisbutton_Click(sender As Object, e As EventArgs)
        Try
            nagd_qebzvar_button.Enabled = False
            nagd_qebzyox_button.Enabled = False
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "cixisbutton_Click", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 981)
            msglabel.Text = "Form bağlanarkən xəta baş verdi."
        End Try
    End Sub

    ''' <summary>
    ''' Change = paid − sale total, with the total parsed from the parent form's LabelControl5 text
    ''' rather than from satismeblegiSpinEdit. Example: label "37.40" and 50 entered give 12.60,
    ''' while 30 entered gives 0; the change is never negative. If either value fails to parse, a
    ''' message box appears on that edit.
    ''' </summary>
    Private Sub odenlicekmeblegspinedit_EditValueChanged_1(sender As Object, e As EventArgs) Handles odenlicekmeblegspinedit.EditValueChanged
        Try
            Dim satisMebleg As Decimal
            Dim odenilenMebleg As Decimal
            If Decimal.TryParse(perakendesatis.LabelControl5.Text, satisMebleg) AndAlso Decimal.TryParse(odenlicekmeblegspinedit.EditValue.ToString(), odenilenMebleg) Then
                If odenilenMebleg > satisMebleg Then
                    qaytarilanmeblegspinedit.EditValue = odenilenMebleg - satisMebleg
                Else
                    qaytarilanmeblegspinedit.EditValue = 0D
                End If
            Else
                MsgBox("Satış məbləği və ya ödənilən məbləği düzgün daxil edin.")
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "odenlicekmeblegspinedit_EditValueChanged_1", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 1005)
            msglabel.Text = "Məbləğ dəyişdirilərkən xəta baş verdi."
        End Try
    End Sub

    ''' <summary>
    ''' Logs the cancel before closing, so FormClosing finds a result already recorded and does not
    ''' add a second Cancelled entry.
    ''' </summary>
    Private Sub cixisbutton_Click_1(sender As Object, e As EventArgs) Handles cixisbutton.Click
        MarkPaymentResult("Cancelled", "Button=Cancel")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each keypad digit handler focuses the amount editor first, because SendKeys types into
    ''' whichever control has focus. The keystroke is queued and arrives after the handler returns.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("7")

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("8")
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("9")
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("4")
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("5")
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("6")
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("1")
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("2")
    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("3")
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send("0")
    End Sub

    ''' <summary>
    ''' Sends a period even though the button's caption shows a comma.
    ''' </summary>
    Private Sub SimpleButton15_Click_1(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        odenlicekmeblegspinedit.Focus()
        SendKeys.Send(".")
    End Sub

    ''' <summary>
    ''' Empties the editor; its EditValueChanged handler then recomputes the change.
    ''' </summary>
    Private Sub SimpleButton13_Click_1(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        odenlicekmeblegspinedit.Clear()
    End Sub
    ''' <summary>
    ''' Gate before the real save. Receipt sales go straight through. Receiptless sales first need
    ''' ReceiptlessSaleAvailable and, when the settings require it, a Yes in a warning dialog that
    ''' shows the row count and the total. A refusal at either step returns before any lock, flag or
    ''' parent state is touched.
    ''' </summary>
    Private Async Function SubmitTransactionAsync(isQebzVar As Boolean, submitSource As String) As Task
        Dim settings = CurrentInteractionSettings()
        If Not isQebzVar Then
            If Not ReceiptlessSaleAvailable() Then
                LogPaymentWindow("ReceiptlessBlocked", "Source=" & submitSource & "; FiscalProvider=" & FiscalRegisterSettings.ProviderName(FiscalRegisterProvider.None) & "; Policy=" & settings.ReceiptlessSalePolicy)
                CustomMessageError.Show("Qəbzsiz satış bu kassada bağlıdır." & Environment.NewLine & "Satışı qəbzli şəkildə tamamlayın.")
                Return
            End If

            If PerakendeSatisInteractionSettingsService.RequiresReceiptlessConfirmation(settings) Then
                LogPaymentWindow("ReceiptlessConfirmationShown", "Source=" & submitSource)
                ' Button2 (No) is the default, so an Enter key arriving at this dialog declines
                ' the receiptless sale.
                Dim confirmResult = DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Qəbzsiz nağd satışı təsdiqləyirsiniz?" & Environment.NewLine & Environment.NewLine &
                                                        "Məhsul sətri: " & perakendesatis.GridView1.RowCount.ToString() & Environment.NewLine &
                                                        "Yekun məbləğ: " & MoneyText(satismeblegiSpinEdit.EditValue) & " ₼" & Environment.NewLine &
                                                        "Bu seçimdə qəbz çap edilməyəcək.",
                                                        "Qəbzsiz satış təsdiqi",
                                                        MessageBoxButtons.YesNo,
                                                        MessageBoxIcon.Warning,
                                                        MessageBoxDefaultButton.Button2)
                LogPaymentWindow("ReceiptlessConfirmationResult", "Source=" & submitSource & "; Result=" & confirmResult.ToString())
                If confirmResult <> DialogResult.Yes Then Return
            End If
        End If

        Await ExecuteTransactionAsync(isQebzVar, submitSource)

    End Function

    ''' <summary>
    ''' Runs one save: it guards re-entry, validates the amount length, locks the buttons, writes
    ''' paid and change onto the parent form, then calls the parent's fiscal, receipt or receiptless
    ''' save. Both success and failure close the window through BeginInvoke, so Close runs after
    ''' this method and its Finally have finished, and FormClosing sees the final flags.
    ''' </summary>
    Private Async Function ExecuteTransactionAsync(isQebzVar As Boolean, submitSource As String) As Task
        If _isCompleting Then
            LogPaymentWindow("SubmitIgnored", "Reason=AlreadyCompleting; QebzVar=" & isQebzVar.ToString() & "; Source=" & submitSource)
            Exit Function
        End If
        ' Set before validation, so a second click or shortcut arriving during DoEvents or the
        ' await is refused as SubmitIgnored.
        _isCompleting = True
        _success = False
        LogPaymentWindow("SubmitClicked", "QebzVar=" & isQebzVar.ToString() & "; Source=" & submitSource)
        ' PaymentFlowActive is cleared again in Finally. PaymentErrorShown is reset here and
        ' checked in Catch: if it has become True by then, the generic error box is not shown.
        perakendesatis.PaymentFlowActive = True
        perakendesatis.PaymentErrorShown = False
        Try
            ' Rejects text longer than nine characters, e.g. "1234567.89" (ten characters), before
            ' anything is locked. The Exit still runs Finally, which re-enables the buttons
            ' because _success is False.
            If odenlicekmeblegspinedit.Text.Length > 9 Then
                odenlicekmeblegspinedit.SelectAll()
                msglabel.Text = "Məbləğ çox böyükdür, yenidən cəhd edin."
                msglabel.Show()
                LogPaymentWindow("ValidationFailed", "Reason=EnteredAmountTooLarge; QebzVar=" & isQebzVar.ToString() & "; Source=" & submitSource)
                _isCompleting = False
                Exit Function
            End If

            LockUi()
            ShowWait()

            ' An entered amount at or below the total, zero included, is written to the parent as
            ' the exact total with no change. Only a larger amount is written as tendered, with
            ' the difference as change; for example, 50 on 37.40 gives 12.60.
            If CDec(odenlicekmeblegspinedit.EditValue) <= CDec(satismeblegiSpinEdit.EditValue) Then
                perakendesatis.odenenSpinEdit.EditValue = satismeblegiSpinEdit.EditValue
                perakendesatis.qaytarSpinEdit.EditValue = 0D
            Else
                perakendesatis.odenenSpinEdit.EditValue = odenlicekmeblegspinedit.EditValue
                perakendesatis.qaytarSpinEdit.EditValue = odenlicekmeblegspinedit.EditValue - satismeblegiSpinEdit.EditValue
            End If


            ' Receipt path: with a fiscal register enabled, the bank field is set to 0 before the
            ' awaited fiscal sale; otherwise the non-fiscal save runs synchronously. The
            ' receiptless path always uses nbqebzyoxsaxla.
            If isQebzVar Then
                If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                    perakendesatis.bankSpinEdit.EditValue = 0
                    Await perakendesatis.ExecuteSelectedFiscalSaleAsync()
                Else
                    perakendesatis.nbqaimeasaxla()
                End If
            Else
                perakendesatis.nbqebzyoxsaxla()
            End If
            ' Reached only when the save call returned without throwing. _success is set before
            ' the deferred Close, so that close passes FormClosing without being blocked.
            _success = True
            _isCompleting = False
            remainingPaid = True
            msglabel.Text = "Ödəmə uğurla tamamlandı."
            msglabel.Show()
            MarkPaymentResult("Completed", "Button=OK; QebzVar=" & isQebzVar.ToString() & "; Source=" & submitSource)
            BeginInvoke(Sub() Me.Close())
        Catch ex As Exception
            ' Error path: the outcome is logged as Error and the flags are reset, so the pending
            ' Close is not blocked by FormClosing. The window still closes after the error box.
            Dim transactionError As Exception = ex
            PerakendeSatisLogger.Write(transactionError, "", "ExecuteTransactionAsync", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 837)
            MarkPaymentResult("Error", "Button=OK; QebzVar=" & isQebzVar.ToString() & "; Source=" & submitSource & "; Message=" & transactionError.Message)
            HideWait()
            UnlockUi()
            _success = False
            _isCompleting = False
            remainingPaid = True
            ' The generic error box appears only while PaymentErrorShown is still False. Setting
            ' it prevents a repeat within the same payment flow.
            If Not perakendesatis.PaymentErrorShown Then
                perakendesatis.PaymentErrorShown = True
                CustomMessageError.Show("ƏMƏLİYYAT İCRA OLUNMADI!" & Environment.NewLine &
                                        "Serverlə əlaqə kəsildi və ya baza xətası baş verdi." & Environment.NewLine &
                                        "Zəhmət olmasa serveri yoxlayın və yenidən cəhd edin.")
            End If
            BeginInvoke(Sub() Me.Close())
        Finally
            ' Always restores the cursor and clears the parent's payment-flow flag. Buttons are
            ' re-enabled only after a failed or rejected submit while the window is still shown.
            HideWait()
            perakendesatis.PaymentFlowActive = False
            If Not _success AndAlso IsHandleCreated AndAlso Visible Then
                Try
                    UnlockUi()
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch", "ExecuteTransactionAsync", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Ralmerix\perakende\nbaodenis.vb", 872)
                End Try
            End If
        End Try
    End Function


    ''' <summary>
    ''' ConsumeSubmitSource runs before the first Await, so a source set by TriggerPaymentShortcut
    ''' is picked up; a plain click falls back to the ButtonOrTouch label.
    ''' </summary>
    Private Async Sub nagd_qebzvar_button_Click_1(sender As Object, e As EventArgs) Handles nagd_qebzvar_button.Click
        Await SubmitTransactionAsync(True, ConsumeSubmitSource("ButtonOrTouch:ReceiptSale"))
    End Sub

    ''' <summary>
    ''' Receiptless counterpart of the receipt click. The availability check and the optional
    ''' confirmation in SubmitTransactionAsync apply even when the button itself is enabled.
    ''' </summary>
    Private Async Sub nagd_qebzyox_button_Click(sender As Object, e As EventArgs) Handles nagd_qebzyox_button.Click
        Await SubmitTransactionAsync(False, ConsumeSubmitSource("ButtonOrTouch:ReceiptlessSale"))
    End Sub
End Class
