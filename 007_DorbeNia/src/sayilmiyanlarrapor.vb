Imports System.IO
''' <summary>
''' Lets the user pick two dates, asks the repository for the products not counted in that range and
''' binds the returned table straight to the grid, with a row count in a label in the bottom panel.
''' Load restores the saved grid layout, sets both dates to today, then reshapes the columns and
''' builds the label. Nothing is queried until the refresh button is pressed. The two export buttons
''' write the grid's current rows to xlsx or pdf and offer to open the file. On close, filters are
''' cleared and the layout is written back to the same XML file.
''' </summary>
Public Class sayilmiyanlarrapor
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        LoadReport()
    End Sub
    ''' <summary>
    ''' Relative path, so it resolves against the process's current directory; the same file is read
    ''' on load and written on close.
    ''' </summary>
    Dim sayilmiyan As String = "xml\sayilmiyan.xml"
    Private ReadOnly _repository As New MobilSayimRepository()
    Private ReadOnly _summaryLabel As New DevExpress.XtraEditors.LabelControl()
    ''' <summary>
    ''' Holds the last table returned by the repository; each refresh replaces it.
    ''' </summary>
    Private _report As System.Data.DataTable

    Private Sub sayilmiyanlarrapor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Makes the grid create its view and columns now, so the restored layout has columns
            ' to apply to.
            GridControl1.ForceInitialize()
            If File.Exists(sayilmiyan) Then
                GridControl1.MainView.RestoreLayoutFromXml(sayilmiyan)
            End If
            DateEdit1.EditValue = Date.Today
            DateEdit2.EditValue = Date.Today
            Me.Text = "Sayılmayan məhsullar"
            ' Runs after the restore, so the captions, order, widths and visibility set there
            ' override whatever the layout file stored for those columns.
            Call ConfigureGrid()
            Call ConfigureSummary()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides every column first, so only the seven listed below are shown; id, plu, edv and the
    ''' other unlisted columns stay hidden whatever the saved layout said.
    ''' </summary>
    Private Sub ConfigureGrid()
        For Each column In GridView1.Columns
            column.Visible = False
            column.OptionsColumn.AllowEdit = False
        Next
        ConfigureColumn(colmehsul, "Məhsul", 0, 230)
        ConfigureColumn(colbarkod, "Barkod", 1, 125)
        ConfigureColumn(colkod, "Kod", 2, 90)
        ' "n3" shows three decimals, e.g. a remainder of 2.5 appears as 2.500 with the current
        ' culture's separators.
        ConfigureColumn(colqaliq, "Hazırkı qalıq", 3, 100, "n3")
        ConfigureColumn(colaqiymet, "Maya qiyməti", 4, 100, "n4")
        ConfigureColumn(colcariad, "Tədarükçü", 5, 150)
        ConfigureColumn(colqrubad, "Qrup", 6, 130)

        GridView1.OptionsBehavior.Editable = False
        GridView1.OptionsView.RowAutoHeight = True
        GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.5!, System.Drawing.FontStyle.Bold)
    End Sub

    Private Shared Sub ConfigureColumn(column As DevExpress.XtraGrid.Columns.GridColumn, caption As String, visibleIndex As Integer, width As Integer, Optional formatString As String = Nothing)
        column.Caption = caption
        column.Visible = True
        column.VisibleIndex = visibleIndex
        column.Width = width
        ' A missing or blank format leaves the column's display format as it was, so the text
        ' columns keep their default.
        If Not String.IsNullOrWhiteSpace(formatString) Then
            column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            column.DisplayFormat.FormatString = formatString
        End If
    End Sub

    Private Sub ConfigureSummary()
        ' Fills the bottom panel, which is docked under the grid, so the count sits in the panel
        ' strip below it.
        _summaryLabel.Dock = DockStyle.Fill
        _summaryLabel.Padding = New Padding(14, 0, 0, 0)
        _summaryLabel.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.5!, System.Drawing.FontStyle.Bold)
        _summaryLabel.Appearance.ForeColor = System.Drawing.Color.FromArgb(155, 35, 35)
        _summaryLabel.Appearance.Options.UseFont = True
        _summaryLabel.Appearance.Options.UseForeColor = True
        _summaryLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        _summaryLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        PanelControl2.Controls.Add(_summaryLabel)
    End Sub

    Private Sub LoadReport()
        Try
            ' Convert.ToDateTime turns a cleared editor (Nothing) into DateTime.MinValue; .Date
            ' drops the time so the range is compared by whole days.
            Dim startDate = Convert.ToDateTime(DateEdit1.EditValue).Date
            Dim endDate = Convert.ToDateTime(DateEdit2.EditValue).Date

            ' Equal dates pass, so a single day can be queried; a start of the 10th and an end of
            ' the 9th stops here and leaves the grid as it was.
            If endDate < startDate Then
                MessageBox.Show("Son tarix ilk tarixdən əvvəl ola bilməz.", "Sayılmayan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            _repository.EnsureSchema(False)
            _report = _repository.LoadUncountedProducts(startDate, endDate)
            ' Binds the table directly, replacing the designer's binding source; columns still
            ' match because they bind by field name.
            GridControl1.DataSource = _report
            ' Uses the table's full row count, e.g. 12 rows gives "...sayılmayan məhsul sayı 12",
            ' regardless of any grid filter.
            _summaryLabel.Text = $"{startDate:dd.MM.yyyy} - {endDate:dd.MM.yyyy}: sayılmayan məhsul sayı {_report.Rows.Count}"
            GridView1.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayılmayan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' Nothing to export before the first refresh or when the query returned no rows.
            If GridView1.RowCount = 0 Then Exit Sub
            Dim body As String = ""
            Dim sfd As New SaveFileDialog With {
                     .Filter = "xlsx files (*.xlsx)|*.xlsx",
                     .FileName = body,
                     .FilterIndex = 2,
                     .RestoreDirectory = True,
                     .InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
                 }
            If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' Columns keep their own widths in the export instead of being squeezed to the
                ' page width.
                GridView1.OptionsPrint.AutoWidth = False
                Dim biramm2 = sfd.FileName
                GridView1.ExportToXlsx(biramm2)
                Dim jezzam As DialogResult
                ' The open prompt is offered only when the export left a file at the chosen path.
                If File.Exists(biramm2) Then
                    jezzam = MessageBox.Show("Stoklar Excel Fayla Çıxarıldı: " + biramm2 + vbCrLf + "Açmaq istəyirsiniz?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If jezzam = System.Windows.Forms.DialogResult.Yes Then
                        ' Opens the file with whatever program the system associates with its
                        ' extension.
                        System.Diagnostics.Process.Start(biramm2)
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayılmayan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If GridView1.RowCount = 0 Then Exit Sub
            Dim body As String = ""
            Dim sfd As New SaveFileDialog With {
                     .Filter = "PDF Files (*.pdf)|*.pdf",
                     .FileName = body,
                     .FilterIndex = 1,
                     .RestoreDirectory = True,
                     .InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
                 }
            If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                GridView1.OptionsPrint.AutoWidth = False
                Dim biramm2 = sfd.FileName
                GridView1.ExportToPdf(biramm2)
                Dim jezzam As DialogResult
                If File.Exists(biramm2) Then
                    jezzam = MessageBox.Show("Fayl: " + biramm2 + vbCrLf + "Açmaq istəyirsiniz?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If jezzam = System.Windows.Forms.DialogResult.Yes Then
                        System.Diagnostics.Process.Start(biramm2)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayılmayan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub sayilmiyanlarrapor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clearing the filter and find text before saving keeps them out of the stored layout,
            ' so the next opening starts unfiltered.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(sayilmiyan)

        Catch ex As Exception

        End Try
    End Sub
End Class
