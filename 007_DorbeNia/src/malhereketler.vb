Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports System.IO
Imports System.Drawing.Printing
Public Class malhereketler
    ''' <summary>
    ''' Relative path for the saved grid layout; it resolves against the process working directory.
    ''' Load restores the layout from this file and FormClosed writes it back.
    ''' </summary>
    Dim malhereketqaliq As String = "xml\malhereketqaliq.xml"
    ''' <summary>
    ''' The caller must set idmal before any load, because every Fill passes CInt(idmal). A
    ''' non-numeric or empty value throws inside the Try blocks, so the grid is left unchanged.
    ''' detallar also passes the raw string to BindingSource.Find.
    ''' </summary>
    Public idmal As String
    ''' <summary>
    ''' tarix1 and tarix2 are fixed to today when the form is constructed. They are used only to
    ''' seed the two date editors in Load.
    ''' </summary>
    Dim tarix1 As Date = Date.Today
    Dim tarix2 As Date = Date.Today
    ''' <summary>
    ''' Read by baglanti at construction time, so this file must be in place before the form is
    ''' created.
    ''' </summary>
    Private ReadOnly ConnectionStringFileLocation As String = "C:\Miterodb\miterodata.txt"
    ''' <summary>
    ''' Maps each summary card key to its value label. AddSummaryCard fills it, and
    ''' UpdateMovementSummary and SetSummaryValue look labels up by the same literal keys.
    ''' </summary>
    Private ReadOnly summaryValues As New Dictionary(Of String, Label)
    ''' <summary>
    ''' exportButton and exportMenu are created lazily, once, in ConfigureExportMenuButton.
    ''' </summary>
    Private exportButton As SimpleButton
    Private exportMenu As ContextMenuStrip

    Public Sub New()
        InitializeComponent()
        ' InitializeComponent must run first, because the layout step moves, restyles and hides
        ' controls the designer created. The connection string is read last.
        ConfigureMovementSummaryLayout()
        baglanti()
    End Sub

    ''' <summary>
    ''' Rebuilds the designer layout at runtime. It makes both panels taller, moves the title label
    ''' into the top panel, and restyles the date filter row. It replaces the print, Excel and
    ''' analysis buttons with one export menu button and swaps the single balance box for a
    ''' four-by-two grid of summary cards.
    ''' </summary>
    Private Sub ConfigureMovementSummaryLayout()
        PanelControl1.Height = 104
        PanelControl1.Appearance.BackColor = Color.FromArgb(247, 250, 252)
        PanelControl1.Appearance.Options.UseBackColor = True
        PanelControl2.Height = 132
        PanelControl2.Appearance.BackColor = Color.FromArgb(244, 246, 248)
        PanelControl2.Appearance.Options.UseBackColor = True

        ' Detaches LabelControl4 from PanelControl2, where the designer placed it, before adding
        ' it to the top panel.
        If LabelControl4.Parent IsNot Nothing Then
            LabelControl4.Parent.Controls.Remove(LabelControl4)
        End If
        PanelControl1.Controls.Add(LabelControl4)
        LabelControl4.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        LabelControl4.AutoSizeMode = LabelAutoSizeMode.None
        LabelControl4.Location = New Point(18, 10)
        ' The width leaves an 18-pixel margin on each side, with a floor of 300. For example, a
        ' 1030-wide panel gives a 994-wide title.
        LabelControl4.Size = New Size(Math.Max(300, PanelControl1.Width - 36), 30)
        LabelControl4.Appearance.Font = New Font("Segoe UI", 14.0F, FontStyle.Bold)
        LabelControl4.Appearance.ForeColor = Color.FromArgb(47, 85, 83)
        LabelControl4.Appearance.Options.UseFont = True
        LabelControl4.Appearance.Options.UseForeColor = True

        LabelControl1.Text = "İlk tarix"
        LabelControl2.Text = "Son tarix"
        StyleDateLabel(LabelControl1)
        StyleDateLabel(LabelControl2)
        StyleDateEdit(DateEdit1)
        StyleDateEdit(DateEdit2)
        StyleTopButton(SimpleButton2, Color.FromArgb(47, 85, 83), Color.White, 76)
        StyleTopButton(SimpleButton1, Color.FromArgb(94, 108, 122), Color.White, 112)
        StyleTopButton(SimpleButton5, Color.FromArgb(42, 133, 214), Color.White, 108)
        ' The print, Excel and analysis buttons are hidden; export is reached through the Hazırla
        ' menu button instead.
        SimpleButton3.Visible = False
        SimpleButton4.Visible = False
        SimpleButton6.Visible = False
        ' Must run before exportButton.Location is set below, because exportButton is Nothing
        ' until this call creates it.
        ConfigureExportMenuButton()

        LabelControl1.Location = New Point(18, 63)
        DateEdit1.Location = New Point(76, 57)
        LabelControl2.Location = New Point(210, 63)
        DateEdit2.Location = New Point(268, 57)
        SimpleButton2.Location = New Point(402, 56)
        SimpleButton1.Location = New Point(484, 56)
        SimpleButton5.Location = New Point(602, 56)
        exportButton.Location = New Point(716, 56)
        ' qaliqSpinEdit2 is hidden, but its EditValue is still passed to the summary calculation
        ' as the second argument.
        LabelControl5.Visible = False
        qaliqSpinEdit2.Visible = False

        Dim movementTitle As New DevExpress.XtraEditors.LabelControl With {
            .Text = "Hərəkət xülasəsi",
            .Location = New Point(12, 7)
        }
        movementTitle.Appearance.Font = New Font("Tahoma", 9.5F, FontStyle.Bold)
        movementTitle.Appearance.ForeColor = Color.FromArgb(47, 85, 83)
        movementTitle.Appearance.Options.UseFont = True
        movementTitle.Appearance.Options.UseForeColor = True

        ' The table fills the bottom panel apart from 8-pixel side margins and the 28-pixel title
        ' strip. For a 1030 by 132 panel that is 1014 by 98, with floors of 300 by 92.
        Dim summaryTable As New TableLayoutPanel With {
            .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right,
            .ColumnCount = 4,
            .RowCount = 2,
            .Location = New Point(8, 28),
            .Size = New Size(Math.Max(300, PanelControl2.Width - 16), Math.Max(92, PanelControl2.Height - 34)),
            .BackColor = Color.Transparent
        }
        ' Four equal 25% columns and two 50% rows give eight equal cells, one per card.
        For column As Integer = 1 To 4
            summaryTable.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25.0F))
        Next
        summaryTable.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0F))
        summaryTable.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0F))

        ' Each call puts a card at the given column and row and registers its key. The keys must
        ' match the literals used in UpdateMovementSummary, or that value is silently never shown.
        AddSummaryCard(summaryTable, 0, 0, "purchased", "Alınıb", Color.White, Color.FromArgb(245, 171, 53), Color.FromArgb(105, 62, 0))
        AddSummaryCard(summaryTable, 1, 0, "purchaseReturned", "Alınan firmaya qaytarılıb", Color.White, Color.FromArgb(218, 83, 44), Color.FromArgb(126, 31, 12))
        AddSummaryCard(summaryTable, 2, 0, "sold", "Satılıb", Color.White, Color.FromArgb(44, 185, 99), Color.FromArgb(0, 96, 52))
        AddSummaryCard(summaryTable, 3, 0, "salesReturned", "Satışdan qaytarılıb", Color.White, Color.FromArgb(42, 133, 214), Color.FromArgb(0, 80, 150))
        AddSummaryCard(summaryTable, 0, 1, "adjustmentIn", "Qaiməsiz giriş", Color.White, Color.FromArgb(0, 158, 111), Color.FromArgb(0, 95, 67))
        AddSummaryCard(summaryTable, 1, 1, "adjustmentOut", "Qaiməsiz çıxış", Color.White, Color.FromArgb(205, 72, 88), Color.FromArgb(138, 34, 48))
        AddSummaryCard(summaryTable, 2, 1, "countAdjustment", "Sayım/düzəliş fərqi", Color.White, Color.FromArgb(112, 124, 143), Color.FromArgb(55, 64, 78))
        AddSummaryCard(summaryTable, 3, 1, "finalBalance", "Yekun qalıq", Color.White, Color.FromArgb(47, 85, 83), Color.FromArgb(47, 85, 83))
        PanelControl2.Controls.Add(movementTitle)
        PanelControl2.Controls.Add(summaryTable)
        ' Brings the table and then the title to the front, so both draw above anything else in
        ' the panel and the title stays on top.
        summaryTable.BringToFront()
        movementTitle.BringToFront()
    End Sub

    Private Sub StyleDateLabel(label As DevExpress.XtraEditors.LabelControl)
        label.Appearance.Font = New Font("Segoe UI", 9.25F, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(47, 85, 83)
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
    End Sub

    Private Sub StyleDateEdit(editor As DevExpress.XtraEditors.DateEdit)
        editor.Size = New Size(122, 30)
        editor.Properties.AutoHeight = False
        editor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        editor.Properties.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Regular)
        editor.Properties.Appearance.ForeColor = Color.FromArgb(30, 41, 59)
        editor.Properties.Appearance.BackColor = Color.White
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.Appearance.Options.UseBackColor = True
    End Sub

    ''' <summary>
    ''' All top buttons share a 30-pixel height; only the width varies. Setting the skin per button
    ''' with UseDefaultLookAndFeel off makes the custom colours take effect.
    ''' </summary>
    Private Sub StyleTopButton(button As DevExpress.XtraEditors.SimpleButton, backColor As Color, foreColor As Color, width As Integer)
        button.Size = New Size(width, 30)
        button.Appearance.BackColor = backColor
        button.Appearance.BorderColor = backColor
        button.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        button.Appearance.ForeColor = foreColor
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseBorderColor = True
        button.Appearance.Options.UseFont = True
        button.Appearance.Options.UseForeColor = True
        button.LookAndFeel.SkinName = "WXI"
        button.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

    ''' <summary>
    ''' Safe to call again. The menu and button are created only on the first call, so their Click
    ''' handlers are never attached twice; later calls just show and restyle the existing button.
    ''' </summary>
    Private Sub ConfigureExportMenuButton()
        If exportMenu Is Nothing Then
            exportMenu = New ContextMenuStrip
            exportMenu.Font = New Font("Segoe UI", 9.0F, FontStyle.Regular)

            Dim pdfItem As New ToolStripMenuItem("PDF yarat")
            Dim excelItem As New ToolStripMenuItem("Excel yarat")
            AddHandler pdfItem.Click, AddressOf PdfMenuItem_Click
            AddHandler excelItem.Click, AddressOf ExcelMenuItem_Click

            exportMenu.Items.Add(pdfItem)
            exportMenu.Items.Add(excelItem)
        End If

        If exportButton Is Nothing Then
            exportButton = New DevExpress.XtraEditors.SimpleButton
            exportButton.Text = "Hazırla"
            AddHandler exportButton.Click, AddressOf ExportButton_Click
            PanelControl1.Controls.Add(exportButton)
        End If

        exportButton.Visible = True
        exportButton.BringToFront()
        StyleTopButton(exportButton, Color.FromArgb(224, 142, 38), Color.White, 112)
    End Sub

    Private Sub ExportButton_Click(sender As Object, e As EventArgs)
        If exportButton Is Nothing OrElse exportMenu Is Nothing Then Return
        ' Opens the menu just below the button, aligned with its left edge.
        exportMenu.Show(exportButton, New Point(0, exportButton.Height))
    End Sub

    Private Sub PdfMenuItem_Click(sender As Object, e As EventArgs)
        ExportPdf()
    End Sub

    Private Sub ExcelMenuItem_Click(sender As Object, e As EventArgs)
        ExportExcel()
    End Sub

    ''' <summary>
    ''' Builds one card: a bordered panel with a 5-pixel accent strip on the left and a two-column
    ''' area splitting 64/36 between caption and value. The value label starts at 0 and is
    ''' registered under key.
    ''' </summary>
    Private Sub AddSummaryCard(table As TableLayoutPanel, column As Integer, row As Integer, key As String, caption As String, backColor As Color, accentColor As Color, foreColor As Color)
        Dim card As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(4, 3, 4, 3),
            .Padding = New Padding(0),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        }
        card.Appearance.BackColor = backColor
        card.Appearance.Options.UseBackColor = True

        Dim accent As New Panel With {
            .Dock = DockStyle.Left,
            .Width = 5,
            .BackColor = accentColor
        }

        Dim contentLayout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.Transparent,
            .Padding = New Padding(10, 3, 10, 3)
        }
        contentLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 64.0F))
        contentLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 36.0F))
        contentLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        Dim captionLabel As New Label With {
            .Text = caption,
            .Dock = DockStyle.Fill,
            .AutoEllipsis = True,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold),
            .ForeColor = foreColor,
            .TextAlign = ContentAlignment.MiddleLeft
        }

        Dim valueLabel As New Label With {
            .Text = "0",
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI", 13.75F, FontStyle.Bold),
            .ForeColor = foreColor,
            .TextAlign = ContentAlignment.MiddleRight,
            .AutoEllipsis = False
        }

        contentLayout.Controls.Add(captionLabel, 0, 0)
        contentLayout.Controls.Add(valueLabel, 1, 0)
        ' The Fill layout is added before the Left strip. WinForms docks the last-added control
        ' first, so the strip takes its 5 pixels and the layout fills the rest.
        card.Controls.Add(contentLayout)
        card.Controls.Add(accent)
        table.Controls.Add(card, column, row)
        ' The indexer assignment means a repeated key replaces the earlier label instead of
        ' throwing.
        summaryValues(key) = valueLabel
    End Sub

    ''' <summary>
    ''' Loads the connection string from the fixed file path through DbConnectionStore; the
    ''' tableadapters run their queries on it later.
    ''' </summary>
    Public Sub baglanti()
        DbConnectionStore.ReadConnectionString(ConnectionStringFileLocation, False)
    End Sub

    ''' <summary>
    ''' Returns early until the cards exist. Otherwise it recalculates from every row currently in
    ''' the Malhereketliqaliq table, whichever query filled it, plus the hidden spin edit's value.
    ''' Each total goes to the card with the same key.
    ''' </summary>
    Private Sub UpdateMovementSummary()
        If summaryValues.Count = 0 Then Return
        Dim summary = StockMovementSummaryCalculator.Calculate(
            Setmalrapor.Malhereketliqaliq.Rows,
            StockMovementSummaryCalculator.ReadDecimal(qaliqSpinEdit2.EditValue))

        SetSummaryValue("purchased", summary.Purchased)
        SetSummaryValue("purchaseReturned", summary.PurchaseReturned)
        SetSummaryValue("sold", summary.Sold)
        SetSummaryValue("salesReturned", summary.SalesReturned)
        SetSummaryValue("adjustmentIn", summary.AdjustmentIn)
        SetSummaryValue("adjustmentOut", summary.AdjustmentOut)
        SetSummaryValue("countAdjustment", summary.CountAdjustment)
        SetSummaryValue("finalBalance", summary.FinalBalance)
    End Sub

    Private Sub SetSummaryValue(key As String, value As Decimal)
        If Not summaryValues.ContainsKey(key) Then Return
        summaryValues(key).Text = FormatQuantity(value)
    End Sub

    Private Function FormatQuantity(value As Decimal) As String
        Return StockMovementSummaryCalculator.FormatQuantity(value)
    End Function

    ''' <summary>
    ''' Reloads the full history for idmal with the wait form shown. The designer sets
    ''' ClearBeforeFill, so the previous rows are replaced rather than appended.
    ''' </summary>
    Sub filtir()

        SplashScreenManager.ShowForm(Me,
            GetType(WaitForm2),
            True, True, False)

        Try
            MalhereketliqaliqTableAdapter.SetCommandTimeout(600)


            MalhereketliqaliqTableAdapter.Fill(Setmalrapor.Malhereketliqaliq, CInt(idmal))
            UpdateMovementSummary()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally closes the wait form on success, failure or early exit alike, so it is never
            ' left open.
            SplashScreenManager.CloseForm(False)
        End Try

    End Sub
    ''' <summary>
    ''' Show-all button: the same full reload as filtir, but with a command timeout of 6000 instead
    ''' of 600.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SplashScreenManager.ShowForm(Me,
            GetType(WaitForm2),
            True, True, False)

        Try
            MalhereketliqaliqTableAdapter.SetCommandTimeout(6000)

            MalhereketliqaliqTableAdapter.Fill(Setmalrapor.Malhereketliqaliq, CInt(idmal))
            UpdateMovementSummary()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' hər halda bağla
            SplashScreenManager.CloseForm(False)
        End Try

    End Sub
    ''' <summary>
    ''' Silent full load with no wait form. Errors are swallowed, so on failure the grid and summary
    ''' keep their previous content.
    ''' </summary>
    Sub mehsularyukle()
        Try

            MalhereketliqaliqTableAdapter.Fill(Setmalrapor.Malhereketliqaliq, CInt(idmal))
            UpdateMovementSummary()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' ForceInitialize creates the grid columns before the saved layout is applied. Everything sits
    ''' in its own inner Try, so if the layout file is missing or invalid, the date editors are still
    ''' seeded and the summary is still refreshed.
    ''' </summary>
    Private Sub malhereketler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GridControl1.ForceInitialize()
            Try
                GridControl1.MainView.RestoreLayoutFromXml(malhereketqaliq)
            Catch layoutEx As Exception
            End Try

            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2
            ' Covers rows a caller loaded before showing the form, such as through mehsularyukle;
            ' while the table is empty the cards show zero.
            UpdateMovementSummary()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the cards whenever the hidden balance value changes.
    ''' </summary>
    Private Sub qaliqSpinEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles qaliqSpinEdit2.EditValueChanged
        UpdateMovementSummary()
    End Sub

    ''' <summary>
    ''' Filter button. If both dates or only the end date are blank, it shows a message and Exit Try
    ''' jumps to Finally so the wait form still closes. A blank start date with an end date set goes
    ''' on to FillBy1 with DateEdit1.EditValue as it is.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        SplashScreenManager.ShowForm(Me,
            GetType(WaitForm2),
            True, True, False)

        Try
            If DateEdit1.Text = "" And DateEdit2.Text = "" Then
                MessageBox.Show("Filtirləmək istədiyiniz tarix intervalını seçin")
                Exit Try
            ElseIf DateEdit2.Text = "" Then
                MessageBox.Show("Filtirləmək istədiyiniz tarix intervalını seçin")
                Exit Try
            Else
                ' FillBy1 takes the start date, the end date and then the product id, and replaces
                ' the table rows with the matching ones.
                MalhereketliqaliqTableAdapter.FillBy1(Setmalrapor.Malhereketliqaliq, DateEdit1.EditValue, DateEdit2.EditValue, CInt(idmal))
                UpdateMovementSummary()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' close loader
            SplashScreenManager.CloseForm(False)
        End Try
    End Sub


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Try
            MsgBox(idmal)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the grid print preview; it does nothing when the grid has no rows.
    ''' </summary>
    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Try
            End If
            GridView1.ShowPrintPreview()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The PDF export is skipped when the grid is empty. The file is written only if the user
    ''' confirms the save dialog.
    ''' </summary>
    Private Sub ExportPdf()
        Try
            If GridView1.RowCount = 0 Then Exit Try
            Using dialog As New SaveFileDialog
                dialog.Filter = "PDF files (*.pdf)|*.pdf"
                dialog.FileName = BuildExportFileName("pdf")
                dialog.RestoreDirectory = True
                If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' AutoWidth off keeps the on-screen column widths instead of squeezing all
                    ' columns to the page width.
                    GridView1.OptionsPrint.AutoWidth = False
                    GridView1.ExportToPdf(dialog.FileName)
                    ShowCreatedFileMessage("PDF fayl hazırlandı", dialog.FileName)
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The Excel counterpart of ExportPdf, writing an xlsx file from the current view.
    ''' </summary>
    Private Sub ExportExcel()
        Try
            If GridView1.RowCount = 0 Then Exit Try
            Using dialog As New SaveFileDialog

                dialog.Filter = "xlsx files (*.xlsx)|*.xlsx"
                dialog.FileName = BuildExportFileName("xlsx")
                dialog.FilterIndex = 1
                dialog.RestoreDirectory = True
                If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    GridView1.OptionsPrint.AutoWidth = False
                    GridView1.ExportToXlsx(dialog.FileName)
                    ShowCreatedFileMessage("Excel fayl hazırlandı", dialog.FileName)
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the default file name from the product title. Characters not allowed in file names
    ''' become underscores, so a title of "A/B" yields "A_B_hereket.pdf". The fallback applies only
    ''' when the text is Nothing.
    ''' </summary>
    Private Function BuildExportFileName([extension] As String) As String
        Dim baseName = If(LabelControl4.Text, "mehsul_hereketi")
        For Each invalidChar In IO.Path.GetInvalidFileNameChars
            baseName = baseName.Replace(invalidChar, "_"c)
        Next
        Return $"{baseName}_hereket.{[extension]}"
    End Function

    ''' <summary>
    ''' Asks only after confirming the file exists. On Yes, Process.Start opens it in the program
    ''' the system associates with that extension.
    ''' </summary>
    Private Sub ShowCreatedFileMessage(message As String, filename As String)
        If Not File.Exists(filename) Then Return
        Dim result As DialogResult = MessageBox.Show(message & " " & filename & vbCrLf & "Faylı açmaq istəyirsiniz?", "...", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Clears the active filter, find text and sorting before saving the layout, so the next
    ''' session starts unfiltered and unsorted. Any error is swallowed so closing is never blocked.
    ''' </summary>
    Private Sub malhereketler_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearSorting()
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(malhereketqaliq)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hidden at runtime; the Hazırla menu reaches the same ExportExcel.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ExportExcel()
    End Sub

    ''' <summary>
    ''' Opens the document behind the focused row, chosen by its idqaimetipi. 1 opens alisfaktura, 2
    ''' alisqaytarma, 5 and 6 qebzdetallar with different captions, 15 satisfaktura and 16
    ''' satisqaytarma. Any other code does nothing. Each form is a VB default instance, loaded by
    ''' idqaime, shown modally, then disposed, so the next open starts with a fresh form.
    ''' </summary>
    Sub detallar()
        Try
            If GridView1.RowCount = 0 Then
                Exit Try

            End If

            ' Values are read into strings and compared with integers through implicit conversion.
            ' A null cell or a non-numeric value throws and is reported by the Catch below.
            Dim qaimetipi As String = GridView1.GetFocusedRow()("idqaimetipi")
            Dim idqaime As String = GridView1.GetFocusedRow()("idqaime")
            If qaimetipi = 1 Then


                alisfaktura.QaimelerTableAdapter.FillBy(alisfaktura.Setalis.Qaimeler, idqaime)
                alisfaktura.MalhereketTableAdapter.FillBy(alisfaktura.Setalis.malhereket, idqaime)
                ' Moves alisfaktura's line binding to this product's row, so the opened invoice
                ' focuses the line this report came from.
                alisfaktura.MalhereketBindingSource.Position = alisfaktura.MalhereketBindingSource.Find("idmal", idmal)

                alisfaktura.SimpleButton3.Enabled = True
                alisfaktura.SimpleButton4.Enabled = True
                ' Dispose after the modal dialog closes drops the default instance; the next
                ' access creates a new one instead of reusing stale data.
                alisfaktura.ShowDialog()
                alisfaktura.Dispose()
            ElseIf qaimetipi = 2 Then


                alisqaytarma.IsNewInvoice = False
                alisqaytarma.QaimelerTableAdapter.FillBy(alisqaytarma.Setalis.Qaimeler, idqaime)
                alisqaytarma.MalhereketTableAdapter.FillBy(alisqaytarma.Setalis.malhereket, idqaime)
                alisqaytarma.SimpleButton3.Enabled = True
                alisqaytarma.SimpleButton4.Enabled = True
                alisqaytarma.ShowDialog()
                alisqaytarma.Dispose()
            ElseIf qaimetipi = 5 Then

                qebzdetallar.OdemedetalTableAdapter.Fill(qebzdetallar.Setsatis.odemedetal, idqaime)
                qebzdetallar.NagddetallarTableAdapter.FillBy(qebzdetallar.Setsatis.Nagddetallar, idqaime)
                qebzdetallar.LabelControl2.Text = "Kassa Satış  Satılan məhsullar"
                qebzdetallar.ShowDialog()
                qebzdetallar.Dispose()
            ElseIf qaimetipi = 6 Then

                qebzdetallar.OdemedetalTableAdapter.Fill(qebzdetallar.Setsatis.odemedetal, idqaime)
                qebzdetallar.NagddetallarTableAdapter.FillBy(qebzdetallar.Setsatis.Nagddetallar, idqaime)
                qebzdetallar.LabelControl2.Text = "Kassa Qaytarma  Qaytarılan məhsullar"
                qebzdetallar.ShowDialog()
                qebzdetallar.Dispose()

            ElseIf qaimetipi = 15 Then


                satisfaktura.QaimelerTableAdapter.FillBy(satisfaktura.Setalis.Qaimeler, idqaime)
                satisfaktura.MalhereketTableAdapter.FillBy(satisfaktura.Setalis.malhereket, idqaime)
                satisfaktura.SimpleButton4.Enabled = True
                satisfaktura.ShowDialog()
                satisfaktura.Dispose()
            ElseIf qaimetipi = 16 Then
                satisqaytarma.QaimelerTableAdapter.FillBy(satisqaytarma.Setalis.Qaimeler, idqaime)
                satisqaytarma.MalhereketTableAdapter.FillBy(satisqaytarma.Setalis.malhereket, idqaime)
                satisqaytarma.ShowDialog()
                satisqaytarma.Dispose()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            detallar()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same path as the open button. A double click anywhere on the grid acts on whichever row
    ''' is currently focused.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            detallar()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hidden at runtime. It fills Mehsulanaliz's analysis table for idmal, shows that form modally
    ''' and then disposes it; errors are swallowed.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            Mehsulanaliz.StokanalizproceduruTableAdapter.Fill(Mehsulanaliz.Setmalrapor.stokanalizproceduru, idmal)
            Mehsulanaliz.ShowDialog()
            Mehsulanaliz.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
