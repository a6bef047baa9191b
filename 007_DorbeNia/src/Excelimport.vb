Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text
Imports System.Threading
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraWizard

''' <summary>
''' Drives a five-page wizard that adds spreadsheet or CSV rows to the product table or the
''' customer/supplier table. The chosen target sets tabloAd, the file is read off the UI thread into
''' dt, and the mapping page pairs each insertable SQL Server column with a combo box of file
''' headers. Leaving the mapping page runs a worker-thread preflight that produces a duplicate plan
''' and counts format warnings. The plan is cached with a signature of target, file, row count,
''' mapping and defaults. The import reuses the plan only while that signature still matches,
''' inserts the plan's rows in one transaction, and logs the outcome.
''' </summary>
Public Class Excelimport

    Dim filePath As String = ""
    Dim fileName As String = ""
    ''' <summary>
    ''' Holds the rows read from the chosen file. Mapping values are column indexes into this table,
    ''' so replacing it (a new file) has to be followed by a rebuild of the mapping panel and a
    ''' dropped prepared plan, which the file button does.
    ''' </summary>
    Dim dt As New DataTable()
    Dim conStr As String = ""

    ''' <summary>
    ''' Target table name, only ever set to "mehsul" or "cariler" in this class. It goes directly
    ''' into the column lookup and the INSERT text, and it decides the required fields and whether
    ''' the idolcu/edv defaults apply.
    ''' </summary>
    Dim tabloAd As String = "mehsul"
    ''' <summary>
    ''' Scrollable panel rebuilt by vtGetir_ve_PanelQur. TryCollectImportConfiguration reads the
    ''' mapping back from its cb_ combo boxes and ReadDefaultInt reads its def_ text boxes, so these
    ''' control names are what link the UI to the import.
    ''' </summary>
    Dim panelMap As Panel
    Private lblStatus As Label
    ''' <summary>
    ''' Polled by the import's row loop, which runs on the UI thread. The stop button sets it and
    ''' also cancels importCancellation, which the preflight watches instead.
    ''' </summary>
    Private cancelRequested As Boolean = False
    Private btnCancel As SimpleButton

    ''' <summary>
    ''' Started for each import run and read by GetEtaText to estimate the remaining time from the
    ''' rows written so far.
    ''' </summary>
    Private sw As Stopwatch
    ''' <summary>
    ''' Text of the last finished import in this session. The log viewer shows it first and reads
    ''' the log file only when it is empty.
    ''' </summary>
    Private lastRunLog As String = ""

    'DBdəki real sutunlar (string)
    Private currentDbCols As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    'Yeni sutun uzunluqlarini yoxlamaq ucun
    Private currentDbTextLengths As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Result of the last successful file read. Besides the data, it supplies the sheet name,
    ''' header row number, source format and warnings used in the summaries. It is reset to Nothing
    ''' while a new file is read.
    ''' </summary>
    Private currentDocument As ExcelImportDocument
    ''' <summary>
    ''' Replaced at the start of every preflight and every import run; the preflight passes its
    ''' token to the worker thread.
    ''' </summary>
    Private importCancellation As CancellationTokenSource
    Private headerPanel As Panel
    Private fileSummaryLabel As Label
    Private importWizard As WizardControl
    Private targetPage As WizardPage
    Private filePage As WizardPage
    Private mappingPage As WizardPage
    Private reviewPage As WizardPage
    Private importPage As WizardPage
    Private mappingHost As Panel
    Private reviewSummaryLabel As Label
    Private reviewDetailsMemo As MemoEdit
    Private reviewOperationRow As FlowLayoutPanel
    Private reviewProgressBar As ProgressBar
    Private importStatusHost As Panel
    Private importButtonRow As FlowLayoutPanel
    ''' <summary>
    ''' Cached preflight result. It is valid only together with preparedMapping, preparedDefaults
    ''' and preparedMappingSignature, and InvalidatePreparedImport clears all four at once so they
    ''' cannot disagree.
    ''' </summary>
    Private preparedPlan As ExcelImportDuplicatePlan
    ''' <summary>
    ''' Output of BuildMappingSignature for the configuration that produced preparedPlan. Comparing
    ''' it with a fresh signature tells whether the cached plan still fits the current target, file
    ''' and mapping.
    ''' </summary>
    Private preparedMappingSignature As String = ""
    Private preparedMapping As Dictionary(Of String, Integer)
    Private preparedDefaults As Dictionary(Of String, Object)
    ''' <summary>
    ''' True while a file read, preflight or import runs. The import button and wizard navigation
    ''' return early while it is set, and InvalidatePreparedImport does not re-enable the import
    ''' button during it.
    ''' </summary>
    Private operationRunning As Boolean = False


    'Ədədi dəqiqliklər (2 və 3 rəqəm)
    Private dec2 As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "aqiymet", "sqiymet", "sqiymet2", "gelir", "perakendeqiymet", "faiz", "satisqiymet2"
    }
    ''' <summary>
    ''' Both precision sets lead into the same branch of ConvertCellValueStrict, which parses a
    ''' Decimal and returns it unrounded; the split into two and three digits is not applied
    ''' anywhere in this class.
    ''' </summary>
    Private dec3 As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "ilkqaliq", "icsay", "evvelkiborc"
    }
    'Tam ədəd sutunlari
    Private ints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "idolcu", "plu", "idtedaukcu", "idkateqoriya", "idqrub", "edv", "edvderece", "codetype"
    }
    'BIT-tipli sutunlar (VB int gəlir! 0/1 kimi saxla)
    Private bits As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"aktiv", "edvdaxil"}

    'Tarix sutunlari
    Private dts As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"qeydtarix"}

    ' NOT NULL və default gerektirən məcburi sətir sutunları (NULL olmasin deyə boş mətn yazilir)
    Private notNullCols As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"sqiymet2"}

    'Display adlari
    Private etiketler As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"mehsul","Məhsul adı"},
        {"barkod","Barkod"},
        {"kod","Kod"},
        {"aqiymet","Alış qiyməti"},
        {"sqiymet","Satış qiyməti"},
        {"sqiymet2","Satış qiyməti 2"},
        {"idolcu","Ölçü vahidi"},
        {"ilkqaliq","İlkin qalığ"},
        {"icsay","İç say"},
        {"plu","PLU kodu"},
        {"edv","ƏDV"},
        {"idqrub","Qrup ID"},
        {"kodu","Kodu"},
        {"cariad","Cari adı"},
        {"adsoyad","Ad Soyad"},
        {"firma","Firma"},
        {"tel1","Telefon 1"},
        {"tel2","Telefon 2"},
        {"email1","E-poçt 1"},
        {"email2","E-poçt 2"},
        {"unvan","Ünvan"},
        {"qeydler","Qeydlər"},
        {"aktiv","Aktiv"},
        {"qeydtarix","Qeyd tarixi"},
        {"istifadeci","İstifadəçi"},
        {"satisqiymet2","Satış qiyməti 2"},
        {"evvelkiborc","Əvvəlki borc"}
    }

    'Siralama arzusu (birinci olanlar yuxarıda)
    Private oncelikli As List(Of String) = New List(Of String) From {"mehsul", "barkod", "cariad", "kod", "kodu", "aqiymet", "sqiymet", "sqiymet2", "satisqiymet2", "idolcu", "ilkqaliq", "icsay", "plu", "edv"}

    Private Sub Excelimport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection string is read once here and reused by the column lookup, the
            ' preflight and the import. If it cannot be read, the form closes before any UI is
            ' built, because every later step needs the database.
            conStr = DbConnectionStore.ReadConnectionString(Nothing, False)
        Catch ex As Exception
            XtraMessageBox.Show("Verilənlər bazası bağlantısı təhlükəsiz şəkildə oxunmadı. Parametrlər > Verilənlər bazası bölməsindən bağlantını yoxlayın." & Environment.NewLine & Environment.NewLine & TranslateError(ex.Message), "Bağlantı hazır deyil", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Return
        End Try

        ' Must run before the status label is created. It builds the wizard and sets
        ' importStatusHost, and that field decides where the label is placed.
        ConfigureModernImportUi()

        ' With the wizard present, the label fills the status area of the import page. The
        ' absolute position and AutoSize matter only in the fallback layout that has no status
        ' host.
        lblStatus = New Label() With {
            .Dock = If(importStatusHost Is Nothing, DockStyle.None, DockStyle.Fill),
            .AutoSize = importStatusHost Is Nothing,
            .Left = 24,
            .Top = Me.PanelControl1.Top - 28,
            .Text = "",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }
        If importStatusHost Is Nothing Then
            lblStatus.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
            Me.Controls.Add(lblStatus)
        Else
            importStatusHost.Controls.Add(lblStatus)
        End If
        ' The designer progress bar stays hidden until an operation starts; SetImportBusy and the
        ' import loop show it.
        ProgressBar1.Visible = False
        ProgressBar1.BringToFront()

        'NO "PanelMap" BIND ON LOAD.
    End Sub

    Private Sub ConfigureModernImportUi()
        Me.Text = "Excel-dən məlumat idxalı"
        Me.WindowState = FormWindowState.Normal
        Me.MinimumSize = New Size(900, 620)
        Me.MaximizeBox = True
        Me.BackColor = Color.FromArgb(244, 247, 251)
        Me.Font = New Font("Segoe UI", 9.5F)

        ' The size is limited to the working area of the owner's screen (or of this form when
        ' there is no owner) minus a 48 px margin, but never below MinimumSize. Example: a
        ' 1366x728 working area gives min(1180, 1318) = 1180 by min(780, 680) = 680, so the form
        ' opens at 1180x680.
        Dim ownerScreen = Screen.FromControl(If(Me.Owner, Me)).WorkingArea
        Dim preferredWidth = Math.Min(1180, ownerScreen.Width - 48)
        Dim preferredHeight = Math.Min(780, ownerScreen.Height - 48)
        Me.Size = New Size(Math.Max(Me.MinimumSize.Width, preferredWidth), Math.Max(Me.MinimumSize.Height, preferredHeight))
        Me.StartPosition = FormStartPosition.CenterParent

        ' The header panel temporarily hosts the designer controls restyled below.
        ' BuildImportWizardUi moves most of them onto wizard pages and then disposes this panel.
        headerPanel = New Panel() With {
            .Location = New Point(20, 18),
            .Size = New Size(Me.ClientSize.Width - 40, 158),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right,
            .BackColor = Color.White,
            .Padding = New Padding(16)
        }
        ' Draws a one-pixel border; the -1 keeps the right and bottom edges inside the client
        ' area.
        AddHandler headerPanel.Paint, Sub(sender, e)
                                          Dim panel = DirectCast(sender, Panel)
                                          Using pen As New Pen(Color.FromArgb(226, 232, 240))
                                              e.Graphics.DrawRectangle(pen, 0, 0, panel.ClientSize.Width - 1, panel.ClientSize.Height - 1)
                                          End Using
                                      End Sub

        Dim titleLabel = New Label() With {
            .Location = New Point(18, 12),
            .Size = New Size(550, 32),
            .Text = "Excel-dən təhlükəsiz məlumat idxalı",
            .Font = New Font("Segoe UI", 16.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42)
        }
        headerPanel.Controls.Add(titleLabel)

        excelimportbutton.Text = "Fayl seç"
        excelimportbutton.Location = New Point(18, 54)
        excelimportbutton.Size = New Size(150, 44)
        StyleImportButton(excelimportbutton, Color.FromArgb(37, 99, 235), Color.White)

        GroupBox1.Text = "Məlumat növü"
        GroupBox1.Location = New Point(180, 49)
        GroupBox1.Size = New Size(210, 58)
        mehsulcheckedit.Location = New Point(12, 24)
        caricheckedit.Location = New Point(106, 24)

        yuklebutton.Text = "Ön yoxla və import et"
        yuklebutton.Location = New Point(405, 54)
        yuklebutton.Size = New Size(190, 44)
        StyleImportButton(yuklebutton, Color.FromArgb(15, 118, 110), Color.White)

        SimpleButton1.Text = "Son nəticə"
        SimpleButton1.Location = New Point(610, 54)
        SimpleButton1.Size = New Size(125, 44)
        StyleImportButton(SimpleButton1, Color.White, Color.FromArgb(51, 65, 85))

        CheckEdit1.Properties.Caption = "Ətraflı logu faylda saxla"
        CheckEdit1.Location = New Point(750, 65)
        CheckEdit1.Size = New Size(220, 24)

        fileSummaryLabel = New Label() With {
            .Location = New Point(18, 112),
            .Size = New Size(headerPanel.ClientSize.Width - 36, 30),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right,
            .Text = "Başlamaq üçün məhsul və ya cari seçib Excel/CSV faylını açın.",
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(71, 85, 105),
            .AutoEllipsis = True
        }
        headerPanel.Controls.Add(excelimportbutton)
        headerPanel.Controls.Add(GroupBox1)
        headerPanel.Controls.Add(yuklebutton)
        headerPanel.Controls.Add(SimpleButton1)
        headerPanel.Controls.Add(CheckEdit1)
        headerPanel.Controls.Add(fileSummaryLabel)
        Me.Controls.Add(headerPanel)
        headerPanel.BringToFront()

        PanelControl1.Height = 34
        ProgressBar1.Height = 30
        ' The wizard page builders take the designer controls out of headerPanel by adding them to
        ' new parents, so this call has to follow the restyling above.
        BuildImportWizardUi()
    End Sub

    Private Sub BuildImportWizardUi()
        ' Every page starts with navigation blocked. The handlers open it again once the page's
        ' precondition holds: a target is chosen, a file with rows is loaded, the mapping has its
        ' required fields, or the preflight found rows to import.
        importWizard = New WizardControl() With {
            .Dock = DockStyle.Fill,
            .WizardStyle = WizardStyle.Wizard97,
            .AllowTransitionAnimation = False,
            .NextText = "Davam et >",
            .PreviousText = "< Geri",
            .CancelText = "Ləğv et",
            .FinishText = "Bağla"
        }

        targetPage = New WizardPage() With {
            .Text = "1/5 · Məlumat növünü seçin",
            .DescriptionText = "Excel faylından məhsul və ya cari məlumatları idxal edə bilərsiniz."
        }
        targetPage.AllowBack = False
        targetPage.AllowNext = False

        filePage = New WizardPage() With {
            .Text = "2/5 · Faylı seçin",
            .DescriptionText = ".xlsx, .xlsm, .xls, .csv və .txt formatları dəstəklənir."
        }
        filePage.AllowNext = False

        mappingPage = New WizardPage() With {
            .Text = "3/5 · Sütunları uyğunlaşdırın",
            .DescriptionText = "Proqram başlıqları avtomatik seçir; məcburi sahələri yoxlayın."
        }
        mappingPage.AllowNext = False

        reviewPage = New WizardPage() With {
            .Text = "4/5 · Ön yoxlama nəticəsi",
            .DescriptionText = "Duplikat, boş sahə və format problemləri bazaya yazılmadan əvvəl ayrılır."
        }
        reviewPage.AllowNext = False

        importPage = New WizardPage() With {
            .Text = "5/5 · İmportu başladın",
            .DescriptionText = "Yalnız əvvəlcədən təsdiqlənmiş sətirlər verilənlər bazasına yazılacaq."
        }
        importPage.AllowNext = False
        importPage.AllowFinish = False

        ' The page builders must run after all five pages exist, because ConfigureTargetWizardPage
        ' calls ImportTargetChanged, which reads filePage when a target is checked.
        ConfigureTargetWizardPage()
        ConfigureFileWizardPage()
        ConfigureMappingWizardPage()
        ConfigureReviewWizardPage()
        ConfigureImportWizardPage()

        importWizard.Pages.AddRange(New BaseWizardPage() {targetPage, filePage, mappingPage, reviewPage, importPage})
        ' NextClick is where the wizard's own navigation is overridden for the mapping step;
        ' Finish and Cancel both just close the form.
        AddHandler importWizard.NextClick, AddressOf ImportWizard_NextClick
        AddHandler importWizard.FinishClick, Sub(sender, e) Me.Close()
        AddHandler importWizard.CancelClick, Sub(sender, e) Me.Close()
        AddHandler importWizard.CustomizeCommandButtons, AddressOf ImportWizard_CustomizeCommandButtons
        Me.Controls.Add(importWizard)
        importWizard.BringToFront()

        ' Controls still inside the header at this point are disposed with it: the title label,
        ' and the group box whose radio buttons were already moved onto the target page.
        If headerPanel IsNot Nothing Then
            Me.Controls.Remove(headerPanel)
            headerPanel.Dispose()
            headerPanel = Nothing
        End If
    End Sub

    Private Sub ConfigureTargetWizardPage()
        Dim layout = New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(54), .BackColor = Color.FromArgb(244, 247, 251)}
        Dim table = New TableLayoutPanel() With {.Dock = DockStyle.Top, .Height = 260, .ColumnCount = 2, .RowCount = 1}
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))

        ' The two radio buttons become large toggle tiles. Because both sit in one parent table,
        ' they stay mutually exclusive.
        ConfigureTargetChoice(mehsulcheckedit, "MƏHSULLAR" & Environment.NewLine & Environment.NewLine & "Məhsul adı, barkod, qiymətlər, ölçü vahidi və stok məlumatları")
        ConfigureTargetChoice(caricheckedit, "CARİLƏR" & Environment.NewLine & Environment.NewLine & "Müştəri və təchizatçı adı, əlaqə və ilkin borc məlumatları")
        table.Controls.Add(mehsulcheckedit, 0, 0)
        table.Controls.Add(caricheckedit, 1, 0)

        AddHandler mehsulcheckedit.CheckedChanged, AddressOf ImportTargetChanged
        AddHandler caricheckedit.CheckedChanged, AddressOf ImportTargetChanged
        layout.Controls.Add(table)
        targetPage.Controls.Add(layout)
        ' Called once by hand so that the Next button reflects a radio button that is already
        ' checked when the page is built.
        ImportTargetChanged(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Flat style is needed for the FlatAppearance colours, including the checked background, to
    ''' take effect.
    ''' </summary>
    Private Shared Sub ConfigureTargetChoice(ByVal choice As RadioButton, ByVal text As String)
        choice.Appearance = Appearance.Button
        choice.Dock = DockStyle.Fill
        choice.Margin = New Padding(10)
        choice.Padding = New Padding(24)
        choice.Text = text
        choice.TextAlign = ContentAlignment.MiddleLeft
        choice.FlatStyle = FlatStyle.Flat
        choice.FlatAppearance.BorderColor = Color.FromArgb(203, 213, 225)
        choice.FlatAppearance.BorderSize = 1
        choice.FlatAppearance.CheckedBackColor = Color.FromArgb(219, 234, 254)
        choice.FlatAppearance.MouseOverBackColor = Color.FromArgb(239, 246, 255)
        choice.Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)
        choice.ForeColor = Color.FromArgb(30, 41, 59)
    End Sub

    Private Sub ConfigureFileWizardPage()
        Dim layout = New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(54), .BackColor = Color.FromArgb(244, 247, 251)}
        Dim panel = New TableLayoutPanel() With {.Dock = DockStyle.Top, .Height = 250, .Padding = New Padding(28), .BackColor = Color.White, .ColumnCount = 1, .RowCount = 3}
        panel.RowStyles.Add(New RowStyle(SizeType.Absolute, 56.0!))
        panel.RowStyles.Add(New RowStyle(SizeType.Absolute, 70.0!))
        panel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        panel.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = "Excel və ya CSV faylını seçin", .Font = New Font("Segoe UI", 15.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(15, 23, 42), .TextAlign = ContentAlignment.MiddleLeft}, 0, 0)
        ' The designer file button is moved here from the header; Dock Left keeps its fixed width
        ' inside the table cell.
        excelimportbutton.Dock = DockStyle.Left
        excelimportbutton.Width = 180
        excelimportbutton.Height = 44
        panel.Controls.Add(excelimportbutton, 0, 1)
        ' AutoEllipsis is turned off and the label fills the last row, so the full file summary,
        ' including reader warnings, can wrap.
        fileSummaryLabel.Dock = DockStyle.Fill
        fileSummaryLabel.AutoEllipsis = False
        fileSummaryLabel.TextAlign = ContentAlignment.TopLeft
        panel.Controls.Add(fileSummaryLabel, 0, 2)
        layout.Controls.Add(panel)
        filePage.Controls.Add(layout)
    End Sub

    Private Sub ConfigureMappingWizardPage()
        ' Only the host is created here. The mapping panel itself depends on the chosen table and
        ' the loaded file, so vtGetir_ve_PanelQur fills this host later.
        mappingHost = New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(22), .BackColor = Color.FromArgb(244, 247, 251)}
        mappingPage.Controls.Add(mappingHost)
    End Sub

    Private Sub ConfigureReviewWizardPage()
        Dim layout = New TableLayoutPanel() With {.Dock = DockStyle.Fill, .Padding = New Padding(34), .BackColor = Color.FromArgb(244, 247, 251), .ColumnCount = 1, .RowCount = 3}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 170.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 54.0!))
        reviewSummaryLabel = New Label() With {.Dock = DockStyle.Fill, .Padding = New Padding(22), .BackColor = Color.White, .Font = New Font("Segoe UI", 12.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(30, 41, 59)}
        reviewDetailsMemo = New MemoEdit() With {.Dock = DockStyle.Fill}
        reviewDetailsMemo.Properties.ReadOnly = True
        reviewDetailsMemo.Properties.Appearance.Font = New Font("Segoe UI", 9.5F)
        layout.Controls.Add(reviewSummaryLabel, 0, 0)
        layout.Controls.Add(reviewDetailsMemo, 0, 1)
        ' Operation row for the preflight. The progress bar is shown only while a preflight runs
        ' on this page, and PrepareCancelButton adds the stop button next to it.
        reviewOperationRow = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = False, .Padding = New Padding(0, 10, 0, 0)}
        reviewProgressBar = New ProgressBar() With {.Width = 520, .Height = 28, .Visible = False}
        reviewOperationRow.Controls.Add(reviewProgressBar)
        layout.Controls.Add(reviewOperationRow, 0, 2)
        reviewPage.Controls.Add(layout)
    End Sub

    Private Sub ConfigureImportWizardPage()
        Dim layout = New TableLayoutPanel() With {.Dock = DockStyle.Fill, .Padding = New Padding(38), .BackColor = Color.FromArgb(244, 247, 251), .ColumnCount = 1, .RowCount = 5}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 80.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 58.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 42.0!))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0!))
        layout.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = "Ön yoxlama tamamlandıqdan sonra importu başladın. Proses zamanı bu pəncərəni bağlamayın.", .Padding = New Padding(18), .BackColor = Color.White, .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold), .ForeColor = Color.FromArgb(51, 65, 85)}, 0, 0)
        ' The import, log and save-log controls from the designer are moved into this row.
        ' PrepareCancelButton also uses the row as the place for the stop button during an import.
        importButtonRow = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.LeftToRight, .WrapContents = False, .Padding = New Padding(0, 7, 0, 0)}
        yuklebutton.Text = "İmportu başlat"
        yuklebutton.Size = New Size(170, 40)
        SimpleButton1.Size = New Size(120, 40)
        importButtonRow.Controls.Add(yuklebutton)
        importButtonRow.Controls.Add(SimpleButton1)
        importButtonRow.Controls.Add(CheckEdit1)
        layout.Controls.Add(importButtonRow, 0, 1)
        importStatusHost = New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.White, .Padding = New Padding(18)}
        layout.Controls.Add(importStatusHost, 0, 2)
        ' The designer panel that holds ProgressBar1 goes into the last row, so the main progress
        ' bar appears at the bottom of the import page.
        PanelControl1.Dock = DockStyle.Fill
        layout.Controls.Add(PanelControl1, 0, 4)
        importPage.Controls.Add(layout)
    End Sub

    ''' <summary>
    ''' Handles CheckedChanged for both radio buttons, so a switch raises it for each of them. The
    ''' tabloAd comparison keeps a repeated call for the same table from rebuilding anything.
    ''' </summary>
    Private Sub ImportTargetChanged(ByVal sender As Object, ByVal e As EventArgs)
        If targetPage Is Nothing Then Return
        targetPage.AllowNext = mehsulcheckedit.Checked OrElse caricheckedit.Checked
        If mehsulcheckedit.Checked OrElse caricheckedit.Checked Then
            Dim yeniTabloAd = If(mehsulcheckedit.Checked, "mehsul", "cariler")
            Dim targetChanged = Not tabloAd.Equals(yeniTabloAd, StringComparison.OrdinalIgnoreCase)
            tabloAd = yeniTabloAd
            ' The loaded file stays valid across a target switch, so navigation from the file page
            ' depends only on having rows.
            filePage.AllowNext = currentDocument IsNot Nothing AndAlso dt IsNot Nothing AndAlso dt.Rows.Count > 0
            If targetChanged Then
                ' A different table means different database columns and required fields. The
                ' cached plan is therefore dropped, and the mapping panel is rebuilt against the
                ' file that is already loaded.
                InvalidatePreparedImport()
                If currentDocument IsNot Nothing AndAlso dt IsNot Nothing AndAlso dt.Columns.Count > 0 Then
                    vtGetir_ve_PanelQur()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the cached plan and its configuration together and locks navigation past the review
    ''' page. Every change to target, file or mapping therefore forces a new preflight before
    ''' importing.
    ''' </summary>
    Private Sub InvalidatePreparedImport()
        preparedPlan = Nothing
        preparedMapping = Nothing
        preparedDefaults = Nothing
        preparedMappingSignature = ""
        If reviewPage IsNot Nothing Then reviewPage.AllowNext = False
        If importPage IsNot Nothing Then
            importPage.AllowFinish = False
            importPage.DescriptionText = "Yalnız əvvəlcədən təsdiqlənmiş sətirlər verilənlər bazasına yazılacaq."
        End If
        If yuklebutton IsNot Nothing AndAlso Not operationRunning Then yuklebutton.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the current UI into a map from database column name to file column index, plus the
    ''' defaults dictionary, and reports the first rule that is broken. It serves as a quiet check
    ''' for the mapping page's Next button, and it runs again before a preflight or import, where
    ''' the message is shown.
    ''' </summary>
    Private Function TryCollectImportConfiguration(ByRef mapping As Dictionary(Of String, Integer), ByRef defaults As Dictionary(Of String, Object), ByRef errorMessage As String) As Boolean
        mapping = New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        defaults = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        errorMessage = ""
        If panelMap Is Nothing OrElse panelMap.IsDisposed OrElse dt Is Nothing OrElse dt.Columns.Count = 0 Then
            errorMessage = "Əvvəlcə Excel faylını seçin."
            Return False
        End If

        ' Each combo box is named cb_ plus the database column, so stripping the prefix gives the
        ' target column. Blank selections and headers no longer present in dt are ignored; two
        ' combos may point at the same file column.
        For Each cb As ComboBoxEdit In panelMap.Controls.OfType(Of ComboBoxEdit)()
            Dim dbCol = cb.Name.Replace("cb_", "")
            Dim xlsCol = Convert.ToString(cb.EditValue)
            If Not String.IsNullOrWhiteSpace(xlsCol) AndAlso dt.Columns.Contains(xlsCol) Then
                mapping(dbCol) = dt.Columns.IndexOf(xlsCol)
            End If
        Next
        If mapping.Count = 0 Then
            errorMessage = "Heç bir sütun uyğunlaşdırılmayıb."
            Return False
        End If

        ' Required fields: products need the name and the barcode, which is passed to the
        ' duplicate analysis; customers need the name. Any table other than mehsul is treated as
        ' the customer case.
        Dim isMehsul = tabloAd.Equals("mehsul", StringComparison.OrdinalIgnoreCase)
        If isMehsul AndAlso (Not mapping.ContainsKey("mehsul") OrElse Not mapping.ContainsKey("barkod")) Then
            errorMessage = "Məhsul importu üçün 'Məhsul adı' və 'Barkod' sütunları məcburidir."
            Return False
        End If
        If Not isMehsul AndAlso Not mapping.ContainsKey("cariad") Then
            errorMessage = "Cari importu üçün 'Cari adı' sütunu məcburidir."
            Return False
        End If
        ' Defaults exist only for products, and only for columns the table really has. Example: a
        ' def_idolcu box left at 0 yields Math.Max(1, 0) = 1; an empty or non-numeric box falls
        ' back to 1 through ReadDefaultInt; a def_edv of -5 becomes 0.
        If isMehsul Then
            If currentDbCols.Contains("idolcu") Then defaults("idolcu") = Math.Max(1, ReadDefaultInt("def_idolcu", 1))
            If currentDbCols.Contains("edv") Then defaults("edv") = Math.Max(0, ReadDefaultInt("def_edv", 0))
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds a text key from everything a preflight result depends on: target, file path, row
    ''' count, mapping and defaults. Keys are sorted case-insensitively, so dictionary order does
    ''' not matter. Example: products with 120 rows, mehsul mapped to column 0, barkod to column 2,
    ''' and defaults edv 0 and idolcu 1 give
    ''' mehsul#&lt;path&gt;#120#barkod=2|mehsul=0#edv=0|idolcu=1.
    ''' </summary>
    Private Function BuildMappingSignature(ByVal mapping As Dictionary(Of String, Integer), ByVal defaults As Dictionary(Of String, Object)) As String
        Dim mappingPart = String.Join("|", mapping.OrderBy(Function(item) item.Key, StringComparer.OrdinalIgnoreCase).Select(Function(item) item.Key.ToLowerInvariant() & "=" & item.Value.ToString(CultureInfo.InvariantCulture)))
        Dim defaultsPart = String.Join("|", defaults.OrderBy(Function(item) item.Key, StringComparer.OrdinalIgnoreCase).Select(Function(item) item.Key.ToLowerInvariant() & "=" & Convert.ToString(item.Value, CultureInfo.InvariantCulture)))
        Return String.Join("#", tabloAd.ToLowerInvariant(), filePath, dt.Rows.Count.ToString(CultureInfo.InvariantCulture), mappingPart, defaultsPart)
    End Function

    ''' <summary>
    ''' Runs on the preflight worker thread. Every mapped cell of every row the plan kept goes
    ''' through ConvertCellValueStrict only for its warning; the converted value is thrown away
    ''' because the import converts again. Each warning raises ConversionWarningCount, and the first
    ''' 100 notes are kept for display.
    ''' </summary>
    Private Sub ValidateMappedValues(ByVal plan As ExcelImportDuplicatePlan, ByVal mapping As Dictionary(Of String, Integer), ByVal defaults As Dictionary(Of String, Object), ByVal cancellationToken As CancellationToken, ByVal progress As IProgress(Of ExcelImportProgressInfo))
        If plan Is Nothing Then Return
        For i = 0 To plan.RowsToImport.Count - 1
            cancellationToken.ThrowIfCancellationRequested()
            Dim sourceIndex = plan.RowsToImport(i)
            For Each mapItem In mapping
                Dim unused As String = ""
                ConvertCellValueStrict(mapItem.Key, dt.Rows(sourceIndex)(mapItem.Value), sourceIndex + 1, unused, defaults)
                If Not unused = "" Then
                    plan.ConversionWarningCount += 1
                    If plan.Notes.Count < 100 Then plan.Notes.Add(unused)
                End If
            Next
            ' Progress is reported every 250 rows and on the last row; with 1000 rows that is
            ' after rows 1, 251, 501, 751 and 1000.
            If progress IsNot Nothing AndAlso (i Mod 250 = 0 OrElse i = plan.RowsToImport.Count - 1) Then
                progress.Report(New ExcelImportProgressInfo() With {.Phase = "Format yoxlaması", .Completed = i + 1, .Total = plan.RowsToImport.Count, .Message = $"Qiymət, say, tarix və mətn formatları yoxlanır: {(i + 1)}/{plan.RowsToImport.Count}"})
            End If
        Next
    End Sub

    Private Sub PopulateWizardReview(ByVal plan As ExcelImportDuplicatePlan)
        If plan Is Nothing Then Return
        ' Rows left out before the import are barcodes already in the database, repeats within the
        ' file, invalid rows and empty rows. This figure is only displayed, because the plan's
        ' RowsToImport already excludes those rows.
        Dim preflightSkipCount = plan.ExistingDuplicateCount + plan.FileDuplicateCount + plan.InvalidCount + plan.EmptyRowCount
        reviewSummaryLabel.Text = $"✓ İmporta hazır: {plan.RowsToImport.Count:N0} sətir" & Environment.NewLine & Environment.NewLine &
                                  $"Əvvəlcədən ötürüləcək: {preflightSkipCount:N0}  ·  Bazada olan barkod: {plan.ExistingDuplicateCount:N0}  ·  " &
                                  $"Excel-də təkrar: {plan.FileDuplicateCount:N0}  ·  Boş/etibarsız: {plan.InvalidCount + plan.EmptyRowCount:N0}" & Environment.NewLine &
                                  $"Format düzəlişi/xəbərdarlığı: {plan.ConversionWarningCount:N0}"
        Dim sb As New System.Text.StringBuilder()
        If currentDocument IsNot Nothing Then
            sb.AppendLine($"Fayl: {fileName}")
            sb.AppendLine($"Vərəq: {currentDocument.SheetName} · Başlıq sətri: {currentDocument.HeaderRowNumber} · Oxunan sətir: {dt.Rows.Count:N0}")
            sb.AppendLine()
        End If
        sb.AppendLine("Qeyd: duplikat və etibarsız sətirlər SQL-ə göndərilməyəcək.")
        If plan.Notes.Count > 0 Then
            sb.AppendLine()
            sb.AppendLine("İlk qeydlər:")
            For Each note In plan.Notes
                sb.AppendLine("• " & note)
            Next
        End If
        reviewDetailsMemo.Text = sb.ToString()
        ' The review page leads on only when at least one row survived; a file made only of
        ' duplicates stops here.
        reviewPage.AllowNext = plan.RowsToImport.Count > 0
    End Sub

    ''' <summary>
    ''' Restyles the wizard's four command buttons and lays them out from the right edge. The widths
    ''' 104, 116 and 104 plus two 10 px gaps add up to 344, which is why the right edge is kept at
    ''' 344 or more. Example: a 1000 px wizard gives a right edge of 984, Cancel at 880, Next and
    ''' Finish at 754, and Back at 640.
    ''' </summary>
    Private Sub ImportWizard_CustomizeCommandButtons(ByVal sender As Object, ByVal e As CustomizeCommandButtonsEventArgs)
        StyleWizardButton(e.NextButton, "Davam et  ›", 116, 38, Color.FromArgb(37, 99, 235), Color.White)
        StyleWizardButton(e.PrevButton, "‹  Geri", 104, 38, Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        StyleWizardButton(e.CancelButton, "Ləğv et", 104, 38, Color.White, Color.FromArgb(100, 116, 139))
        StyleWizardButton(e.FinishButton, "Bağla", 116, 38, Color.FromArgb(37, 99, 235), Color.White)

        Dim buttons = {e.NextButton, e.PrevButton, e.CancelButton, e.FinishButton}.Where(Function(info) info IsNot Nothing)
        ' All buttons share the lowest existing Y so they stay on one line; 8 is used when none of
        ' the buttons exists.
        Dim baseY = buttons.Select(Function(info) info.Location.Y).DefaultIfEmpty(8).Max()
        Dim rightEdge = Math.Max(344, importWizard.ClientSize.Width - 16)
        Dim cancelX = rightEdge - 104
        Dim nextX = cancelX - 10 - 116
        Dim backX = nextX - 10 - 104
        SetWizardButtonLocation(e.CancelButton, cancelX, baseY)
        SetWizardButtonLocation(e.NextButton, nextX, baseY)
        ' Next and Finish share one spot; the wizard shows the one that fits the current page.
        SetWizardButtonLocation(e.FinishButton, nextX, baseY)
        SetWizardButtonLocation(e.PrevButton, backX, baseY)
    End Sub

    Private Shared Sub StyleWizardButton(ByVal info As ButtonInfo, ByVal text As String, ByVal width As Integer, ByVal height As Integer, ByVal backColor As Color, ByVal foreColor As Color)
        If info Is Nothing OrElse info.Button Is Nothing Then Return
        info.Text = text
        info.Button.Size = New Size(width, height)
        info.Button.MinimumSize = Size.Empty
        info.Button.MaximumSize = Size.Empty
        info.Button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        info.Button.Appearance.BackColor = backColor
        info.Button.Appearance.ForeColor = foreColor
        info.Button.Appearance.BorderColor = Color.FromArgb(203, 213, 225)
        info.Button.LookAndFeel.UseDefaultLookAndFeel = False
        info.Button.LookAndFeel.Style = LookAndFeelStyle.Flat
    End Sub

    ''' <summary>
    ''' Clamps the position so a very narrow wizard cannot push buttons past the left or top edge.
    ''' </summary>
    Private Shared Sub SetWizardButtonLocation(ByVal info As ButtonInfo, ByVal x As Integer, ByVal y As Integer)
        If info Is Nothing Then Return
        info.Location = New Point(Math.Max(8, x), Math.Max(4, y))
    End Sub

    Private Shared Sub StyleImportButton(ByVal button As SimpleButton, ByVal backColor As Color, ByVal foreColor As Color)
        button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        button.Appearance.BorderColor = Color.FromArgb(203, 213, 225)
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = LookAndFeelStyle.Flat
        button.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Single switch for the busy state. It sets operationRunning, disables the controls that could
    ''' start another operation or change the target, and shows marquee progress until a progress
    ''' report turns it into a real bar. The review-page bar is shown only when that page is
    ''' current, which is why the preflight selects the page before calling this.
    ''' </summary>
    Private Sub SetImportBusy(ByVal isBusy As Boolean, Optional ByVal message As String = "")
        operationRunning = isBusy
        excelimportbutton.Enabled = Not isBusy
        yuklebutton.Enabled = Not isBusy
        mehsulcheckedit.Enabled = Not isBusy
        caricheckedit.Enabled = Not isBusy
        Cursor.Current = If(isBusy, Cursors.WaitCursor, Cursors.Default)

        If isBusy Then
            ProgressBar1.Style = ProgressBarStyle.Marquee
            ProgressBar1.MarqueeAnimationSpeed = 24
            ProgressBar1.Visible = True
            If reviewProgressBar IsNot Nothing Then
                reviewProgressBar.Style = ProgressBarStyle.Marquee
                reviewProgressBar.MarqueeAnimationSpeed = 24
                reviewProgressBar.Visible = importWizard IsNot Nothing AndAlso importWizard.SelectedPage Is reviewPage
            End If
        Else
            ProgressBar1.Style = ProgressBarStyle.Blocks
            ProgressBar1.Visible = False
            If reviewProgressBar IsNot Nothing Then
                reviewProgressBar.Style = ProgressBarStyle.Blocks
                reviewProgressBar.Visible = False
            End If
        End If

        If message <> "" Then SetStatus(message)
    End Sub

    ''' <summary>
    ''' Reads the insertable columns of the target table from SQL Server and rebuilds the mapping
    ''' panel. Each column gets a row with its display name and a combo box of file headers
    ''' preselected by the header matcher; for products, idolcu and edv also get default boxes. It
    ''' also refills currentDbCols and currentDbTextLengths, which the conversion and INSERT code
    ''' rely on.
    ''' </summary>
    Private Sub vtGetir_ve_PanelQur()
        tabloAd = If(mehsulcheckedit.Checked, "mehsul", "cariler")

        'DBdən sutunlari cək
        Dim cols As New List(Of String)()

        ' Cleared before the query, so a failed lookup cannot leave columns of the other table
        ' behind.
        currentDbCols.Clear()
        currentDbTextLengths.Clear()


        Try
            Using con As New SqlConnection(conStr)
                con.Open()
                ' Identity and computed columns are excluded because they cannot be inserted.
                ' max_length is in bytes: -1 (MAX types) stays -1, and nvarchar/nchar values are
                ' halved to characters, so nvarchar(50) with max_length 100 yields 50. The table
                ' is matched by name only, in any schema.
                Dim q As String = "SELECT c.name, ty.name AS type_name, " &
                                  "CASE WHEN c.max_length < 0 THEN -1 WHEN ty.name IN ('nvarchar','nchar') THEN c.max_length / 2 ELSE c.max_length END AS text_length " &
                                  "FROM sys.columns c " &
                                  "INNER JOIN sys.tables t ON t.object_id=c.object_id " &
                                  "INNER JOIN sys.types ty ON ty.user_type_id=c.user_type_id " &
                                  "WHERE t.name=@tablo AND c.is_identity=0 AND c.is_computed=0"
                Using cmd As New SqlCommand(q, con)

                    cmd.Parameters.AddWithValue("@tablo", tabloAd)
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            Dim cName = r.GetString(0)
                            Dim [cType] = r.GetString(1)
                            cols.Add(cName)
                            If [cType].Equals("nvarchar", StringComparison.OrdinalIgnoreCase) OrElse
                               [cType].Equals("varchar", StringComparison.OrdinalIgnoreCase) OrElse
                               [cType].Equals("nchar", StringComparison.OrdinalIgnoreCase) OrElse
                               [cType].Equals("char", StringComparison.OrdinalIgnoreCase) Then
                                ' Only character types get a length entry. MAX columns are stored
                                ' as -1, and ConvertCellValueStrict truncates only when the limit
                                ' is above 0.
                                currentDbTextLengths(cName) = r.GetInt32(2)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ReadableImportError(ex), "Verilənlər bazası oxunmadı", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        ' A table that is missing, or has no insertable columns, blocks the mapping step.
        If cols.Count = 0 Then
            XtraMessageBox.Show($"'{tabloAd}' cədvəli və ya import edilə bilən sahələri bu verilənlər bazasında tapılmadı. Sistem administratoru ilə əlaqə saxlayın.", "Cədvəl uyğun deyil", MessageBoxButtons.OK, MessageBoxIcon.Error)
            mappingPage.AllowNext = False
            Return
        End If

        ' The columns are copied into currentDbCols and then sorted: names listed in oncelikli by
        ' their position, and all others (IndexOf -1, mapped to 999) after them in alphabetical
        ' order. For example, mehsul, barkod and kod come first, and qeydler comes before tel1
        ' further down.
        For Each c In cols
            currentDbCols.Add(c)
        Next

        'Sirala (oncelikli olanlar yuxarida)
        Dim siraliCols As List(Of String) = cols _
        .OrderBy(Function(x) If(oncelikli.IndexOf(x.ToLower()) = -1, 999, oncelikli.IndexOf(x.ToLower()))) _
        .ThenBy(Function(x) x) _
        .ToList()

        'Panel yaradilmasi
        If panelMap IsNot Nothing AndAlso Not panelMap.IsDisposed Then
            ' The previous mapping panel is detached and disposed, so its combo boxes can no
            ' longer be found by TryCollectImportConfiguration.
            If panelMap.Parent IsNot Nothing Then
                Dim oldParent = panelMap.Parent
                oldParent.Controls.Remove(panelMap)
            End If
            panelMap.Dispose()
        End If
        panelMap = New Panel() With {.Name = "panelMap", .AutoScroll = True}
        ' In the wizard, the panel simply fills the mapping page host. The else branch positions
        ' it on the form for the layout without a wizard.
        If mappingHost IsNot Nothing Then
            panelMap.Dock = DockStyle.Fill
            mappingHost.Controls.Clear()
            mappingHost.Controls.Add(panelMap)
        Else
            Dim targetTop As Integer = If(headerPanel Is Nothing, GroupBox1.Bottom + 20, headerPanel.Bottom + 14)
            panelMap.Left = 20
            panelMap.Top = targetTop
            panelMap.Width = Me.ClientSize.Width - 40
            Dim targetH As Integer = ProgressBar1.Top - panelMap.Top - 12
            If targetH < 120 Then targetH = Math.Max(120, Me.ClientSize.Height - panelMap.Top - 80)
            panelMap.Height = targetH
            panelMap.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            Me.Controls.Add(panelMap)
            panelMap.BringToFront()
            ProgressBar1.BringToFront()
        End If

        'mecburi sahələri vurghula
        Dim reqCols As HashSet(Of String)
        ' The same required fields as in TryCollectImportConfiguration; here they are only
        ' highlighted in red.
        If tabloAd.Equals("mehsul", StringComparison.OrdinalIgnoreCase) Then
            reqCols = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"mehsul", "barkod"}
        Else
            reqCols = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"cariad"}
        End If

        ' Collects the file headers already auto-assigned during this rebuild; the set is passed
        ' to each later FindBestColumn call together with the database column name.
        Dim usedFileCols As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        'Panel ici sutun yarat
        Dim y As Integer = 44
        panelMap.Controls.Add(New Label() With {
            .AutoSize = False,
            .Location = New Point(12, 8),
            .Size = New Size(Math.Max(300, panelMap.Width - 40), 28),
            .Text = "Excel sütunlarını verilənlər bazası sahələri ilə yoxlayın",
            .Font = New Font("Segoe UI", 12.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(30, 41, 59),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        })
        ' Rows start at y = 44, below the heading, and are 30 px apart, so the tenth column sits
        ' at y = 314.
        For Each dbCol In siraliCols

            'DB adı -> gözəl ad  (PANELƏ BUNNAN YAZ!)
            Dim userName = If(etiketler.ContainsKey(dbCol), etiketler(dbCol), dbCol)

            'BAŞLIQ = USER NAME
            Dim ed As New TextEdit() With {
        .Name = "txt_" & dbCol,
        .Location = New Point(10, y),
        .Size = New Size(200, 22),
        .Text = userName
    }
            ' The left box is a read-only caption showing the display name from etiketler, or the
            ' raw column name when there is none.
            ed.ReadOnly = True
            Dim edT As TextEdit = ed

            If reqCols.Contains(dbCol) Then
                edT.ForeColor = Color.Red
                edT.Text = userName & " (məcburi)"
            End If

            panelMap.Controls.Add(edT)

            Dim cb As New ComboBoxEdit() With {
        .Name = "cb_" & dbCol,
        .Location = New Point(220, y),
        .Size = New Size(260, 22)
    }

            ' The text editor is hidden, so the user can only pick an existing header and cannot
            ' type a name that dt does not contain.
            cb.Properties.TextEditStyle = TextEditStyles.HideTextEditor
            cb.Properties.NullText = ""

            For Each c As DataColumn In dt.Columns
                cb.Properties.Items.Add(c.ColumnName)
            Next

            ' An extra Right-kind button serves as a clear button: ComboClear_ButtonClick resets
            ' the selection to Nothing, and the column becomes unmapped.
            cb.Properties.Buttons.Add(New EditorButton(ButtonPredefines.Right))
            AddHandler cb.ButtonClick, AddressOf ComboClear_ButtonClick
            ' Any change of selection drops the prepared plan and checks again whether Next is
            ' allowed.
            AddHandler cb.EditValueChanged, AddressOf MappingSelectionChanged

            ' An empty string means no match was chosen, and the combo stays blank.
            Dim bestColumn = ExcelImportHeaderMatcher.FindBestColumn(dbCol, dt.Columns, usedFileCols)
            If bestColumn <> "" Then
                cb.EditValue = bestColumn
                usedFileCols.Add(bestColumn)
                cb.ToolTip = "Avtomatik uyğunlaşdırıldı"
            End If

            panelMap.Controls.Add(cb)

            'Defolt sutunlari ucun (yalniz idolcu və edv) ayri kitabçasi (ComboBox yanında)
            If tabloAd.Equals("mehsul", StringComparison.OrdinalIgnoreCase) AndAlso
            (dbCol.Equals("idolcu", StringComparison.OrdinalIgnoreCase) OrElse dbCol.Equals("edv", StringComparison.OrdinalIgnoreCase)) Then
                ' For products, idolcu and edv get a numeric default box named def_ plus the
                ' column, which TryCollectImportConfiguration reads by name. The initial values
                ' are 1 for idolcu and 0 for edv.
                Dim ed2 As New TextEdit() With {
                .Name = "def_" & dbCol,
                .Location = New Point(490, y),
                .Size = New Size(80, 22)
            }
                ed2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
                ed2.Properties.Mask.EditMask = "d"
                ed2.Properties.NullValuePrompt = "defolt"
                ed2.Properties.NullValuePromptShowForEmptyValue = True
                ed2.Text = If(dbCol = "idolcu", "1", "0")
                panelMap.Controls.Add(ed2)
                Dim lab As New Label() With {.AutoSize = True, .Text = "Defolt (boş qalmaz)", .Location = New Point(575, y + 4)}
                panelMap.Controls.Add(lab)
            End If

            y += 30
        Next
        ' Sets the mapping page's Next from the automatic matches, so a file whose headers already
        ' cover the required fields can move on right away.
        UpdateMappingNavigationState()


    End Sub


    ''' <summary>
    ''' Only the added Right-kind button clears the selection; other buttons of the combo are
    ''' ignored here.
    ''' </summary>
    Private Sub ComboClear_ButtonClick(sender As Object, e As ButtonPressedEventArgs)
        If e.Button.Kind = ButtonPredefines.Right Then
            Dim c = TryCast(sender, ComboBoxEdit)
            If c IsNot Nothing Then c.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Searches the mapping panel recursively for the named box. Returns defVal when the box is
    ''' missing or its trimmed text is not an integer.
    ''' </summary>
    Private Function ReadDefaultInt(ctrlName As String, defVal As Integer) As Integer
        Dim ed = TryCast(panelMap.Controls.Find(ctrlName, True).FirstOrDefault(), TextEdit)
        Dim v As Integer
        If ed IsNot Nothing AndAlso Integer.TryParse((If(ed.Text, "")).Trim(), v) Then Return v
        Return defVal
    End Function

    'Tam validasiya: barkod, rəqəm, qiymet, tarix, bit, varchar limitləri
    Private Function ConvertCellValueStrict(ByVal dbCol As String, ByVal raw As Object,
                                        ByVal rowIndex As Integer, ByRef err As String,
                                        ByVal defaults As Dictionary(Of String, Object)) As Object
        ' Converts one cell into the value bound to the SQL parameter for dbCol, choosing a branch
        ' by column: barcode, bit, integer, decimal, date, then free text. Unreadable values are
        ' replaced with 0, a default, DBNull or a shortened string, and the reason goes into err
        ' with the 1-based row number. The preflight counts these warnings and the import logs
        ' them.
        err = ""

        'Mətni təmizlə
        Dim s As String = If(raw Is Nothing, "", raw.ToString().Trim())

        'BARKOD - bütün formatlarda qoru (MƏN BURADA RƏQƏMƏ ÇEVİRMİRƏM!)
        If dbCol.Equals("barkod", StringComparison.OrdinalIgnoreCase) Then
            ' The barcode goes to the analyzer's normalizer instead of being parsed as a number;
            ' this branch never sets err.
            Return ExcelImportDuplicateAnalyzer.NormalizeBarcode(raw)
        End If


        'BIT
        If bits.Contains(dbCol) Then
            ' Matching uses the lower-cased text. Example: 'Bəli' becomes 'bəli' and returns 1; an
            ' empty cell is in the false list and returns 0 without a warning; 'maybe' returns 0
            ' with a warning.
            Dim sl = s.ToLowerInvariant()
            Dim truthy = {"1", "true", "bəli", "beli", "hə", "he", "ha", "yes", "evet", "aktiv"}
            Dim falsy = {"", "0", "false", "xeyr", "yox", "no", "hayır", "hayir", "passiv"}
            If truthy.Contains(sl) Then Return 1
            If falsy.Contains(sl) Then Return 0
            err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' üçün '{s}' tanınmadı, 0 tətbiq olundu."
            Return 0
        End If

        'TAM ƏDƏD
        If ints.Contains(dbCol) Then

            'Əvvəlcə boşsa default
            If String.IsNullOrWhiteSpace(s) Then

                ' An empty integer cell takes the default collected for that column (idolcu or edv
                ' for products), otherwise 0, without a warning.
                If defaults.ContainsKey(dbCol) Then
                    Return defaults(dbCol)
                Else
                    Return 0
                End If

            End If


            ' Separators are normalized first, then a plain integer is tried. Example: '12,7'
            ' becomes '12.7', fails Integer.TryParse, parses as Decimal 12.7, is truncated to 12,
            ' and the warning reports 12. Values outside the Integer range stay unparsed.
            Dim cleaned As String = CleanNumberAdvanced(s)

            'Əvvəl birbaşa parse et
            Dim iVal As Integer
            Dim ok As Boolean =
        Integer.TryParse(cleaned, NumberStyles.Integer, CultureInfo.InvariantCulture, iVal)

            'Yoxsa decimal kimi dene və tam ədədə çevir
            If Not ok Then
                Dim decVal As Decimal
                If Decimal.TryParse(cleaned,
                            NumberStyles.Number,
                            CultureInfo.InvariantCulture,
                            decVal) Then

                    If decVal >= Integer.MinValue AndAlso decVal <= Integer.MaxValue Then
                        iVal = CInt(Math.Truncate(decVal))
                        ok = True

                        If decVal <> CDec(iVal) Then
                            err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' tam ədəd olmadığı üçün {iVal} tətbiq olundu."
                        End If
                    End If

                End If
            End If


            If ok Then

                ' Range rules for products: an idolcu below 1 becomes 1 and a negative edv becomes
                ' 0, each with a warning.
                If dbCol.Equals("idolcu", StringComparison.OrdinalIgnoreCase) AndAlso iVal < 1 Then
                    err = $"Sətir {rowIndex}: 'Ölçü vahidi' 1-dən kiçikdir, 1 tətbiq olundu."
                    Return 1
                End If

                If dbCol.Equals("edv", StringComparison.OrdinalIgnoreCase) AndAlso iVal < 0 Then
                    err = $"Sətir {rowIndex}: 'ƏDV' mənfidir, 0 tətbiq olundu."
                    Return 0
                End If

                Return iVal

            Else

                'Rəqəm deyilsə default
                If dbCol.Equals("idolcu", StringComparison.OrdinalIgnoreCase) AndAlso defaults.ContainsKey("idolcu") Then
                    ' A non-numeric idolcu or edv takes the default from the mapping page, still
                    ' clamped to at least 1 or 0; other integer columns fall back to 0.
                    Dim di As Integer = 1
                    If defaults("idolcu") IsNot Nothing Then Integer.TryParse(defaults("idolcu").ToString(), di)
                    err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' rəqəm deyil ('{s}'), defolt ({Math.Max(1, di)}) tətbiq olundu."
                    Return Math.Max(1, di)
                End If

                If dbCol.Equals("edv", StringComparison.OrdinalIgnoreCase) AndAlso defaults.ContainsKey("edv") Then
                    Dim fe As Integer = 0
                    If defaults("edv") IsNot Nothing Then Integer.TryParse(defaults("edv").ToString(), fe)
                    err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' rəqəm deyil ('{s}'), defolt ({Math.Max(0, fe)}) tətbiq olundu."
                    Return Math.Max(0, fe)
                End If

                err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' rəqəm deyil ('{s}'), 0 tətbiq olundu."
                Return 0

            End If
        End If


        'DECIMAL (mənfi qiymətlərdə 0 ver)
        If dec2.Contains(dbCol) OrElse dec3.Contains(dbCol) Then
            ' Empty decimal cells become 0 without a warning. NumberStyles.Any accepts the
            ' '-1234.5' form that CleanNumberAdvanced produces.
            If String.IsNullOrWhiteSpace(s) Then Return 0D
            Dim cleaned = CleanNumberAdvanced(s)
            Dim f As Decimal
            If Decimal.TryParse(cleaned, NumberStyles.Any, CultureInfo.InvariantCulture, f) Then

                ' Prices and the percentage may not be negative. Other decimal columns, such as
                ' gelir, ilkqaliq, icsay and evvelkiborc, keep negative values.
                Dim mustNonNegative = New String() {"aqiymet", "sqiymet", "sqiymet2", "perakendeqiymet", "satisqiymet2", "faiz"}
                If f < 0D AndAlso mustNonNegative.Contains(dbCol.ToLowerInvariant()) Then
                    err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' mənfidir, 0 tətbiq olundu."
                    Return 0D
                End If

                Return f
            Else
                err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' rəqəm deyil ('{s}'), 0 tətbiq olundu."
                Return 0D
            End If
        End If

        'TARIX
        If dts.Contains(dbCol) Then
            If String.IsNullOrWhiteSpace(s) Then Return DBNull.Value
            Dim dtv As DateTime
            ' Cultures are tried in order and the first successful parse wins, so this order
            ' decides how ambiguous day/month text is read; the machine's current culture comes
            ' last. Empty or unparsable dates are written as DBNull.
            Dim cultures As CultureInfo() = {CultureInfo.GetCultureInfo("az-Latn-AZ"), CultureInfo.GetCultureInfo("tr-TR"),
                                         CultureInfo.InvariantCulture, CultureInfo.CurrentCulture}
            For Each cc In cultures
                If DateTime.TryParse(s, cc, DateTimeStyles.AllowWhiteSpaces, dtv) Then Return dtv
            Next
            err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' tarix deyil ('{s}'), boş yazıldı."
            Return DBNull.Value
        End If

        'SERBEST/NVARCHAR + LIMIT yoxlamasi: boş→NULL, uzun mətn sahənin uzunluq sınırına görə qısaldılır
        If String.IsNullOrWhiteSpace(s) Then
            ' Empty free text is written as NULL, except for columns in notNullCols, which receive
            ' an empty string.
            If notNullCols.Contains(dbCol) Then
                Return ""  '    DBNullval ola bilmez — NOT NULL/default sahələr üçün boş mətn
            Else
                Return DBNull.Value
            End If
        End If
        ' Control characters other than line breaks and tabs are removed before the length check,
        ' so the limit counts only the characters that are kept.
        s = CleanTextValue(s)

        Dim lim As Integer = 0
        ' Truncates to the column length read from sys.columns. Example: a 60-character name for
        ' an nvarchar(50) column keeps its first 50 characters and gets a warning. Columns stored
        ' as -1, or without an entry, are not cut.
        If currentDbTextLengths.TryGetValue(dbCol, lim) AndAlso lim > 0 Then
            If s.Length > lim Then
                err = $"Sətir {rowIndex}: '{GetNiceName(dbCol)}' {lim} simvol limitinə uyğun qısaldıldı."
                s = s.Substring(0, lim)
            End If
        End If

        Return s
    End Function

    ''' <summary>
    ''' Keeps CR, LF and tab, drops every other control character, and trims the result. Example:
    ''' 'Ad' followed by a NUL and a space returns 'Ad'.
    ''' </summary>
    Private Shared Function CleanTextValue(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then Return ""
        Dim cleanedText As New System.Text.StringBuilder(value.Length)
        For Each ch As Char In value
            If ch = ChrW(13) OrElse ch = ChrW(10) OrElse ch = ChrW(9) OrElse Not Char.IsControl(ch) Then
                cleanedText.Append(ch)
            End If
        Next
        Return cleanedText.ToString().Trim()
    End Function

    'Helper: user-adı
    Private Function GetNiceName(dbCol As String) As String
        ' Used in all warning texts, so messages show the display name from etiketler where there
        ' is one.
        Return If(etiketler.ContainsKey(dbCol), etiketler(dbCol), dbCol)
    End Function

    'Mətn → dəqiq rəqəm (daha intellektual)
    Private Function CleanNumberAdvanced(s As String) As String
        ' Turns number text as people type it into an invariant string with '.' as the decimal
        ' point. It handles spaces, non-breaking spaces, apostrophes, parentheses for negatives
        ' and mixed separators. Empty input returns an empty string, which the callers fail to
        ' parse.
        If String.IsNullOrWhiteSpace(s) Then Return ""
        Dim ns As String = s.Trim().Replace(ChrW(160), " ")
        ' Accounting-style '(250)' is noted here and becomes '-250' at the end, because the
        ' parentheses are filtered out below.
        Dim negByParen As Boolean = ns.StartsWith("(", StringComparison.Ordinal) AndAlso ns.EndsWith(")", StringComparison.Ordinal)
        ns = ns.Replace(" ", "").Replace("’", "").Replace("'", "")
        ' Scientific notation is parsed first, with a comma treated as a point. Example: '1,5E3'
        ' becomes '1.5E3' and returns '1500'. If that parse fails, the text continues down the
        ' normal path and the letter is removed later.
        If ns.IndexOf("E"c) >= 0 OrElse ns.IndexOf("e"c) >= 0 Then
            Dim dSci As Decimal
            If Decimal.TryParse(ns.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, dSci) Then
                Return dSci.ToString(CultureInfo.InvariantCulture)
            End If
        End If
        ' Only digits, separators and signs survive, so unit or currency text disappears: '12 kg'
        ' becomes '12'.
        ns = New String(ns.Where(Function(ch) Char.IsDigit(ch) OrElse ch = ","c OrElse ch = "."c OrElse ch = "-"c OrElse ch = "+"c).ToArray())
        Dim commaIdx As Integer = ns.LastIndexOf(","c)
        Dim dotIdx As Integer = ns.LastIndexOf("."c)
        Dim delimCount As Integer = ns.Count(Function(ch) ch = ","c OrElse ch = "."c)
        Dim hasBoth As Boolean = commaIdx >= 0 AndAlso dotIdx >= 0
        Dim cleanE As String
        ' Several separators of one kind are read as thousands marks: '1.234.567' becomes
        ' '1234567'. Otherwise the last separator is the decimal point: '1.234,50' gives intPart
        ' '1234' and fracPart '50', that is '1234.50', and '1 234,56' gives '1234.56'. A single
        ' separator is always read as a decimal point, so '1,234' becomes '1.234'.
        If delimCount > 1 AndAlso Not hasBoth Then
            cleanE = New String(ns.Where(Function(ch) Char.IsDigit(ch) OrElse ch = "-"c).ToArray())
        Else
            Dim decIdx As Integer = Math.Max(commaIdx, dotIdx)
            If decIdx < 0 Then
                cleanE = New String(ns.Where(Function(ch) Char.IsDigit(ch) OrElse ch = "-"c).ToArray())
            Else
                Dim intPart = New String(ns.Take(decIdx).Where(Function(ch) Char.IsDigit(ch) OrElse ch = "-"c).ToArray())
                Dim fracPart = New String(ns.Skip(decIdx + 1).Where(Function(ch) Char.IsDigit(ch)).ToArray())
                ' A trailing separator with no digits after it, as in '15.', yields just '15'.
                cleanE = If(fracPart = "", intPart, intPart & "." & fracPart)
            End If
        End If
        If negByParen AndAlso cleanE <> "" AndAlso Not cleanE.StartsWith("-", StringComparison.Ordinal) Then cleanE = "-" & cleanE
        Return cleanE
    End Function

    'Klassik xəta tərcüməsi (demək olar tam dəqiqdir)
    Private Function TranslateError(msg As String) As String
        ' Maps known message fragments to user texts. The checks run in order and the first match
        ' wins; an unknown message is returned unchanged.
        Dim s = msg.ToLowerInvariant()
        If s.Contains("keyword not supported") AndAlso s.Contains("azmcs1") Then
            Return "Şifrələnmiş verilənlər bazası bağlantısı düzgün açılmadı. Bağlantını Parametrlər > Verilənlər bazası bölməsindən yenidən yoxlayın."
        ElseIf s.Contains("conversion") OrElse s.Contains("format") Then
            Return "Məlumat tipi uyğunsuzluğu: rəqəm/tarix yerində mətn ola bilər."
        ElseIf s.Contains("timeout") Then
            Return "Bağlantı vaxtı bitdi. Şəbəkəni yoxlayın."
        ElseIf s.Contains("cannot insert the value null") Then
            Return "Boş buraxılan məcburi sahə var."
        ElseIf s.Contains("password") OrElse s.Contains("encrypted") Then
            Return "Fayl şifrəlidir və açıla bilmir. Zəhmət olmasa şifrəni silərək .xlsx kimi saxlayın."
        Else
            Return msg
        End If
    End Function

    ''' <summary>
    ''' Walks the InnerException chain and returns the first exception of type T, or Nothing if
    ''' there is none.
    ''' </summary>
    Private Shared Function FindExceptionInChain(Of T As Exception)(ByVal ex As Exception) As T
        Dim current = ex
        While current IsNot Nothing
            If TypeOf current Is T Then Return DirectCast(current, T)
            current = current.InnerException
        End While
        Return Nothing
    End Function

    ''' <summary>
    ''' Joins the messages of the whole chain in lower case, so substring checks also see wrapped
    ''' causes.
    ''' </summary>
    Private Shared Function GetExceptionText(ByVal ex As Exception) As String
        Dim messages As New List(Of String)()
        Dim current = ex
        While current IsNot Nothing
            If Not String.IsNullOrWhiteSpace(current.Message) Then messages.Add(current.Message)
            current = current.InnerException
        End While
        Return String.Join(" ", messages).ToLowerInvariant()
    End Function

    ''' <summary>
    ''' The order of checks matters. FileNotFoundException, FileLoadException and
    ''' PathTooLongException all derive from IOException, so they are tested before the generic IO
    ''' branch. The reader's file-access exception is returned with its own message.
    ''' </summary>
    Private Function ReadableExcelError(ByVal ex As Exception) As String
        Dim fileAccess = FindExceptionInChain(Of ExcelImportFileAccessException)(ex)
        If fileAccess IsNot Nothing Then Return fileAccess.Message

        Dim missingRuntime = FindExceptionInChain(Of IO.FileNotFoundException)(ex)
        If missingRuntime IsNot Nothing Then
            Dim runtimeFile = IO.Path.GetFileName(missingRuntime.FileName)
            If String.IsNullOrWhiteSpace(runtimeFile) Then runtimeFile = "naməlum DLL"
            Return $"Excel import komponenti tapılmadı ({runtimeFile}). Bu, proqram yeniləməsinin natamam köçürüldüyünü göstərir. Tam yeniləmə paketini quraşdırın və ya sistem administratoru ilə əlaqə yaradın."
        End If

        Dim incompatibleRuntime = FindExceptionInChain(Of IO.FileLoadException)(ex)
        If incompatibleRuntime IsNot Nothing Then
            Dim runtimeFile = IO.Path.GetFileName(incompatibleRuntime.FileName)
            If String.IsNullOrWhiteSpace(runtimeFile) Then runtimeFile = "Excel import DLL-i"
            Return $"Excel import komponentinin versiyası uyğun deyil ({runtimeFile}). Proqramın tam yeniləmə paketini yenidən quraşdırın."
        End If

        If FindExceptionInChain(Of BadImageFormatException)(ex) IsNot Nothing Then
            Return "Excel import komponentlərindən biri zədəlidir və ya uyğun versiya deyil. Proqramın tam yeniləmə paketini yenidən quraşdırın."
        End If

        Dim unauthorizedAccess = FindExceptionInChain(Of UnauthorizedAccessException)(ex)
        Dim pathTooLong = FindExceptionInChain(Of IO.PathTooLongException)(ex)
        Dim ioProblem = FindExceptionInChain(Of IO.IOException)(ex)
        Dim invalidData = FindExceptionInChain(Of IO.InvalidDataException)(ex)
        Dim unsupported = FindExceptionInChain(Of NotSupportedException)(ex)
        Dim detail = GetExceptionText(ex)

        If unauthorizedAccess IsNot Nothing Then
            Return "Faylı oxumağa Windows icazə vermədi. Faylı Masaüstü və ya Sənədlər qovluğuna kopyalayıb yenidən seçin."
        ElseIf pathTooLong IsNot Nothing Then
            Return "Faylın ünvanı çox uzundur. Faylı qısa adlı bir qovluğa, məsələn Masaüstünə kopyalayıb yenidən seçin."
        ElseIf ioProblem IsNot Nothing AndAlso ExcelImportFileSnapshot.IsSharingViolation(ioProblem) Then
            Return "Fayl hazırda Excel və ya başqa proqram tərəfindən istifadə olunur. Faylı bağlayıb yenidən cəhd edin."
        ElseIf detail.Contains("password") OrElse detail.Contains("encrypted") Then
            Return "Fayl şifrəlidir və açıla bilmir. Zəhmət olmasa şifrəni silərək .xlsx kimi saxlayın."
        ElseIf unsupported IsNot Nothing OrElse detail.Contains("unsupported") OrElse detail.Contains("xlsb") Then
            Return If(unsupported Is Nothing, ex.Message, unsupported.Message)
        ElseIf invalidData IsNot Nothing OrElse detail.Contains("central directory") OrElse detail.Contains("zip") OrElse detail.Contains("file contains corrupted data") Then
            Return "Excel faylı zədələnib və ya uzantısı məzmununa uyğun deyil. Faylı Excel-də açıb yeni .xlsx kimi saxlayın."
        ElseIf ioProblem IsNot Nothing Then
            Return "Fayl oxunarkən disk və ya sinxronizasiya xətası baş verdi. Faylı Masaüstünə kopyalayın, tam endiyinə əmin olun və yenidən seçin."
        Else
            Return "Excel oxunarkən xəta baş verdi: " & ex.Message
        End If
    End Function

    ''' <summary>
    ''' Checks each exception in the chain, outer to inner, and returns the text for the first
    ''' recognised pattern: connection string, missing column or table, login, network or timeout.
    ''' Unrecognised errors show the outer message with a prefix.
    ''' </summary>
    Private Function ReadableImportError(ByVal ex As Exception) As String
        Dim current = ex
        While current IsNot Nothing
            Dim message = If(current.Message, "")
            Dim msg = message.ToLowerInvariant()
            If msg.Contains("keyword not supported") AndAlso msg.Contains("azmcs1") Then
                Return "Şifrələnmiş verilənlər bazası bağlantısı SQL mətninə çevrilməyib. Parametrlər > Verilənlər bazası bölməsindən bağlantını yenidən yadda saxlayın."
            ElseIf msg.Contains("sahə verilənlər bazasında") OrElse msg.Contains("invalid column name") Then
                Return "Seçilən sahə bu verilənlər bazasında yoxdur. Faylı yenidən açın; proqram yalnız mövcud DB sahələrini göstərəcək."
            ElseIf msg.Contains("invalid object name") Then
                Return "Bu verilənlər bazasında tələb olunan məhsul/cari cədvəli tapılmadı. Düzgün bazaya qoşulduğunuzu yoxlayın."
            ElseIf msg.Contains("login failed") Then
                Return "SQL istifadəçi adı və ya şifrəsi qəbul edilmədi. Verilənlər bazası bağlantısını yoxlayın."
            ElseIf msg.Contains("network-related") OrElse msg.Contains("server was not found") Then
                Return "SQL serverə qoşulmaq mümkün olmadı. Server, şəbəkə və bağlantı ayarlarını yoxlayın."
            ElseIf msg.Contains("timeout") Then
                Return "Verilənlər bazası cavabı gecikdi. Şəbəkəni yoxlayıb yenidən cəhd edin."
            End If
            current = current.InnerException
        End While
        Return "İmport zamanı xəta baş verdi: " & ex.Message
    End Function

    ''' <summary>
    ''' Shows all preflight notes in a read-only modal window; returns at once when there are none.
    ''' </summary>
    Private Sub ShowPreflightNotes(ByVal plan As ExcelImportDuplicatePlan)
        If plan Is Nothing OrElse plan.Notes.Count = 0 Then Return

        Dim memo As New MemoEdit() With {.Dock = DockStyle.Fill, .Text = String.Join(Environment.NewLine, plan.Notes)}
        memo.Properties.ReadOnly = True

        Dim form As New XtraForm() With {
            .Text = "Ön yoxlama qeydləri",
            .StartPosition = FormStartPosition.CenterParent,
            .Size = New Size(760, 480),
            .MinimizeBox = False,
            .ShowInTaskbar = False
        }
        form.Controls.Add(memo)
        form.ShowDialog(Me)
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Any mapping change makes the cached preflight stale, and then the Next button is evaluated
    ''' again.
    ''' </summary>
    Private Sub MappingSelectionChanged(sender As Object, e As EventArgs)
        InvalidatePreparedImport()
        UpdateMappingNavigationState()
    End Sub

    ''' <summary>
    ''' Runs TryCollectImportConfiguration only for its result; the message and the collected
    ''' dictionaries are discarded.
    ''' </summary>
    Private Sub UpdateMappingNavigationState()
        If mappingPage Is Nothing Then Return
        Dim errorMessage = ""
        Dim mapping As Dictionary(Of String, Integer) = Nothing
        Dim defaults As Dictionary(Of String, Object) = Nothing
        mappingPage.AllowNext = TryCollectImportConfiguration(mapping, defaults, errorMessage)
    End Sub

    Private Sub SetStatus(msg As String)
        If lblStatus Is Nothing OrElse lblStatus.IsDisposed Then Return

        lblStatus.Text = msg
    End Sub
    ''' <summary>
    ''' Estimates the remaining time from the average rate so far. Example: 100 rows after 20 s is 5
    ''' rows/s; with 1100 rows in total, 1000 / 5 = 200 s, shown as 'qalıb ~3 dəq 20s'. Returns
    ''' empty before the first row or when the stopwatch is not running.
    ''' </summary>
    Private Function GetEtaText(done As Integer, total As Integer) As String
        If sw Is Nothing OrElse Not sw.IsRunning OrElse done = 0 Then
            Return ""
        End If

        Dim elapsedSeconds As Double = sw.Elapsed.TotalSeconds
        Dim rate As Double = done / elapsedSeconds
        If rate <= 0 Then Return ""

        Dim remainingSeconds As Double = (total - done) / rate
        Dim remainingSpan As TimeSpan = TimeSpan.FromSeconds(remainingSeconds)

        If remainingSpan.TotalSeconds < 60 Then
            Return $"qalıb ~{Math.Ceiling(remainingSpan.TotalSeconds)}s"
        Else
            Return $"qalıb ~{CInt(Math.Floor(remainingSpan.TotalMinutes))} dəq {remainingSpan.Seconds}s"
        End If
    End Function

    ''' <summary>
    ''' Keeps one stop button and moves it to where the running operation shows progress: the review
    ''' row during a preflight on the review page, otherwise the import row. When neither row
    ''' exists, it goes to the form's bottom-right corner. Hiding only makes it invisible, so it can
    ''' be reused.
    ''' </summary>
    Private Sub PrepareCancelButton(ByVal show As Boolean)
        If show Then
            Dim container As Control = Nothing
            If importWizard IsNot Nothing AndAlso importWizard.SelectedPage Is reviewPage AndAlso reviewOperationRow IsNot Nothing Then
                container = reviewOperationRow
            ElseIf importButtonRow IsNot Nothing Then
                container = importButtonRow
            End If
            If btnCancel Is Nothing OrElse btnCancel.IsDisposed Then
                btnCancel = New SimpleButton() With {.Text = "Dayandır", .Width = 120, .Height = 40}
                StyleImportButton(btnCancel, Color.FromArgb(254, 242, 242), Color.FromArgb(185, 28, 28))
                AddHandler btnCancel.Click, AddressOf btnCancel_Click
                If container IsNot Nothing Then
                    container.Controls.Add(btnCancel)
                Else
                    btnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
                    Me.Controls.Add(btnCancel)
                End If
            ElseIf container IsNot Nothing AndAlso btnCancel.Parent IsNot container Then
                container.Controls.Add(btnCancel)
            End If

            ' Manual placement is needed only for the fallback parent, which has no layout of its
            ' own.
            If btnCancel.Parent Is Me Then
                btnCancel.Left = Me.ClientSize.Width - btnCancel.Width - 20
                btnCancel.Top = PanelControl1.Top - btnCancel.Height - 4
            End If

            btnCancel.BringToFront()
            btnCancel.Visible = True
        Else
            If btnCancel IsNot Nothing Then
                btnCancel.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets both stop signals: the flag read by the import loop and the token watched by the
    ''' preflight worker. The import loop checks the flag only between rows.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        cancelRequested = True
        If importCancellation IsNot Nothing Then importCancellation.Cancel()
        SetStatus("Dayandırılır...")
    End Sub


    ''' <summary>
    ''' Shows the log of the last import. After a restart the in-memory log is empty, so the log
    ''' file is read and its last entry, found by its timestamp line, is shown. Read errors are ignored
    ''' and lead to the 'no log yet' message.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim logText As String = lastRunLog

        If String.IsNullOrWhiteSpace(logText) Then
            Dim logPath = "C:\Miterodb\import_log.txt"
            If IO.File.Exists(logPath) Then
                Try
                    Dim allText As String = IO.File.ReadAllText(logPath, Encoding.UTF8)
                    Dim entryStarts = RegularExpressions.Regex.Matches(allText, "(?m)^\d{2}\.\d{2}\.\d{4} \d{2}\D\d{2}\D\d{2} - ")
                    If entryStarts.Count > 0 Then
                        logText = allText.Substring(entryStarts(entryStarts.Count - 1).Index).Trim()
                    Else
                        Dim parts = allText.Trim().Split(New String() {Environment.NewLine & Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
                        If parts.Length > 0 Then logText = parts.Last()
                    End If
                Catch

                End Try
            End If
        End If

        If String.IsNullOrWhiteSpace(logText) Then
            XtraMessageBox.Show("Hələ log yoxdur.", "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim frm As New XtraForm() With {
        .Text = "Son Log",
        .Width = 900,
        .Height = 600,
        .StartPosition = FormStartPosition.CenterParent
    }
        Dim mm As New MemoEdit() With {.Dock = DockStyle.Fill}
        mm.Properties.ReadOnly = True
        mm.Text = logText

        frm.Controls.Add(mm)
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user choose a file and reads it on a worker thread. On success it rebuilds the
    ''' mapping panel and enables Next on the file page. State from the previous file is cleared
    ''' before reading, so a failed or empty read leaves nothing half-valid behind.
    ''' </summary>
    Private Async Sub excelimportbutton_Click(sender As Object, e As EventArgs) Handles excelimportbutton.Click

        If Not mehsulcheckedit.Checked AndAlso Not caricheckedit.Checked Then
            XtraMessageBox.Show("Zəhmət olmasa cədvəli seçin: 'Məhsullar' və ya 'Carilər'.", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If


        Using ofd As New OpenFileDialog() With {
            .Filter = "Dəstəklənən fayllar (*.xlsx;*.xlsm;*.xls;*.csv;*.txt)|*.xlsx;*.xlsm;*.xls;*.csv;*.txt|Excel faylları (*.xlsx;*.xlsm;*.xls)|*.xlsx;*.xlsm;*.xls|CSV/TXT (*.csv;*.txt)|*.csv;*.txt",
            .Title = "Excel və ya CSV faylını seçin",
            .CheckFileExists = True,
            .CheckPathExists = True,
            .DereferenceLinks = True,
            .RestoreDirectory = True,
            .ValidateNames = True,
            .Multiselect = False
        }
            If ofd.ShowDialog() <> DialogResult.OK Then Return

            filePath = ofd.FileName
            fileName = System.IO.Path.GetFileName(ofd.FileName)
        End Using
        currentDocument = Nothing
        dt = New DataTable()
        filePage.AllowNext = False
        mappingPage.AllowNext = False
        InvalidatePreparedImport()

        Try
            fileSummaryLabel.Text = "Fayl oxunur, uyğun vərəq və başlıq sətri aşkarlanır..."
            SetImportBusy(True, "Fayl oxunur və başlıq sətri aşkarlanır...")
            ' Reading runs on the thread pool. After the Await the code is back on the UI thread,
            ' so the controls below can be updated directly.
            currentDocument = Await Task.Run(Function() ExcelImportFileReader.Read(filePath))
            dt = currentDocument.Data

            ' A sheet without columns or data rows is rejected; the Finally block still clears the
            ' busy state.
            If dt Is Nothing OrElse dt.Columns.Count = 0 OrElse dt.Rows.Count = 0 Then
                XtraMessageBox.Show("Excel faylında istifadə oluna bilən məlumat tapılmadı.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' Invalidated again after the read, because the signature includes the file path and
            ' the row count.
            InvalidatePreparedImport()
            vtGetir_ve_PanelQur()
            Dim warningText = If(currentDocument.Warnings.Count = 0, "", " · " & String.Join(" · ", currentDocument.Warnings))
            Dim summary = $"{fileName}  ·  {currentDocument.SourceFormat}  ·  Vərəq: {currentDocument.SheetName}  ·  Başlıq: {currentDocument.HeaderRowNumber}-ci sətir  ·  {dt.Rows.Count} məlumat sətri{warningText}"
            fileSummaryLabel.Text = summary
            filePage.AllowNext = True
            SetStatus("Fayl hazırdır. 'Davam et' düyməsi ilə sütun uyğunlaşdırmasına keçin.")
        Catch ex As Exception
            filePage.AllowNext = False
            XtraMessageBox.Show(ReadableExcelError(ex), "Yükləmə xətası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            SetImportBusy(False)
        End Try
    End Sub


    ''' <summary>
    ''' Runs the import. It collects the configuration again and reruns the preflight when there is
    ''' no plan or the signature differs. It then inserts the plan's rows one by one inside a single
    ''' transaction, converting each cell with ConvertCellValueStrict. Row failures become notes and
    ''' do not stop the loop; a failed commit or connection ends with an error message.
    ''' </summary>
    Private Async Sub yuklebutton_Click(sender As Object, e As EventArgs) Handles yuklebutton.Click

        If operationRunning Then
            Return
        End If

        Dim mapping As Dictionary(Of String, Integer) = Nothing
        Dim defaults As Dictionary(Of String, Object) = Nothing
        Dim mappingError As String = ""
        If Not TryCollectImportConfiguration(mapping, defaults, mappingError) Then
            XtraMessageBox.Show(mappingError, "Uyğunlaşdırmanı yoxlayın", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' The signature decides whether the preflight must run again; PrepareWizardReviewAsync
        ' repeats this comparison itself and also moves the wizard to the review page.
        Dim currentSignature = BuildMappingSignature(mapping, defaults)
        If preparedPlan Is Nothing OrElse preparedMappingSignature <> currentSignature Then
            Dim preflightCompleted = Await PrepareWizardReviewAsync()
            If Not preflightCompleted Then Return
            If preparedPlan IsNot Nothing AndAlso preparedPlan.RowsToImport.Count > 0 Then importWizard.SelectedPage = importPage
        End If

        Dim plan As ExcelImportDuplicatePlan = preparedPlan
        ' Works on copies of the prepared mapping and defaults, the exact configuration the plan
        ' was checked with.
        mapping = New Dictionary(Of String, Integer)(preparedMapping, StringComparer.OrdinalIgnoreCase)
        defaults = New Dictionary(Of String, Object)(preparedDefaults, StringComparer.OrdinalIgnoreCase)

        Dim isMehsul = tabloAd.Equals("mehsul", StringComparison.OrdinalIgnoreCase)
        Dim isCari = tabloAd.Equals("cariler", StringComparison.OrdinalIgnoreCase)

        If plan Is Nothing OrElse plan.RowsToImport.Count = 0 Then
            XtraMessageBox.Show("Əlavə ediləcək etibarlı yeni sətir yoxdur.", "İmport mümkün deyil", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' Fresh cancellation state for this run; the stop button sets cancelRequested.
        cancelRequested = False
        importCancellation = New CancellationTokenSource()
        importPage.AllowFinish = False
        PrepareCancelButton(True)
        SetImportBusy(True, "İmport başladılır...")

        'Yekun rəqəmlər
        Dim total As Integer = plan.RowsToImport.Count
        Dim countAddedSuccess As Integer = 0
        Dim countErrors As Integer = 0   'Faktik xətalar (istisna/SQL)
        Dim countSkipped As Integer = 0   'Duplikat/etibarsızlıq
        ' Starts with the preflight notes, so the final log holds both preflight and import
        ' remarks.
        Dim notesBuffer As New System.Text.StringBuilder()
        For Each note In plan.Notes
            notesBuffer.AppendLine(note)
        Next

        ProgressBar1.Visible = True
        ProgressBar1.Style = ProgressBarStyle.Blocks
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = total
        ProgressBar1.Value = 0
        ' ProgressBar1 becomes a real bar with one step per planned row, and the stopwatch feeds
        ' the ETA text.
        sw = Stopwatch.StartNew()
        Cursor.Current = Cursors.WaitCursor
        SetStatus($"Yüklənir... 0% (0/{total})")

        Dim failMessage = ""
        Try
            Using connection As New SqlConnection(conStr)
                ' After the awaited open, the rest of the loop runs synchronously on the UI
                ' thread. Application.DoEvents below is what lets the stop button's click be
                ' handled in the meantime.
                Await connection.OpenAsync()
                ' All rows go into one transaction. Stopping exits the loop and still reaches
                ' Commit, so rows written before the stop are kept.
                Using transaction As SqlTransaction = connection.BeginTransaction()
                    For i = 0 To total - 1
                        If cancelRequested Then
                            Exit For
                        End If
                        Dim srcIndex = plan.RowsToImport(i)

                        ' If the connection drops, every row not yet processed counts as skipped:
                        ' with 500 rows and the drop seen at i = 120, 380 are added.
                        If connection.State <> ConnectionState.Open Then
                            countSkipped += total - i
                            notesBuffer.AppendLine($"Sətir {srcIndex + 1}: verilənlər bazası bağlantısı kəsildi; qalan sətirlər yazılmadı.")
                            Exit For
                        End If
                        Try
                            'Barkod ilkin təmizlənmə nəzarəti
                            If isMehsul Then
                                Dim barcodeProbe = ""
                                If mapping.ContainsKey("barkod") Then
                                    barcodeProbe = dt.Rows(srcIndex)(mapping("barkod")).ToString().Trim()
                                End If
                                If barcodeProbe = "" Then
                                    countSkipped += 1
                                    notesBuffer.AppendLine($"Sətir {srcIndex + 1}: Barkod boşdur, sətr əlavə edilmədi.")
                                    Continue For
                                End If
                            End If
                            'Cari üçün də yoxla (adı əsas)
                            If isCari AndAlso mapping.ContainsKey("cariad") Then
                                Dim unameProbe = dt.Rows(srcIndex)(mapping("cariad")).ToString().Trim()
                                If unameProbe = "" Then
                                    countSkipped += 1
                                    notesBuffer.AppendLine($"Sətir {srcIndex + 1}: Cari adı boşdur, sətr əlavə edilmədi.")
                                    Continue For
                                End If
                            End If

                            'INSERT üçün lazım sütunlar
                            Dim exColNames As New List(Of String)
                            Dim exParams As New List(Of String)


                            Using cmd As New SqlCommand()
                                cmd.Connection = connection
                                cmd.Transaction = transaction
                                cmd.CommandTimeout = 60

                                ' Builds one parameter per mapped column that the table really
                                ' has, named @p_ plus the column. The warning from each conversion
                                ' goes into the notes.
                                For Each kv In mapping
                                    If Not currentDbCols.Contains(kv.Key) Then Continue For
                                    Dim dbCol As String = kv.Key
                                    Dim excelIndex As Integer = kv.Value

                                    exColNames.Add("[" & dbCol & "]")
                                    exParams.Add("@p_" & dbCol)

                                    Dim cellRaw As Object = dt.Rows(srcIndex)(excelIndex)
                                    Dim warnMsg As String = ""
                                    Dim value As Object = ConvertCellValueStrict(dbCol, cellRaw, srcIndex + 1, warnMsg, defaults)
                                    cmd.Parameters.AddWithValue("@p_" & dbCol, value)
                                    If warnMsg <> "" Then notesBuffer.AppendLine(warnMsg)

                                Next

                                'defaults mapping OLMAYAN DB sütünları üçün (hansi haqsə) amma DB-dədirsə əlavə et
                                For Each d In defaults
                                    If currentDbCols.Contains(d.Key) AndAlso Not mapping.ContainsKey(d.Key) Then
                                        exColNames.Add("[" & d.Key & "]")
                                        exParams.Add("@p_" & d.Key)
                                        cmd.Parameters.AddWithValue("@p_" & d.Key, d.Value)
                                    End If
                                Next

                                ' Happens only when none of the mapped columns and no default
                                ' exists in the table.
                                If exColNames.Count = 0 Then
                                    countSkipped += 1
                                    notesBuffer.AppendLine($"Sətir {srcIndex + 1}: Heç bir uyğun sütun yoxdur, sətr əlavə edilmədi.")
                                    Continue For
                                End If

                                ' Column names come from the table's own column list and are
                                ' bracketed, and the values are parameters. tabloAd is only ever
                                ' mehsul or cariler here.
                                cmd.CommandText = $"INSERT INTO {tabloAd} ({String.Join(",", exColNames)}) VALUES ({String.Join(",", exParams)})"
                                cmd.ExecuteNonQuery()
                                countAddedSuccess += 1
                            End Using
                        Catch ex As SqlException
                            ' Unique key or unique index violations count as skipped, not as errors; for
                            ' products the note calls them a duplicate barcode added by another
                            ' operation during the import. Truncation and all other SQL errors
                            ' count as real errors.
                            Dim errText = ex.Message.ToLowerInvariant()
                            If ex.Number = 2627 OrElse ex.Number = 2601 Then
                                countSkipped += 1
                                If isMehsul Then
                                    notesBuffer.AppendLine($"Sətir {srcIndex + 1}: import zamanı başqa əməliyyatın əlavə etdiyi dublikat barkod ötürüldü.")
                                Else
                                    notesBuffer.AppendLine($"Sətir {srcIndex + 1}: Unikal məhdudiyyət pozuntusu. Sətr əlavə edilmədi.")
                                End If
                            ElseIf errText.Contains("string or binary data would be truncated") OrElse errText.Contains("string or binary") Then
                                countErrors += 1
                                notesBuffer.AppendLine($"Sətir {srcIndex + 1}: Mətin uzunluğu limitini aşır (DB sahə ölçüsü kiçikdir).")
                            Else
                                countErrors += 1
                                notesBuffer.AppendLine($"Sətir {srcIndex + 1}: SQL xətası. {ex.Message}")
                            End If
                        Catch ex As Exception
                            countErrors += 1
                            notesBuffer.AppendLine($"Sətir {srcIndex + 1}: {TranslateError(ex.Message)}")
                        End Try
                        ProgressBar1.Value = i + 1
                        ' Status text and DoEvents run on rows where i is a multiple of 25 and on
                        ' the last row. Example: with total 200, at i = 0 it shows 0% (1/200)
                        ' because CInt rounds 0.5 to the even 0, and at i = 25 it shows 13%
                        ' (26/200).
                        If (i Mod 25 = 0 OrElse i = total - 1) Then
                            Dim percent As Integer = CInt((i + 1) / Math.Max(1, total) * 100.0)
                            Dim eta As String = GetEtaText(i + 1, total)
                            SetStatus($"Yazılır... {percent}% ({i + 1}/{total})  {eta}")
                            Application.DoEvents()
                        End If
                    Next
                    ' A commit failure triggers a rollback attempt whose own error is ignored, and
                    ' the whole run is reported as not completed.
                    Try
                        transaction.Commit()
                    Catch ex As Exception
                        Try
                            transaction.Rollback()
                        Catch
                        End Try
                        failMessage = "İmport əməliyyatı bazada tamamlanmadı: " & ex.Message
                    End Try
                End Using
            End Using
        Catch ex As Exception
            failMessage = ReadableImportError(ex)
        End Try

        sw.Stop()
        Cursor.Current = Cursors.Default
        ProgressBar1.Visible = False
        PrepareCancelButton(False)
        SetImportBusy(False)
        ' The plan is dropped after every run, so a later import first repeats the preflight
        ' against the table as it is now.
        InvalidatePreparedImport()
        If failMessage <> "" Then
            SetStatus("İmport tamamlanmadı.")
            XtraMessageBox.Show(failMessage, "İmport xətası", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        'Ətraflı nəticə
        Dim cancelText As String = If(cancelRequested, " (İstifadəçi tərəfindən dayandırıldı)", "")
        ' The result counts separate the rows excluded by the preflight from the rows skipped or
        ' failed during the insert loop.
        Dim resultsBuilder As New System.Text.StringBuilder()
        resultsBuilder.AppendLine($"Yükləmə tamamlandı{cancelText}.")
        resultsBuilder.AppendLine($"Əlavə edilənlər: {countAddedSuccess}")
        resultsBuilder.AppendLine($"Əvvəlcədən ötürülən duplikatlar: {plan.ExistingDuplicateCount + plan.FileDuplicateCount}")
        resultsBuilder.AppendLine($"İmport zamanı ötürülən duplikatlar: {countSkipped}")
        resultsBuilder.AppendLine($"Boş/etibarsız sətirlər: {plan.InvalidCount + plan.EmptyRowCount}")
        resultsBuilder.AppendLine($"Həqiqi xətalar: {countErrors}")


        Dim notesText = notesBuffer.ToString()

        ' The log entry is a line with a timestamp and the file name, then the result block, a
        ' blank line, and all notes.
        lastRunLog = $"{Date.Now:dd.MM.yyyy HH:mm:ss} - {fileName}{Environment.NewLine}{resultsBuilder}{Environment.NewLine}{notesText}"

        ' Appended to the log file only when the user asked for it; write errors are ignored so
        ' they do not hide the import result.
        If CheckEdit1.Checked Then
            Try
                IO.File.AppendAllText("C:\Miterodb\import_log.txt", lastRunLog & Environment.NewLine & Environment.NewLine, Encoding.UTF8)
            Catch

            End Try
        End If


        Dim summary As String = resultsBuilder.ToString()
        ' The message box lists at most the first 12 note lines; the full list stays in the log.
        If countErrors > 0 OrElse notesText.Length > 0 Then
            summary &= Environment.NewLine & "Qeydlər (ilk nümunələr):" & Environment.NewLine & String.Join(Environment.NewLine, notesText.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Take(12))
        End If
        XtraMessageBox.Show(summary, "Məlumat", MessageBoxButtons.OK, MessageBoxIcon.Information)
        importPage.AllowFinish = True
        ' After a finished run the import button is disabled and Finish is enabled, so the same
        ' plan cannot be imported twice from this page.
        yuklebutton.Enabled = False
        importPage.DescriptionText = "İmport tamamlandı. Nəticəni yoxlayıb pəncərəni bağlaya bilərsiniz."

        'Problem olan yazilarin tha ayri qeyd ucun:
        If countErrors > 0 Then
            Try
                Dim failFile = $"C:\Miterodb\import_failed_{Date.Now:yyyyMMdd_HHmmss}.txt"
                IO.File.WriteAllText(failFile, notesText, Encoding.UTF8)
            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Overrides the wizard's Next per page. e.Handled must be set before the first Await, because
    ''' the event returns to the wizard at that point. For the mapping page, navigation is then done
    ''' by hand once the preflight ends.
    ''' </summary>
    Private Async Sub ImportWizard_NextClick(ByVal sender As Object, ByVal e As WizardCommandButtonClickEventArgs)
        If operationRunning Then
            e.Handled = True
            Return
        End If

        ' Pages other than the mapping page only veto the step; when Handled stays False, the
        ' wizard advances by itself.
        If e.Page Is targetPage Then
            If Not mehsulcheckedit.Checked AndAlso Not caricheckedit.Checked Then e.Handled = True
            Return
        End If

        If e.Page Is filePage Then
            If currentDocument Is Nothing OrElse dt Is Nothing OrElse dt.Rows.Count = 0 Then
                e.Handled = True
                XtraMessageBox.Show("Əvvəlcə məlumat olan Excel və ya CSV faylını seçin.", "Fayl seçilməyib", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Return
        End If

        If e.Page Is mappingPage Then
            e.Handled = True
            ' On failure or cancel the mapping page is selected again, because the preflight has
            ' already switched to the review page.
            Dim ready = Await PrepareWizardReviewAsync()
            If ready Then
                importWizard.SelectedPage = reviewPage
            Else
                importWizard.SelectedPage = mappingPage
            End If
            Return
        End If

        If e.Page Is reviewPage Then
            If preparedPlan Is Nothing OrElse preparedPlan.RowsToImport.Count = 0 Then
                e.Handled = True
                XtraMessageBox.Show("İmport ediləcək etibarlı yeni sətir yoxdur. Geri qayıdıb faylı və uyğunlaşdırmanı yoxlayın.", "İmport mümkün deyil", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.Page Is importPage Then
            ' The import page is the last one, so Next is swallowed; the import runs from its
            ' button.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs or reuses the preflight for the current mapping and fills the review page. A matching
    ''' cached plan is shown again without touching the database. Otherwise the duplicate analysis
    ''' and format check run on a worker thread with cancellation and progress. On success the plan,
    ''' copies of the mapping and defaults, and the signature are stored together. Returns False
    ''' when the configuration is incomplete, or the run is cancelled or fails.
    ''' </summary>
    Private Async Function PrepareWizardReviewAsync() As Task(Of Boolean)
        Dim mapping As Dictionary(Of String, Integer) = Nothing
        Dim defaults As Dictionary(Of String, Object) = Nothing
        Dim errorMessage As String = ""
        If Not TryCollectImportConfiguration(mapping, defaults, errorMessage) Then
            XtraMessageBox.Show(errorMessage, "Uyğunlaşdırmanı yoxlayın", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        Dim signature = BuildMappingSignature(mapping, defaults)
        If preparedPlan IsNot Nothing AndAlso preparedMappingSignature = signature Then
            PopulateWizardReview(preparedPlan)
            Return True
        End If

        Dim isMehsul = tabloAd.Equals("mehsul", StringComparison.OrdinalIgnoreCase)
        Dim barcodeIndex = If(mapping.ContainsKey("barkod"), mapping("barkod"), -1)
        ' Both lookups are safe here, because TryCollectImportConfiguration has already required
        ' mehsul and barkod, or cariad. For customers barcodeIndex is -1.
        Dim nameIndex = If(isMehsul, mapping("mehsul"), mapping("cariad"))
        importCancellation = New CancellationTokenSource()
        cancelRequested = False
        reviewPage.AllowNext = False
        reviewSummaryLabel.Text = "Excel faylı ön yoxlamadan keçirilir..."
        reviewDetailsMemo.Text = "Duplikatlar, məcburi sahələr, qiymət, say, tarix və mətn formatları yoxlanır."
        ' The review page is selected before the busy state and the stop button are set up,
        ' because both place their controls according to the current page.
        importWizard.SelectedPage = reviewPage
        PrepareCancelButton(True)
        SetImportBusy(True, "Bütün sətirlər, məcburi sahələr və duplikatlar yoxlanır...")
        ' Progress is created on the UI thread, so its callback runs there and can set the bars
        ' directly even though reports come from the worker. The first report replaces the marquee
        ' set by SetImportBusy with a real bar.
        Dim progress As New Progress(Of ExcelImportProgressInfo)(
            Sub(info)
                ProgressBar1.Style = ProgressBarStyle.Blocks
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = Math.Max(1, info.Total)
                ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, Math.Max(0, info.Completed))
                If reviewProgressBar IsNot Nothing Then
                    reviewProgressBar.Style = ProgressBarStyle.Blocks
                    reviewProgressBar.Minimum = 0
                    reviewProgressBar.Maximum = Math.Max(1, info.Total)
                    reviewProgressBar.Value = Math.Min(reviewProgressBar.Maximum, Math.Max(0, info.Completed))
                End If
                SetStatus(info.Message)
            End Sub)

        Try
            Dim plan = Await Task.Run(Function()
                                          ' The analyzer receives the connection string, table,
                                          ' data, barcode and name column indexes, token and
                                          ' progress. ValidateMappedValues then checks its plan
                                          ' cell by cell inside the same worker call.
                                          Dim analyzed = ExcelImportDuplicateAnalyzer.Analyze(conStr, tabloAd, dt, barcodeIndex, nameIndex, importCancellation.Token, progress)
                                          ValidateMappedValues(analyzed, mapping, defaults, importCancellation.Token, progress)
                                          Return analyzed
                                      End Function)
            preparedPlan = plan
            preparedMapping = New Dictionary(Of String, Integer)(mapping, StringComparer.OrdinalIgnoreCase)
            preparedDefaults = New Dictionary(Of String, Object)(defaults, StringComparer.OrdinalIgnoreCase)
            preparedMappingSignature = signature
            PopulateWizardReview(plan)
            SetStatus("Ön yoxlama tamamlandı. Nəticələri nəzərdən keçirib davam edin.")
            Return True
        Catch ex As OperationCanceledException
            SetStatus("Ön yoxlama dayandırıldı.")
            Return False
        Catch ex As Exception
            XtraMessageBox.Show(ReadableImportError(ex), "Ön yoxlama xətası", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' Restores the controls and hides the stop button whether the worker call succeeded,
            ' failed or was cancelled.
            SetImportBusy(False)
            PrepareCancelButton(False)
        End Try
    End Function


End Class
