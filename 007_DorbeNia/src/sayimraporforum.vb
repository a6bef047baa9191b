''' <summary>
''' Screen class whose event handlers load the report table from the repository, bind it to the grid
''' and refresh the totals; the export and preview buttons then work from that same table.
''' </summary>
Public Class sayimraporforum
    ''' <summary>
    ''' Supplies the schema check and the date-range query used by LoadReport. Its shared ToDecimal
    ''' converts every cell value that is compared or summed here.
    ''' </summary>
    Private ReadOnly _repository As New MobilSayimRepository()
    ''' <summary>
    ''' The three labels are created in code rather than in the designer. ConfigureSummary places
    ''' them, and RefreshTotals and ConfigureSummary set their text.
    ''' </summary>
    Private ReadOnly _countSummaryLabel As New DevExpress.XtraEditors.LabelControl()
    Private ReadOnly _netSummaryLabel As New DevExpress.XtraEditors.LabelControl()
    Private ReadOnly _periodLabel As New DevExpress.XtraEditors.LabelControl()
    ''' <summary>
    ''' Holds the table from the last successful load and stays Nothing until one succeeds. The
    ''' totals, exports and print preview all read it, so a failed or rejected reload leaves the
    ''' previous result in place.
    ''' </summary>
    Private _report As DataTable

    ''' <summary>
    ''' The date editors must hold a value before LoadReport converts them. The grid and labels are
    ''' also configured first, so the first data binding and totals land in the final layout.
    ''' </summary>
    Private Sub sayimraporforum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateEdit1.EditValue = DateTime.Today
        DateEdit2.EditValue = DateTime.Today
        ConfigureGrid()
        ConfigureSummary()
        LoadReport()
    End Sub

    Private Sub ConfigureGrid()
        ' Detaches the designer dataset. The grid's rows then come only from the table that
        ' LoadReport assigns to GridControl1.DataSource.
        SayimhesabatBindingSource.DataSource = Nothing

        ' Hides every designer column first, so only the columns configured below are shown.
        ' colkod, colgiren, colcixan and the two designer total columns stay hidden.
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            column.Visible = False
            column.OptionsColumn.AllowEdit = False
        Next

        ' The designer id column is reused by repointing its field to sayimadi; the other designer
        ' columns are reused the same way.
        ConfigureColumn(colid, "sayimadi", "Sayım", 0, 155)
        ConfigureColumn(colmehsul, "mehsul", "Məhsul", 1, 220)
        ConfigureColumn(colbarkod, "barkod", "Barkod", 2, 115)
        ConfigureColumn(colevvelkiqaliq, "evvelkiqaliq", "Sistem qalığı", 3, 95, "n3")
        ConfigureColumn(colsayimqaliq, "sayimqaliq", "Sayılan miqdar", 4, 105, "n3")
        ' Fields with no designer column get one through GetOrCreateColumn.
        ConfigureColumn(GetOrCreateColumn("netice"), "netice", "Nəticə", 5, 100)
        ' The three format sections cover positive, negative and zero values, so a surplus shows
        ' its sign. For example, 2.5 shows as +2.5, -1.25 as -1.25 and 0 as 0.
        ConfigureColumn(GetOrCreateColumn("ferqmiqdar"), "ferqmiqdar", "Miqdar fərqi", 6, 100, "+0.###;-0.###;0")
        ConfigureColumn(colgirenqiymet, "girenqiymet", "Maya qiyməti", 7, 95, "n4")
        ' The same three-section idea with two decimals and the manat sign, so -12.5 shows as
        ' -12.50 ₼.
        ConfigureColumn(GetOrCreateColumn("ferqmebleg"), "ferqmebleg", "Məbləğ fərqi", 8, 110, "+0.00 ₼;-0.00 ₼;0.00 ₼")
        ConfigureColumn(GetOrCreateColumn("tamamlanmatarixi"), "tamamlanmatarixi", "Tamamlanıb", 9, 130, "dd.MM.yyyy HH:mm", DevExpress.Utils.FormatType.DateTime)
        ConfigureColumn(GetOrCreateColumn("ambar"), "ambar", "Anbar", 10, 110)
        ConfigureColumn(GetOrCreateColumn("istifadeci"), "istifadeci", "İstifadəçi", 11, 105)

        GridView1.OptionsBehavior.Editable = False
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowFooter = True
        GridView1.OptionsView.RowAutoHeight = True
        GridView1.Appearance.Row.Font = New Font("Segoe UI", 10.0F)
        GridView1.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        ' The handler is attached here rather than through Handles, so ConfigureGrid must run only
        ' once or each row-style event would call it repeatedly.
        AddHandler GridView1.RowStyle, AddressOf GridView1_RowStyle
    End Sub

    ''' <summary>
    ''' Looks the column up by field name first, so configuring the screen again never adds a
    ''' duplicate column. A new column is named col_ followed by the field name.
    ''' </summary>
    Private Function GetOrCreateColumn(fieldName As String) As DevExpress.XtraGrid.Columns.GridColumn
        Dim column = GridView1.Columns.ColumnByFieldName(fieldName)

        If column IsNot Nothing Then
            Return column
        End If

        column = New DevExpress.XtraGrid.Columns.GridColumn With {
            .FieldName = fieldName,
            .Name = "col_" & fieldName
        }
        GridView1.Columns.Add(column)
        Return column
    End Function

    ''' <summary>
    ''' Shared helper that gives a column its field, caption, position, width and read-only state.
    ''' </summary>
    Private Shared Sub ConfigureColumn(column As DevExpress.XtraGrid.Columns.GridColumn,
                                       fieldName As String,
                                       caption As String,
                                       visibleIndex As Integer,
                                       width As Integer,
                                       Optional formatString As String = Nothing,
                                       Optional formatType As DevExpress.Utils.FormatType = DevExpress.Utils.FormatType.Numeric)
        ' Clears any unbound expression so the column shows the named table field instead of a
        ' computed value.
        column.UnboundExpression = String.Empty
        column.FieldName = fieldName
        column.Caption = caption
        column.Visible = True
        column.VisibleIndex = visibleIndex
        column.Width = width
        column.OptionsColumn.AllowEdit = False

        ' When no format string is passed, the column keeps whatever format it already had.
        ' formatType matters only when a format string is given; it defaults to Numeric and the
        ' completion-date column passes DateTime.
        If Not String.IsNullOrWhiteSpace(formatString) Then
            column.DisplayFormat.FormatType = formatType
            column.DisplayFormat.FormatString = formatString
        End If
    End Sub

    ''' <summary>
    ''' Sets the window title and places the period label under the date editors. The count and net
    ''' labels go on the left of the bottom panel, beside the two amount boxes on the right.
    ''' </summary>
    Private Sub ConfigureSummary()
        Text = "Sayım hesabatı"
        _periodLabel.Text = "Tamamlanmış sayımların tarix aralığı"
        _periodLabel.Location = New Point(20, 44)
        _periodLabel.Appearance.ForeColor = Color.DimGray
        PanelControl1.Controls.Add(_periodLabel)

        _countSummaryLabel.Location = New Point(20, 18)
        _countSummaryLabel.Size = New Size(650, 42)
        _countSummaryLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        _countSummaryLabel.Appearance.Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)
        _countSummaryLabel.Appearance.Options.UseFont = True
        PanelControl2.Controls.Add(_countSummaryLabel)

        _netSummaryLabel.Location = New Point(20, 66)
        _netSummaryLabel.Size = New Size(650, 32)
        _netSummaryLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        _netSummaryLabel.Appearance.Font = New Font("Segoe UI", 12.0F, FontStyle.Bold)
        _netSummaryLabel.Appearance.Options.UseFont = True
        PanelControl2.Controls.Add(_netSummaryLabel)

        LabelControl1.Text = "Ümumi artıq məbləğ"
        LabelControl2.Text = "Ümumi əskik məbləğ"
        ' The quoted ₼ is a literal suffix after the two-decimal number.
        artiqspinEdit.Properties.DisplayFormat.FormatString = "#,##0.00 '₼'"
        eksikspinEdit.Properties.DisplayFormat.FormatString = "#,##0.00 '₼'"
        artiqspinEdit.Properties.Appearance.ForeColor = Color.SeaGreen
        artiqspinEdit.Properties.Appearance.Options.UseForeColor = True
        eksikspinEdit.Properties.Appearance.ForeColor = Color.Firebrick
        eksikspinEdit.Properties.Appearance.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' Colours rows by the sign of the quantity difference, with the same positive, negative and
    ''' zero split that RefreshTotals counts. Rows with a zero difference keep the default look.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)
        ' Negative handles are not data rows, so they are skipped.
        If e.RowHandle < 0 Then Return

        Dim ferq = MobilSayimRepository.ToDecimal(GridView1.GetRowCellValue(e.RowHandle, "ferqmiqdar"))
        If ferq > 0D Then
            e.Appearance.BackColor = Color.FromArgb(232, 247, 237)
            e.Appearance.ForeColor = Color.FromArgb(24, 105, 57)
        ElseIf ferq < 0D Then
            e.Appearance.BackColor = Color.FromArgb(253, 235, 235)
            e.Appearance.ForeColor = Color.FromArgb(155, 35, 35)
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        LoadReport()
    End Sub

    Private Sub LoadReport()
        Try
            ' Date strips the time part, so the range is compared day to day.
            Dim start = Convert.ToDateTime(DateEdit1.EditValue).Date
            Dim endDate = Convert.ToDateTime(DateEdit2.EditValue).Date

            ' A reversed range only warns and returns, leaving the grid and totals showing the
            ' previous load.
            If endDate < start Then
                MessageBox.Show("Son tarix ilk tarixdən əvvəl ola bilməz.", "Sayım hesabatı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' The schema is checked before every query, not just on the first load.
            _repository.EnsureSchema(False)
            _report = _repository.LoadReport(start, endDate)
            GridControl1.DataSource = _report
            RefreshTotals()
            ' Best-fit runs after binding and replaces the widths set in ConfigureGrid.
            GridView1.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayım hesabatı", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Totals come from the loaded table's rows rather than the grid, so grid sorting does not
    ''' change them. When nothing is loaded, every figure stays zero.
    ''' </summary>
    Private Sub RefreshTotals()
        Dim artiqMeblegTotal As Decimal
        Dim eksikMeblegTotal As Decimal
        Dim artiqRowCount As Integer
        Dim eksikRowCount As Integer
        Dim dəyişməzRowCount As Integer

        If _report IsNot Nothing Then
            For Each row As DataRow In _report.Rows
                ' The amounts are read from the artiqmebleg and eksikmebleg fields, not from the
                ' grid's ferqmebleg column.
                artiqMeblegTotal += MobilSayimRepository.ToDecimal(row("artiqmebleg"))
                eksikMeblegTotal += MobilSayimRepository.ToDecimal(row("eksikmebleg"))

                Dim qaliq = MobilSayimRepository.ToDecimal(row("ferqmiqdar"))
                If qaliq > 0D Then
                    artiqRowCount += 1
                ElseIf qaliq < 0D Then
                    eksikRowCount += 1
                Else
                    dəyişməzRowCount += 1
                End If
            Next
        End If

        artiqspinEdit.EditValue = artiqMeblegTotal
        eksikspinEdit.EditValue = eksikMeblegTotal

        Dim totalRows As Integer = If(_report Is Nothing, 0, _report.Rows.Count)
        _countSummaryLabel.Text =
            $"Sayılmış məhsul: {totalRows}    Artıq: {artiqRowCount}    Əskik: {eksikRowCount}    Fərqsiz: {dəyişməzRowCount}"

        ' Example: an artiq total of 30 and an eksik total of 12.5 give +17.50 ₼ in SeaGreen.
        ' Equal totals give 0.00 ₼ in DimGray, and a larger eksik total gives a negative figure in
        ' Firebrick.
        Dim xalisFerq = artiqMeblegTotal - eksikMeblegTotal
        _netSummaryLabel.Text = "Xalis maya fərqi: " & xalisFerq.ToString("+0.00 '₼';-0.00 '₼';0.00 '₼'")
        _netSummaryLabel.Appearance.ForeColor = If(xalisFerq > 0D,
            Color.SeaGreen,
            If(xalisFerq < 0D, Color.Firebrick, Color.DimGray))
        _netSummaryLabel.Appearance.Options.UseForeColor = True
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ExportFile("Excel faylı (*.xlsx)|*.xlsx", ".xlsx")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ExportFile("PDF faylı (*.pdf)|*.pdf", ".pdf")
    End Sub

    ''' <summary>
    ''' Returns without a message when there are no rows. The extension picks the exporter: .pdf
    ''' goes to the PDF exporter and anything else is written as xlsx.
    ''' </summary>
    Private Sub ExportFile(filter As String, extension As String)
        If _report Is Nothing OrElse _report.Rows.Count = 0 Then Return

        ' The default file name is stamped to the minute with the yyyyMMdd-HHmm pattern.
        Using dialog As New SaveFileDialog With {
            .Filter = filter,
            .FileName = $"SAYIM-HESABATI-{DateTime.Now:yyyyMMdd-HHmm}{extension}"
        }
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return

            ' Turning AutoWidth off keeps the on-screen column widths in the file instead of
            ' squeezing the columns to the page width.
            GridView1.OptionsPrint.AutoWidth = False
            If extension = ".pdf" Then
                GridView1.ExportToPdf(dialog.FileName)
            Else
                GridView1.ExportToXlsx(dialog.FileName)
            End If

            If MessageBox.Show("Fayl yaradıldı. Açmaq istəyirsiniz?", "Sayım hesabatı",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Opens the saved file with the application Windows associates with its extension.
                Process.Start(dialog.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Shows the grid's own print preview, but only when rows are loaded.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If _report Is Nothing OrElse _report.Rows.Count = 0 Then Return
        GridControl1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' The Dizayn menu item behaves the same as the print button and opens the grid print preview.
    ''' </summary>
    Private Sub DizaynToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DizaynToolStripMenuItem.Click
        If _report Is Nothing OrElse _report.Rows.Count = 0 Then Return
        GridControl1.ShowPrintPreview()
    End Sub
End Class
