Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

''' <summary>
''' Hostingin bütün mərhələlərini ayrı-ayrılıqda yoxlayıb əsas səbəbi göstərən diaqnostika pəncərəsi.
''' </summary>
Partial Public NotInheritable Class HostingDiagnosticsForm
    Inherits XtraForm

    ''' <summary>
    ''' Single diagnostic service for the form's lifetime: every refresh runs through it, and
    ''' the log button reads its LogsDirectory.
    ''' </summary>
    Private ReadOnly _service As New HostingDiagnosticService

    ''' <summary>
    ''' Set while a diagnostic run is in progress and cleared in RefreshDiagnosticsAsync's
    ''' Finally block; it makes overlapping refreshes and repair clicks during a run do nothing.
    ''' </summary>
    Private _isBusy As Boolean

    ''' <summary>
    ''' Sets up the window's look, builds every control, and postpones the first diagnostic run
    ''' until the form is shown.
    ''' </summary>
    Public Sub New()
        Text = "Hosting diaqnostikası"
        StartPosition = FormStartPosition.CenterParent
        MinimumSize = New Size(900, 650)
        Size = New Size(1040, 740)
        ShowInTaskbar = False
        MinimizeBox = False
        MaximizeBox = True
        AutoScaleMode = AutoScaleMode.Dpi
        Font = New Font("Segoe UI", 9.5F)
        BackColor = Color.FromArgb(244, 247, 251)

        BuildInterface()

        ' The first check starts only once the window is on screen, so the "checking" texts
        ' are visible while the service works.
        AddHandler Shown, Async Sub(sender, e) Await RefreshDiagnosticsAsync()
    End Sub

    ''' <summary>
    ''' Lays out a single-column, six-row grid: header, diagnosis banner, mobile endpoint strip,
    ''' results grid, details box and button bar.
    ''' </summary>
    Private Sub BuildInterface()
        Dim root As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 6,
            .Padding = New Padding(18)
        }
        ' The four absolute rows take 52+68+76+56 = 252 pixels plus 36 pixels of padding. The
        ' results grid and the details box share whatever height remains in a 56:44 ratio, so
        ' only those two rows grow when the window is resized.
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 52))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 68))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 76))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 56))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 44))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 56))

        _header.Dock = DockStyle.Fill
        _header.Text = "Hosting zənciri yoxlanılır..."
        _header.TextAlign = ContentAlignment.MiddleLeft
        _header.Font = New Font("Segoe UI", 16.0F, FontStyle.Bold)
        _header.ForeColor = Color.FromArgb(15, 23, 42)
        root.Controls.Add(_header, 0, 0)

        _diagnosis.Dock = DockStyle.Fill
        _diagnosis.Padding = New Padding(14, 8, 14, 8)
        _diagnosis.TextAlign = ContentAlignment.MiddleLeft
        _diagnosis.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _diagnosis.BackColor = Color.FromArgb(239, 246, 255)
        _diagnosis.ForeColor = Color.FromArgb(30, 64, 175)
        root.Controls.Add(_diagnosis, 0, 1)

        ConfigureEndpointPanel()
        root.Controls.Add(_endpointPanel, 0, 2)

        ConfigureGrid()
        root.Controls.Add(_grid, 0, 3)

        _details.Dock = DockStyle.Fill
        _details.Multiline = True
        _details.ReadOnly = True
        _details.ScrollBars = ScrollBars.Vertical
        _details.BackColor = Color.White
        _details.BorderStyle = BorderStyle.FixedSingle
        _details.Font = New Font("Consolas", 9.0F)
        _details.Margin = New Padding(0, 10, 0, 0)
        root.Controls.Add(_details, 0, 4)

        StyleButton(_refreshButton, "Yenidən yoxla", Color.FromArgb(37, 99, 235), Color.White, 150)
        StyleButton(_repairButton, "Hostingi bərpa et", Color.FromArgb(220, 38, 38), Color.White, 170)
        StyleButton(_openLogsButton, "Jurnal qovluğunu aç", Color.White, Color.FromArgb(51, 65, 85), 185)
        StyleButton(_closeButton, "Bağla", Color.FromArgb(71, 85, 105), Color.White, 105)

        ' The refresh button uses the same async path as the Shown handler; while a run is in
        ' progress the _isBusy guard drops extra clicks.
        AddHandler _refreshButton.Click, Async Sub(sender, e) Await RefreshDiagnosticsAsync()

        AddHandler _repairButton.Click, AddressOf RepairButton_Click
        AddHandler _openLogsButton.Click, AddressOf OpenLogsButton_Click
        AddHandler _closeButton.Click, Sub(sender, e) Close()

        ' With right-to-left flow, the first control added sits at the right edge. The bar
        ' therefore reads, from left: repair, refresh, open logs, close.
        Dim commands As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .Padding = New Padding(0, 10, 0, 0)
        }
        commands.Controls.Add(_closeButton)
        commands.Controls.Add(_openLogsButton)
        commands.Controls.Add(_refreshButton)
        commands.Controls.Add(_repairButton)
        ' Repair stays hidden until a report sets CanRepairHosting.
        _repairButton.Visible = False
        root.Controls.Add(commands, 0, 5)

        Controls.Add(root)
    End Sub

    ''' <summary>
    ''' Builds the three-column endpoint strip: a 120 px caption, a value column that takes all
    ''' leftover width, and a 132 px state column. AutoEllipsis cuts long addresses short
    ''' instead of wrapping them.
    ''' </summary>
    Private Sub ConfigureEndpointPanel()
        _endpointPanel.Dock = DockStyle.Fill
        _endpointPanel.ColumnCount = 3
        _endpointPanel.RowCount = 1
        _endpointPanel.Margin = New Padding(0, 8, 0, 8)
        _endpointPanel.Padding = New Padding(14, 0, 14, 0)
        _endpointPanel.BackColor = Color.FromArgb(239, 246, 255)
        _endpointPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120))
        _endpointPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        _endpointPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 132))

        Dim captionLabel As New Label With {
            .Dock = DockStyle.Fill,
            .Text = "Mobil ünvan",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }

        _endpointValue.Dock = DockStyle.Fill
        _endpointValue.Text = "Yoxlanılır..."
        _endpointValue.TextAlign = ContentAlignment.MiddleLeft
        _endpointValue.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _endpointValue.ForeColor = Color.FromArgb(30, 64, 175)
        _endpointValue.AutoEllipsis = True

        _endpointState.Dock = DockStyle.Fill
        _endpointState.Text = "Yoxlanılır"
        _endpointState.TextAlign = ContentAlignment.MiddleCenter
        _endpointState.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        _endpointState.ForeColor = Color.FromArgb(30, 64, 175)

        _endpointPanel.Controls.Add(captionLabel, 0, 0)
        _endpointPanel.Controls.Add(_endpointValue, 1, 0)
        _endpointPanel.Controls.Add(_endpointState, 2, 0)
    End Sub

    ''' <summary>
    ''' Makes the grid a read-only list with single full-row selection and three hand-made
    ''' columns. RefreshDiagnosticsAsync adds row values by position, so the column order State,
    ''' Component, Summary must match its Rows.Add arguments. Each row's Tag carries its
    ''' HostingDiagnosticItem, which both attached handlers read.
    ''' </summary>
    Private Sub ConfigureGrid()
        _grid.Dock = DockStyle.Fill
        _grid.AllowUserToAddRows = False
        _grid.AllowUserToDeleteRows = False
        _grid.AllowUserToResizeRows = False
        _grid.ReadOnly = True
        _grid.MultiSelect = False
        _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        _grid.RowHeadersVisible = False
        _grid.AutoGenerateColumns = False
        _grid.BackgroundColor = Color.White
        _grid.BorderStyle = BorderStyle.FixedSingle
        _grid.EnableHeadersVisualStyles = False
        _grid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(241, 245, 249)
        _grid.ColumnHeadersDefaultCellStyle.ForeColor = Color.FromArgb(30, 41, 59)
        _grid.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        _grid.ColumnHeadersHeight = 38
        _grid.RowTemplate.Height = 38
        _grid.DefaultCellStyle.Font = New Font("Segoe UI", 9.0F)
        _grid.DefaultCellStyle.SelectionBackColor = Color.FromArgb(219, 234, 254)
        _grid.DefaultCellStyle.SelectionForeColor = Color.FromArgb(15, 23, 42)
        _grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "State", .HeaderText = "Vəziyyət", .Width = 90})
        _grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "Component", .HeaderText = "Komponent", .Width = 190})
        _grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "Summary", .HeaderText = "Nəticə", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
        AddHandler _grid.SelectionChanged, AddressOf Grid_SelectionChanged
        AddHandler _grid.CellFormatting, AddressOf Grid_CellFormatting
    End Sub

    ''' <summary>
    ''' Picks the address to show: MobileApiUrl if it has non-blank text, otherwise PublicUrl.
    ''' If both are blank, the strip shows a "not set up on this computer" message instead.
    ''' </summary>
    Private Sub ShowMobileEndpoint(report As HostingDiagnosticReport)
        Dim endpoint = If(Not String.IsNullOrWhiteSpace(report.MobileApiUrl), report.MobileApiUrl, report.PublicUrl)
        If String.IsNullOrWhiteSpace(endpoint) Then endpoint = "Mobil xidmət bu kompüterdə qurulmayıb."

        Dim result = report.MobileApiResult
        ' With no mobile result the check did not run, so the strip shows "not checked" in the
        ' amber warning colours.
        If result Is Nothing Then
            SetEndpointState(endpoint, "Yoxlanmadı", HostingDiagnosticState.Warning)
        Else
            ' Healthy maps to a check mark and Warning to an exclamation mark; every other
            ' state gets a cross. The colours come from SetEndpointState, which gives only
            ' Healthy and Failed their own palettes.
            Dim stateText = If(result.State = HostingDiagnosticState.Healthy, "✓ İşləyir", If(result.State = HostingDiagnosticState.Warning, "! Diqqət", "✕ İşləmir"))
            SetEndpointState(endpoint, stateText, result.State)
        End If
    End Sub

    ''' <summary>
    ''' Central place for the endpoint strip's text and colours, also used for the in-progress
    ''' and error states. Healthy is green, Failed is red, and Warning or any other value is
    ''' amber.
    ''' </summary>
    Private Sub SetEndpointState(endpoint As String, stateText As String, state As HostingDiagnosticState)
        _endpointValue.Text = endpoint
        _endpointState.Text = stateText
        Select Case state
            Case HostingDiagnosticState.Healthy
                _endpointPanel.BackColor = Color.FromArgb(240, 253, 244)
                _endpointValue.ForeColor = Color.FromArgb(21, 128, 61)
                _endpointState.ForeColor = Color.FromArgb(21, 128, 61)
            Case HostingDiagnosticState.Failed
                _endpointPanel.BackColor = Color.FromArgb(254, 242, 242)
                _endpointValue.ForeColor = Color.FromArgb(185, 28, 28)
                _endpointState.ForeColor = Color.FromArgb(185, 28, 28)
            Case Else
                _endpointPanel.BackColor = Color.FromArgb(255, 247, 237)
                _endpointValue.ForeColor = Color.FromArgb(180, 83, 9)
                _endpointState.ForeColor = Color.FromArgb(180, 83, 9)
        End Select
    End Sub

    ''' <summary>
    ''' Performs no repair itself. It closes the dialog with DialogResult.Retry so the code that
    ''' opened the form can tell a repair was requested. Clicks are ignored while a run is
    ''' active or the button is disabled.
    ''' </summary>
    Private Sub RepairButton_Click(sender As Object, e As EventArgs)
        If _isBusy OrElse Not _repairButton.Enabled Then Return
        DialogResult = DialogResult.Retry
        Close()
    End Sub

    ''' <summary>
    ''' Copies the selected row's item into the details box. Rows without an item, or no current
    ''' row (as after Rows.Clear), leave the text unchanged.
    ''' </summary>
    Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs)
        If _grid.CurrentRow Is Nothing Then Return

        Dim item = TryCast(_grid.CurrentRow.Tag, HostingDiagnosticItem)
        If item Is Nothing Then Return

        ' The text is laid out as component name, summary, a blank line, then the full
        ' details.
        _details.Text = item.Component & Environment.NewLine &
                        item.Summary & Environment.NewLine &
                        Environment.NewLine &
                        item.Details
    End Sub

    ''' <summary>
    ''' Colours only the State column (index 0). Header cells arrive with RowIndex -1 and are
    ''' skipped by the range check.
    ''' </summary>
    Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        If e.RowIndex < 0 OrElse e.RowIndex >= _grid.Rows.Count Then Return

        Dim item = TryCast(_grid.Rows(e.RowIndex).Tag, HostingDiagnosticItem)
        If item Is Nothing OrElse e.ColumnIndex <> 0 Then Return

        e.CellStyle.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        Select Case item.State
            Case HostingDiagnosticState.Healthy
                e.CellStyle.ForeColor = Color.FromArgb(21, 128, 61)
            Case HostingDiagnosticState.Warning
                e.CellStyle.ForeColor = Color.FromArgb(180, 83, 9)
            Case Else
                ' Failed and any unlisted state are painted red.
                e.CellStyle.ForeColor = Color.FromArgb(220, 38, 38)
        End Select
    End Sub

    ''' <summary>
    ''' Creating the folder first means the button still opens a folder when no log has been
    ''' written yet. CreateDirectory does nothing if the folder already exists.
    ''' </summary>
    Private Sub OpenLogsButton_Click(sender As Object, e As EventArgs)
        Try
            Directory.CreateDirectory(_service.LogsDirectory)
            ' UseShellExecute makes the shell open the folder path in Explorer rather than
            ' trying to start it as a program. Any failure is reported in a message box.
            Process.Start(New ProcessStartInfo(_service.LogsDirectory) With {.UseShellExecute = True})
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Jurnal qovluğu açıla bilmədi: " & ex.Message,
                                "Hosting diaqnostikası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Gives each button a fixed 38 px height and an 8 px left margin that spaces it from its
    ''' neighbour. Turning off the default look and feel lets the button use its own flat style,
    ''' so the Appearance colours show instead of the application skin.
    ''' </summary>
    Private Shared Sub StyleButton(button As SimpleButton, text As String, backColor As Color, foreColor As Color, width As Integer)
        button.Text = text
        button.Size = New Size(width, 38)
        button.Margin = New Padding(8, 0, 0, 0)
        button.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = LookAndFeelStyle.Flat
    End Sub

    ''' <summary>
    ''' Runs the whole check cycle. It resets the screen, awaits the service, fills the grid,
    ''' updates the banner, endpoint and repair button, sets the header by overall state, and
    ''' selects a row. Because the Await resumes on the form's UI thread, the control updates
    ''' after it are made on that thread.
    ''' </summary>
    Private Async Function RefreshDiagnosticsAsync() As Task
        ' A second call during a run returns at once; it does not wait for or queue behind the
        ' first.
        If _isBusy Then Return

        _isBusy = True
        _refreshButton.Enabled = False
        _repairButton.Enabled = False
        _openLogsButton.Enabled = False
        ' Old rows are cleared before the run, so results from an earlier check are never
        ' shown alongside a new one.
        _grid.Rows.Clear()
        _details.Text = "Servis, lokal API, SQL, tunel, DNS və xarici ünvan ayrı-ayrılıqda yoxlanılır..."
        _header.Text = "Yoxlanılır..."
        _header.ForeColor = Color.FromArgb(37, 99, 235)
        _diagnosis.Text = "Bu proses tokeni dəyişdirmir və heç bir servisi silmir."
        _diagnosis.BackColor = Color.FromArgb(239, 246, 255)
        _diagnosis.ForeColor = Color.FromArgb(30, 64, 175)
        ' The in-progress state uses the Warning value only to get the amber colours.
        SetEndpointState("Yoxlanılır...", "Yoxlanılır", HostingDiagnosticState.Warning)

        Try
            Dim report = Await _service.RunAsync()

            For Each item In report.Items
                ' Rows.Add returns the new row's index, which is used to attach the item to
                ' that row for formatting and the details box.
                Dim index = _grid.Rows.Add(item.StateText, item.Component, item.Summary)
                _grid.Rows(index).Tag = item
            Next

            _diagnosis.Text = report.Diagnosis
            ShowMobileEndpoint(report)

            ' The repair button is shown and enabled only when this report allows a hosting
            ' repair; otherwise it is hidden again.
            _repairButton.Visible = report.CanRepairHosting
            _repairButton.Enabled = report.CanRepairHosting

            ' Healthy gives a green header. Warning means hosting works but there is a log
            ' entry to note. Failed or any other state gives the red "problem found" header.
            Select Case report.OverallState
                Case HostingDiagnosticState.Healthy
                    _header.Text = "✓ Hosting bağlantısı işləyir"
                    _header.ForeColor = Color.FromArgb(21, 128, 61)
                    _diagnosis.BackColor = Color.FromArgb(240, 253, 244)
                    _diagnosis.ForeColor = Color.FromArgb(22, 101, 52)
                Case HostingDiagnosticState.Warning
                    _header.Text = "Hosting işləyir, amma jurnal qeydi var"
                    _header.ForeColor = Color.FromArgb(180, 83, 9)
                    _diagnosis.BackColor = Color.FromArgb(255, 247, 237)
                    _diagnosis.ForeColor = Color.FromArgb(154, 52, 18)
                Case Else
                    _header.Text = "Hosting problemi aşkarlandı"
                    _header.ForeColor = Color.FromArgb(185, 28, 28)
                    _diagnosis.BackColor = Color.FromArgb(254, 242, 242)
                    _diagnosis.ForeColor = Color.FromArgb(153, 27, 27)
            End Select

            ' Selects the first Failed row, or the first row if none failed. Setting
            ' CurrentCell raises SelectionChanged, which fills the details box. The DirectCast
            ' relies on every row having been given an item Tag in the loop above.
            If _grid.Rows.Count > 0 Then
                Dim firstFailed = _grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(row) DirectCast(row.Tag, HostingDiagnosticItem).State = HostingDiagnosticState.Failed)
                _grid.CurrentCell = (If(firstFailed, _grid.Rows(0))).Cells(0)
            End If
        Catch ex As Exception
            _header.Text = "Diaqnostika tamamlana bilmədi"
            _header.ForeColor = Color.FromArgb(185, 28, 28)
            _diagnosis.Text = ex.GetBaseException().Message
            _details.Text = ex.ToString()
            SetEndpointState("Mobil ünvan yoxlanıla bilmədi.", "✕ İşləmir", HostingDiagnosticState.Failed)
        Finally
            _isBusy = False
            _refreshButton.Enabled = True
            ' A hidden repair button is always left disabled. A button still visible from an
            ' earlier run keeps its current Enabled value, so after an exception it stays
            ' disabled from the reset at the start of this method.
            If Not _repairButton.Visible Then _repairButton.Enabled = False
            ' Open logs is enabled only if the log folder already exists, even though its
            ' click handler would create the folder.
            _openLogsButton.Enabled = Directory.Exists(_service.LogsDirectory)
        End Try
    End Function
End Class
