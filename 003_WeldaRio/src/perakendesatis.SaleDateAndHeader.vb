Imports System.Data
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Globalization
Imports DevExpress.XtraBars.Docking2010.Views.Tabbed
Imports FastReport
Imports System.Threading
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Runtime.InteropServices

Partial Public Class perakendesatis
    Inherits Form

    ''' <summary>
    ''' Wires the date card created by ApplySelviRoHeaderBranding for sale-date changes. It
    ''' returns early when that card was never built, so the feature simply stays off if the
    ''' branding step bailed out.
    ''' </summary>
    Private Sub InitializeSaleDateOverrideExperience()
        If _dateHeaderInfo Is Nothing Then Return

        ' The card, its icon and its value label each get the hand cursor and the double-click
        ' handler. A double-click on a child control does not reach the card's own handler.
        _dateHeaderInfo.Card.Cursor = Cursors.Hand
        _dateHeaderInfo.Icon.Cursor = Cursors.Hand
        _dateHeaderInfo.ValueLabel.Cursor = Cursors.Hand
        _dateHeaderInfo.Card.AccessibleDescription = "Satış tarixini dəyişmək üçün iki dəfə klikləyin"

        AddHandler _dateHeaderInfo.Card.DoubleClick, AddressOf SaleDateHeader_DoubleClick
        AddHandler _dateHeaderInfo.Icon.DoubleClick, AddressOf SaleDateHeader_DoubleClick
        AddHandler _dateHeaderInfo.ValueLabel.DoubleClick, AddressOf SaleDateHeader_DoubleClick

        ' Draws the first state of the card: today's date in the normal colours, or the override
        ' colours if a date is already chosen.
        UpdateSaleDateHeaderPresentation()
    End Sub

    ''' <summary>
    ''' Runs on a double-click anywhere on the date card. The steps are: the IsSatisKampaniyaSale
    ''' mode check, then the campaign check, then the password dialog, then the date picker. Any
    ''' refusal or cancel leaves _selectedSaleDate unchanged, except the campaign block, which also
    ''' clears it.
    ''' </summary>
    Private Sub SaleDateHeader_DoubleClick(sender As Object, e As EventArgs)
        If Not IsSatisKampaniyaSale() Then
            XtraMessageBox.Show("Tarix yalnız satış rejimində dəyişdirilə bilər.",
                                "Satış tarixi",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
        Else
            Dim blockReason As String = Nothing
            If Not TryEnsureSaleDateOverrideAllowed(blockReason) Then
                ' A running campaign, or a failed campaign check, also cancels an override chosen
                ' earlier. The warning shown is the block reason plus the note that the date went
                ' back to today.
                blockReason = ClearSaleDateOverrideForCampaign(blockReason)
                XtraMessageBox.Show(blockReason,
                                    "Satış tarixi dəyişdirilmədi",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)
            Else
                Dim initialDate As Date

                ' Authorisation comes before the date picker. If ShowAuthorizationDialog returns
                ' False, the handler exits and nothing is changed. Using disposes the dialog on
                ' that early Return too.
                Using authorizationForm As New iadeparol()
                    If Not authorizationForm.ShowAuthorizationDialog(Me) Then Return
                End Using

                ' The picker opens on the current override if there is one, otherwise on today.
                initialDate = If(_selectedSaleDate.HasValue, _selectedSaleDate.Value.Date, Date.Today)

                Using dateDialog As New SaleDateSelectionDialog(initialDate)
                    If dateDialog.ShowDialog(Me) <> DialogResult.OK Then Return

                    ' Choosing today is stored as no override (Nothing) rather than as a date.
                    ' This returns the header to its normal colours and makes the save path use
                    ' the plain current time.
                    If dateDialog.SelectedDate.Date = Date.Today Then
                        _selectedSaleDate = Nothing
                    Else
                        _selectedSaleDate = dateDialog.SelectedDate.Date
                    End If
                End Using

                ' Repaints the card with the new date and colours, then returns keyboard focus to
                ' TextEdit1 so the cashier can keep entering items.
                UpdateSaleDateHeaderPresentation()
                TextEdit1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pərakəndə satışda tarixi seçildikdə üstəlik aktiv satış kampaniyası yoxlanır.
    ''' </summary>
    Private Function TryEnsureSaleDateOverrideAllowed(ByRef reason As String) As Boolean
        ' Cleared first so callers never see a reason left over from an earlier call.
        reason = Nothing

        Try
            ' Asks the campaign service, with the shop connection string and the current local
            ' time, whether a campaign is active. True means the date may not be changed.
            If _satisKampaniyaService.AktivKampaniyaVar(My.Settings.datamagazaConnectionString, DateTime.Now) Then
                reason =
                    "Hazırda aktiv satış kampaniyası var. Kampaniya aktiv olduğu müddətdə satış tarixini dəyişdirmək olmaz."
                Return False
            End If
        Catch ex As Exception
            ' Any failure of the check blocks the change, so an unreachable database never lets a
            ' date override through. The exception is logged and its message is appended to the
            ' reason shown to the user.
            PerakendeSatisLogger.Write(ex,
                                       "Tarix dəyişməzdən əvvəl kampaniya vəziyyəti yoxlanmadı.",
                                       "TryEnsureSaleDateOverrideAllowed")
            reason =
                "Kampaniya vəziyyəti yoxlanıla bilmədi. Tarix dəyişikliyi təhlükəsizlik üçün dayandırıldı." +
                Environment.NewLine +
                ex.Message
            Return False
        End Try

        ' True only when the service answered and reported no active campaign.
        Return True
    End Function

    ''' <summary>
    ''' A guard for code paths that must not go on with an override while a campaign is active.
    ''' Unlike the double-click handler, it reports the block by throwing InvalidOperationException,
    ''' with the override already cleared and the combined message as its text.
    ''' </summary>
    Private Sub AssertSaleDateOverrideAllowed()
        ' No override or not an IsSatisKampaniyaSale sale means there is nothing to check, so the
        ' service is not called.
        If Not SaleDateOverrideIsActive OrElse Not IsSatisKampaniyaSale() Then
            Return
        End If

        Dim blockReason As String = Nothing
        If Not TryEnsureSaleDateOverrideAllowed(blockReason) Then
            Throw New InvalidOperationException(ClearSaleDateOverrideForCampaign(blockReason))
        End If
    End Sub

    ''' <summary>
    ''' Clears the override and repaints the header, then returns the reason with a second line
    ''' saying the date went back to today. With no override active, it returns the reason untouched
    ''' and changes nothing.
    ''' </summary>
    Private Function ClearSaleDateOverrideForCampaign(reason As String) As String
        If Not SaleDateOverrideIsActive Then
            Return reason
        End If

        _selectedSaleDate = Nothing
        UpdateSaleDateHeaderPresentation()

        Return reason +
               Environment.NewLine +
               "Dəyişdirilmiş tarix ləğv edildi və satış tarixi bu günə qaytarıldı."
    End Function

    ''' <summary>
    ''' Stamps the current invoice row, the QaimelerBindingSource.Current DataRowView, with the sale
    ''' dates. It throws if there is no current row, so the invoice must be bound before this runs.
    ''' </summary>
    Private Sub ApplySaleBusinessDateAndAudit()
        Dim currentRow = TryCast(QaimelerBindingSource.Current, DataRowView)
        If currentRow Is Nothing Then
            Throw New InvalidOperationException("Satış qaiməsi tarix üçün hazırlanmayıb.")
        End If

        ' One timestamp is read once, so tarix1, tarix2 and saat all come from the same instant.
        Dim operationMoment = DateTime.Now
        Dim effectiveSaleDate = operationMoment
        If SaleDateOverrideIsActive AndAlso IsSatisKampaniyaSale() Then
            ' An override keeps the chosen day but today's clock time. If the chosen day is two
            ' days ago and the clock reads 14:25:07, tarix1 and tarix2 get that earlier day at
            ' 14:25:07, while saat keeps today at 14:25:07.
            effectiveSaleDate = _selectedSaleDate.Value.Date.Add(operationMoment.TimeOfDay)
        End If

        currentRow("tarix1") = effectiveSaleDate
        currentRow("tarix2") = effectiveSaleDate
        currentRow("saat") = operationMoment

        If SaleDateOverrideIsActive AndAlso IsSatisKampaniyaSale() Then
            ' The audit text holds today's date and the chosen date, both as dd.MM.yyyy under the
            ' invariant culture. It is written into the invoice notes column qeydler.
            Dim auditLine =
                String.Format(CultureInfo.InvariantCulture,
                              "Satış tarixi dəyişdirildi: {0:dd.MM.yyyy} → {1:dd.MM.yyyy}",
                              Date.Today,
                              _selectedSaleDate.Value.Date)

            ' Convert.ToString turns a DBNull note into an empty string before trimming.
            Dim currentNote = Convert.ToString(currentRow("qeydler")).Trim()
            ' An ordinal search skips appending when the same line is already present, so stamping
            ' the same row twice does not repeat it. Because the text includes today's date,
            ' stamping on a later day adds a second line.
            If currentNote.IndexOf(auditLine, StringComparison.Ordinal) < 0 Then
                ' An empty note becomes just the audit line; otherwise the line is added on a new
                ' line under the existing text.
                currentRow("qeydler") =
                    If(String.IsNullOrWhiteSpace(currentNote),
                       auditLine,
                       currentNote + Environment.NewLine + auditLine)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renders the date card from _selectedSaleDate: either the override date in the orange
    ''' override colours with a tooltip giving the date, or today in the cyan default colours. It is
    ''' also called from UpdateHeaderInfoCards, so every header text change repaints it.
    ''' </summary>
    Private Sub UpdateSaleDateHeaderPresentation()
        If _dateHeaderInfo Is Nothing Then Return

        ' The Azerbaijani culture is given explicitly, so month and weekday names do not depend on
        ' the thread culture the constructor sets later.
        Dim azCulture As New CultureInfo("az-Latn-AZ")
        Dim currentDate = If(_selectedSaleDate.HasValue, _selectedSaleDate.Value.Date, Date.Today)
        _dateHeaderInfo.ValueLabel.Text = currentDate.ToString("d MMMM, dddd", azCulture)

        If SaleDateOverrideIsActive Then
            _dateHeaderInfo.Card.FillColor = Color.FromArgb(255, 247, 237)
            _dateHeaderInfo.Card.BorderColor = Color.FromArgb(251, 146, 60)
            _dateHeaderInfo.ValueLabel.ForeColor = Color.FromArgb(154, 52, 18)
            ' SetHeaderInfoToolTip uses _customerHeaderToolTip without a null check. This works
            ' because _dateHeaderInfo only exists after branding has already created that tooltip.
            SetHeaderInfoToolTip(_dateHeaderInfo,
                                 "Dəyişdirilmiş satış tarixi: " & currentDate.ToString("dd.MM.yyyy") &
                                 ". Dəyişmək üçün iki dəfə klikləyin.")
        Else
            _dateHeaderInfo.Card.FillColor = Color.FromArgb(236, 254, 255)
            _dateHeaderInfo.Card.BorderColor = Color.FromArgb(165, 243, 252)
            _dateHeaderInfo.ValueLabel.ForeColor = Color.FromArgb(15, 23, 42)
            SetHeaderInfoToolTip(_dateHeaderInfo,
                                 "Satış tarixini dəyişmək üçün iki dəfə klikləyin.")
        End If
    End Sub

    ''' <summary>
    ''' Drops any override when the form closes.
    ''' </summary>
    Private Sub SaleDateFormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        _selectedSaleDate = Nothing
    End Sub

    ''' <summary>
    ''' The fields are set before InitializeComponent. Branding must run after InitializeComponent
    ''' because it reuses designer controls. InitializeSaleDateOverrideExperience must follow
    ''' branding, which creates _dateHeaderInfo.
    ''' </summary>
    Public Sub New()
        _satisKampaniyaService = New SatisKampaniyaService()
        ' SemaphoreSlim(1, 1) lets only one holder in at a time.
        _satisKampaniyaRefreshGate = New SemaphoreSlim(1, 1)
        _satisKampaniyaByRow = New Dictionary(Of DataRow, SatisKampaniyaHesabSetri)()
        _satisKampaniyaReturnSourceByRow = New Dictionary(Of DataRow, Integer)()
        _satisKampaniyaTimer = New System.Windows.Forms.Timer()
        _satisKampaniyaSnapshotVersion = -1
        ' A new Guid for each form instance.
        _satisKampaniyaApplicationKey = Guid.NewGuid()
        osk = "C:\Windows\System32\osk.exe"
        _isCompletingSale = False
        _pendingCashPaymentSource = Nothing
        _activeSaleTraceId = Nothing
        _perakendeSatisAyar = New PerakendeSatisAyar()
        _isSyncingTotals = False
        _lastKnownSaleTotal = 0D
        _startupEnvironmentLogged = False
        celdsatis = "xml\celdsatis.xml"
        carid = CStr(1)
        iademebleg = 0D
        yekunum = 0D
        s = True
        h = True
        token = Nothing
        sales = New List(Of SaleResponseData)()
        ' The set compares its strings case-insensitively.
        _unknownQaliq = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        _lastWarnKey = ""
        _lastWarnAt = DateTime.MinValue
        Satisqiymetler = 1D
        textEditContent = String.Empty
        elapsedTime = 0

        InitializeComponent()
        ApplySelviRoHeaderBranding()
        InitializeSaleDateOverrideExperience()
        PerakendeSatisLogger.InstallGlobalHandlers()
        PerakendeSatisLogger.Info("perakendesatis.New", "Pərakəndə satış ekranı açıldı")
        PerakendeLogEmailService.Start()
        terminalyukle()
        layotyukle()
        InitializeSatisKampaniyaExperience()

        ' The thread culture switches to Azerbaijani only after the header is built. After this,
        ' culture-dependent formatting on this thread follows az rules.
        Dim culture As CultureInfo = CultureInfo.CreateSpecificCulture("az")
        Thread.CurrentThread.CurrentCulture = culture
        Thread.CurrentThread.CurrentUICulture = culture
        ' Resets the DevExpress editor localizer to its default after the culture change.
        DevExpress.XtraEditors.Controls.Localizer.Active = DevExpress.XtraEditors.Controls.Localizer.CreateDefaultLocalizer()

        ' Loads only the rows for the user id taken from the login form giris. The ToString
        ' results on these two calls are discarded.
        IstifadecilerTableAdapter.FillBy(Setperakende.istifadeciler, CInt(My.Forms.giris.istifadeciid)).ToString()
        SelahiyetlerTableAdapter.FillBy(Setperakende.selahiyetler, CInt(My.Forms.giris.istifadeciid)).ToString()
        AyarTableAdapter.Fill(Setayar.Ayar)
        RefreshPerakendeSatisAyar()
        NbaayarTableAdapter.Fill(TerminalDataSet.nbaayar)
        SaticilarTableAdapter.Fill(Setperakende.Saticilar)
        AmbarlarTableAdapter.Fill(Setperakende.ambarlar)
        SirketTableAdapter.Fill(Setayar.sirket)
        Me.Text = "SelviRo"
        MehsulolcuTableAdapter.Fill(Setperakende.mehsulolcu)
        selahiyetyukle()
        qaliqkontroltimer()
        miqdaryoxla()
        ' Timer3 starts last, after every table and setting above has been loaded.
        Timer3.Start()
    End Sub

    Private Sub RefreshPerakendeSatisAyar()
        _perakendeSatisAyar = PerakendeSatisAyarRepository.Load()
    End Sub

    ' =========================================================
    ' ===       SMART HEADER INFO CARDS + LOGO HELPERS        ===
    ' =========================================================

    Private Sub ApplySelviRoHeaderBranding()
        ' If Label1 or its parent is missing, no card, logo or price label is built. Every later
        ' Update method then finds its field Nothing and returns early.
        If Label1 Is Nothing OrElse Label1.Parent Is Nothing Then Return

        ' Read once here; it decides the colour of the price accent bar and whether the demo
        ' warning label exists.
        Dim isDemo As Boolean = IsDemoModeActive()
        ' The logo control takes Label1's place and anchor, and Label1 is hidden.
        Label1.Visible = False

        _selviRoLogo = New SelviRoLogoControl() With {
            .Location = New Point(6, 4),
            .Size = New Size(180, 40),
            .Anchor = Label1.Anchor,
            .Cursor = Cursors.Hand,
            .AccessibleDescription = "SelviRo saytını aç"
        }
        AddHandler _selviRoLogo.Click, AddressOf SelviRoLogo_Click
        Label1.Parent.Controls.Add(_selviRoLogo)
        _selviRoLogo.BringToFront()

        ' Placed at x = 198, just past the logo, which ends at 6 + 180 = 186.
        _customerHeaderCard = New Guna.UI2.WinForms.Guna2Panel() With {
            .Name = "CustomerHeaderCard",
            .Location = New Point(198, 6),
            .Size = New Size(260, 38),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left,
            .BorderRadius = 13,
            .BorderThickness = 1,
            .BorderColor = Color.FromArgb(96, 165, 250),
            .FillColor = Color.FromArgb(219, 234, 254),
            .Cursor = Cursors.Hand
        }

        _customerHeaderIcon = New PictureBox() With {
            .Name = "CustomerHeaderIcon",
            .Location = New Point(10, 6),
            .Size = New Size(26, 26),
            .BackColor = Color.Transparent,
            .Cursor = Cursors.Hand,
            .Image = SelviRoVisualStyle.CreateMenuIcon(SelviRoMenuIcon.Customer,
                                                          Color.FromArgb(37, 99, 235), 28),
            .SizeMode = PictureBoxSizeMode.CenterImage
        }

        _customerHeaderLabel = New Label() With {
            .Name = "CustomerHeaderLabel",
            .Location = New Point(43, 0),
            .Size = New Size(207, 38),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right,
            .AutoEllipsis = True,
            .BackColor = Color.Transparent,
            .ForeColor = Color.FromArgb(30, 64, 175),
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .Cursor = Cursors.Hand
        }

        _customerHeaderCard.Controls.Add(_customerHeaderIcon)
        _customerHeaderCard.Controls.Add(_customerHeaderLabel)

        AddHandler _customerHeaderCard.Click, AddressOf CustomerHeaderCard_Click
        AddHandler _customerHeaderIcon.Click, AddressOf CustomerHeaderCard_Click
        AddHandler _customerHeaderLabel.Click, AddressOf CustomerHeaderCard_Click
        ' Label6 stays the source of the customer name even though it is hidden below. Its
        ' TextChanged event keeps the card in step.
        AddHandler Label6.TextChanged, AddressOf CustomerSourceLabel_TextChanged

        Guna2GradientPanel1.Controls.Add(_customerHeaderCard)
        _customerHeaderCard.BringToFront()

        _customerHeaderToolTip = New ToolTip() With {
            .AutoPopDelay = 5000,
            .InitialDelay = 350,
            .ReshowDelay = 100
        }

        ' These controls stay as hidden data sources. Their TextChanged handlers copy their text
        ' into the new cards.
        Label2.Visible = False
        Label3.Visible = False
        Guna2PictureBox1.Visible = False
        BarStaticItem2.Visible = False
        BarStaticItem6.Visible = False

        _timeHeaderInfo = AddHeaderInfoCard("TimeHeaderCard", New Point(466, 6), New Size(96, 38),
                                            SelviRoMenuIcon.Clock,
                                            Color.FromArgb(37, 99, 235),
                                            Color.FromArgb(239, 246, 255),
                                            Color.FromArgb(147, 197, 253), 10.0!,
                                            AnchorStyles.Top Or AnchorStyles.Left)
        ' The time card shows short text centred and is never cut off with an ellipsis.
        _timeHeaderInfo.ValueLabel.AutoEllipsis = False
        _timeHeaderInfo.ValueLabel.TextAlign = ContentAlignment.MiddleCenter

        _dateHeaderInfo = AddHeaderInfoCard("DateHeaderCard", New Point(570, 6), New Size(196, 38),
                                            SelviRoMenuIcon.Calendar,
                                            Color.FromArgb(8, 145, 178),
                                            Color.FromArgb(236, 254, 255),
                                            Color.FromArgb(165, 243, 252), 9.0!,
                                            AnchorStyles.Top Or AnchorStyles.Left)

        ' The right-side cards and control boxes are placed from the header's right edge. With a
        ' width of 1000, the user card spans 682 to 810, the register card 816 to 908, and the two
        ' control boxes start at 914 and 956. Right anchoring keeps them in place on resize.
        Dim headerDivider As Integer = Guna2GradientPanel1.ClientSize.Width
        _userHeaderInfo = AddHeaderInfoCard("UserHeaderCard", New Point(headerDivider - 318, 6), New Size(128, 38),
                                            SelviRoMenuIcon.Customer,
                                            Color.FromArgb(124, 58, 237),
                                            Color.FromArgb(245, 243, 255),
                                            Color.FromArgb(221, 214, 254), 9.5!,
                                            AnchorStyles.Top Or AnchorStyles.Right)

        _terminalHeaderInfo = AddHeaderInfoCard("TerminalHeaderCard", New Point(headerDivider - 184, 6), New Size(92, 38),
                                                SelviRoMenuIcon.Sale,
                                                Color.FromArgb(217, 119, 6),
                                                Color.FromArgb(255, 251, 235),
                                                Color.FromArgb(253, 230, 138), 9.0!,
                                                AnchorStyles.Top Or AnchorStyles.Right)

        AddHandler Label2.TextChanged, AddressOf HeaderInfoSource_TextChanged
        AddHandler Label3.TextChanged, AddressOf HeaderInfoSource_TextChanged
        AddHandler BarStaticItem2.TextChanged, AddressOf HeaderInfoSource_TextChanged
        AddHandler BarStaticItem6.TextChanged, AddressOf HeaderInfoSource_TextChanged

        ApplyModernControlBoxStyle(headerDivider)

        Label6.Visible = False
        LabelControl12.Visible = False

        Guna2GradientPanel3.BackColor = Color.FromArgb(248, 250, 252)
        Guna2GradientPanel3.FillColor = Color.FromArgb(248, 250, 252)
        Guna2GradientPanel3.FillColor2 = Color.FromArgb(239, 246, 255)
        Guna2GradientPanel3.BorderColor = Color.FromArgb(203, 213, 225)
        Guna2GradientPanel3.BorderThickness = 1

        _salePriceAccent = New Panel() With {
            .Name = "SalePriceAccent",
            .Location = New Point(14, 8),
            .Size = New Size(4, 24),
            .BackColor = If(isDemo, Color.FromArgb(220, 38, 38), Color.FromArgb(37, 99, 235))
        }

        ' The price label starts at 28 beside the accent bar. In demo mode it moves to 194, which
        ' is the warning label's x of 28 plus its width of 158 plus an 8-pixel gap.
        Dim salePriceX As Integer = 28
        If isDemo Then
            _saleDemoWarningLabel = New Label() With {
                .Name = "SaleDemoWarningLabel",
                .Text = "DEMO BAZA  •  TEST",
                .Location = New Point(28, 0),
                .Size = New Size(158, 40),
                .AutoEllipsis = False,
                .BackColor = Color.Transparent,
                .ForeColor = Color.FromArgb(220, 38, 38),
                .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
                .TextAlign = ContentAlignment.MiddleLeft,
                .TabStop = False
            }
            salePriceX = 194
        End If

        _salePriceLabel = New Label() With {
            .Name = "SalePriceLabel",
            .Location = New Point(salePriceX, 0),
            .Size = New Size(215, 40),
            .AutoEllipsis = True,
            .BackColor = Color.Transparent,
            .ForeColor = Color.FromArgb(15, 63, 124),
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .Cursor = Cursors.Hand,
            .AccessibleDescription = "Satış qiymətini seç"
        }
        AddHandler _salePriceLabel.Click, AddressOf SalePriceLabel_Click
        AddHandler LabelControl12.TextChanged, AddressOf SalePriceSourceLabel_TextChanged

        ' Controls are added and then brought to the front in this order, so all three sit above
        ' the panel's existing children.
        Guna2GradientPanel3.Controls.Add(_salePriceAccent)
        If _saleDemoWarningLabel IsNot Nothing Then
            Guna2GradientPanel3.Controls.Add(_saleDemoWarningLabel)
        End If
        Guna2GradientPanel3.Controls.Add(_salePriceLabel)
        _salePriceAccent.BringToFront()
        If _saleDemoWarningLabel IsNot Nothing Then
            _saleDemoWarningLabel.BringToFront()
        End If
        _salePriceLabel.BringToFront()

        ' Fills the new controls with the current texts; after this, only the TextChanged handlers
        ' update them.
        UpdateCustomerHeader()
        UpdateSalePriceLabel()
        UpdateHeaderInfoCards()
    End Sub

    ''' <summary>
    ''' Baza DEMO olsa true qaytarır.
    ''' </summary>
    Private Function IsDemoModeActive() As Boolean
        ' DemoEnvironment.IsActive is passed a delegate that reads the stored connection string,
        ' and its result is used as is.
        Return Foundation.Runtime.DemoEnvironment.IsActive(Function() DbConnectionStore.ReadConnectionString(Nothing, False))
    End Function

    ''' <summary>
    ''' Builds one rounded card with an icon and a bold value label, adds it to Guna2GradientPanel1,
    ''' and returns the three parts together. Callers can then restyle the card and set tooltips on
    ''' all of them.
    ''' </summary>
    Private Function AddHeaderInfoCard(name As String, location As Point, size As Size, iconKind As SelviRoMenuIcon,
        accentColor As Color, fillColor As Color, borderColor As Color, fontSize As Single,
        anchor As AnchorStyles) As HeaderInfoElements
        Dim card As New Guna.UI2.WinForms.Guna2Panel() With {
            .Name = name,
            .Location = location,
            .Size = size,
            .Anchor = anchor,
            .BorderRadius = 12,
            .BorderThickness = 1,
            .BorderColor = borderColor,
            .FillColor = fillColor
        }

        ' A 20-pixel icon at y = 9 is vertically centred in the 38-pixel card height (9 + 20 + 9).
        Dim icon As New PictureBox() With {
            .Name = name & "Icon",
            .Location = New Point(8, 9),
            .Size = New Size(20, 20),
            .BackColor = Color.Transparent,
            .Image = SelviRoVisualStyle.CreateMenuIcon(iconKind, accentColor, 24),
            .SizeMode = PictureBoxSizeMode.CenterImage
        }

        ' The label starts at 34 and is 40 pixels narrower than the card, leaving a 6-pixel right
        ' margin. A 96-wide card gets a 56-wide label, and Math.Max keeps the width at least 1 for
        ' very narrow cards.
        Dim valueLabel As New Label() With {
            .Name = name & "Value",
            .Location = New Point(34, 0),
            .Size = New Size(Math.Max(1, size.Width - 40), size.Height),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right,
            .AutoEllipsis = True,
            .BackColor = Color.Transparent,
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Font = New Font("Segoe UI", fontSize, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        card.Controls.Add(icon)
        card.Controls.Add(valueLabel)
        Guna2GradientPanel1.Controls.Add(card)
        card.BringToFront()

        Return New HeaderInfoElements With {
            .Card = card,
            .Icon = icon,
            .ValueLabel = valueLabel
        }
    End Function

    ''' <summary>
    ''' Places the two control boxes 38 pixels square in the right-hand strip, 86 and 44 pixels from
    ''' the header's edge. The second box hovers red with a white icon.
    ''' </summary>
    Private Sub ApplyModernControlBoxStyle(headerWidth As Integer)
        Guna2ControlBox2.Location = New Point(headerWidth - 86, 6)
        Guna2ControlBox2.Size = New Size(38, 38)
        Guna2ControlBox2.BorderRadius = 10
        Guna2ControlBox2.FillColor = Color.Transparent
        Guna2ControlBox2.IconColor = Color.FromArgb(71, 85, 105)
        Guna2ControlBox2.HoverState.FillColor = Color.FromArgb(219, 234, 254)
        Guna2ControlBox2.HoverState.IconColor = Color.FromArgb(37, 99, 235)

        Guna2ControlBox1.Location = New Point(headerWidth - 44, 6)
        Guna2ControlBox1.Size = New Size(38, 38)
        Guna2ControlBox1.BorderRadius = 10
        Guna2ControlBox1.FillColor = Color.Transparent
        Guna2ControlBox1.IconColor = Color.FromArgb(71, 85, 105)
        Guna2ControlBox1.HoverState.FillColor = Color.FromArgb(239, 68, 68)
        Guna2ControlBox1.HoverState.IconColor = Color.White
    End Sub

    Private Sub HeaderInfoSource_TextChanged(sender As Object, e As EventArgs)
        UpdateHeaderInfoCards()
    End Sub

    ''' <summary>
    ''' Copies the hidden source texts into the visible cards and redraws the date card.
    ''' </summary>
    Private Sub UpdateHeaderInfoCards()
        If _timeHeaderInfo IsNot Nothing Then
            _timeHeaderInfo.ValueLabel.Text = Label2.Text
        End If
        UpdateSaleDateHeaderPresentation()
        If _userHeaderInfo IsNot Nothing Then
            _userHeaderInfo.ValueLabel.Text = BarStaticItem2.Text
        End If
        If _terminalHeaderInfo IsNot Nothing Then
            _terminalHeaderInfo.ValueLabel.Text = BarStaticItem6.Text
        End If

        ' The tooltip does not exist until branding creates it, so tooltips are skipped before
        ' then.
        If _customerHeaderToolTip Is Nothing Then Return
        SetHeaderInfoToolTip(_userHeaderInfo, "İstifadəçi: " & BarStaticItem2.Text)
        SetHeaderInfoToolTip(_terminalHeaderInfo, "Kassa: " & BarStaticItem6.Text)
    End Sub

    ''' <summary>
    ''' Sets the same tooltip on all three parts, because hovering a child control does not show the
    ''' parent card's tooltip.
    ''' </summary>
    Private Sub SetHeaderInfoToolTip(info As HeaderInfoElements, text As String)
        If info Is Nothing Then Return
        _customerHeaderToolTip.SetToolTip(info.Card, text)
        _customerHeaderToolTip.SetToolTip(info.Icon, text)
        _customerHeaderToolTip.SetToolTip(info.ValueLabel, text)
    End Sub

    Private Sub CustomerSourceLabel_TextChanged(sender As Object, e As EventArgs)
        UpdateCustomerHeader()
    End Sub

    Private Sub UpdateCustomerHeader()
        If _customerHeaderLabel Is Nothing Then Return

        ' An empty or whitespace name falls back to the default retail-customer label.
        Dim customerName As String = Label6.Text.Trim()
        If String.IsNullOrWhiteSpace(customerName) Then
            customerName = "Pərakəndə Müştəri"
        End If

        _customerHeaderLabel.Text = customerName
        _customerHeaderCard.AccessibleDescription = "Müştəri: " & customerName
        If _customerHeaderToolTip IsNot Nothing Then
            Dim toolTipText As String = "Müştəri: " & customerName & Environment.NewLine &
                                        "Partnyor seçmək üçün klikləyin"
            _customerHeaderToolTip.SetToolTip(_customerHeaderCard, toolTipText)
            _customerHeaderToolTip.SetToolTip(_customerHeaderIcon, toolTipText)
            _customerHeaderToolTip.SetToolTip(_customerHeaderLabel, toolTipText)
        End If
    End Sub

    Private Sub SalePriceSourceLabel_TextChanged(sender As Object, e As EventArgs)
        UpdateSalePriceLabel()
    End Sub

    Private Sub UpdateSalePriceLabel()
        If _salePriceLabel Is Nothing Then Return

        Dim salePriceName As String = LabelControl12.Text.Trim()
        If String.IsNullOrWhiteSpace(salePriceName) Then
            salePriceName = "Satış Qiyməti 1"
        End If

        ' The down-arrow suffix marks the label as a drop-down.
        _salePriceLabel.Text = salePriceName & "  ▾"
        If _customerHeaderToolTip IsNot Nothing Then
            _customerHeaderToolTip.SetToolTip(_salePriceLabel, "Satış qiyməti 1 və ya 2 seçmək üçün klikləyin")
        End If
    End Sub

    Private Sub CustomerHeaderCard_Click(sender As Object, e As EventArgs)
        OpenPartnerSelection()
    End Sub

    Private Sub SalePriceLabel_Click(sender As Object, e As EventArgs)
        ' Opens the existing sale-price menu item's drop-down just below the label, so both entry
        ' points use the same choices.
        SatışQiymətləriToolStripMenuItem.DropDown.Show(_salePriceLabel, New Point(0, _salePriceLabel.Height))
    End Sub

    Private Sub SelviRoLogo_Click(sender As Object, e As EventArgs)
        ' UseShellExecute opens the address in the default browser. A failure is logged and shown
        ' to the cashier instead of being thrown.
        Try
            Dim psi As New ProcessStartInfo("https://www.product-site.example") With {
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "SelviRo saytı açılmadı.", NameOf(SelviRoLogo_Click))
            CustomMessageError.Show("SelviRo saytı açıla bilmədi")
        End Try
    End Sub

    Private Function QaligiOlmayanMehsulSatilmasin() As Boolean
        ' Settings that are not loaded count as False.
        Return _perakendeSatisAyar IsNot Nothing AndAlso _perakendeSatisAyar.BitenMehsul
    End Function

    Private Function SatisdaMiqdarQaligiGorunsun() As Boolean
        Return _perakendeSatisAyar IsNot Nothing AndAlso _perakendeSatisAyar.MiqdarQaliq
    End Function

    Private Function ActiveSaleTraceIdText() As String
        ' Returns "-" when no trace id is set, so log text never has an empty id.
        If String.IsNullOrWhiteSpace(_activeSaleTraceId) Then Return "-"
        Return _activeSaleTraceId
    End Function

End Class
