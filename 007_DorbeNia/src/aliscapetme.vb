Imports DevExpress.XtraEditors
Imports System.IO
Imports FastReport
Imports FastReport.Utils
Imports FastReport.Preview
Imports System.Drawing.Printing
Imports System.Configuration.ConfigurationSettings
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

''' <summary>
''' Shows purchase-invoice templates from the relative folder Raportlar\qaimeler\alislar, previews
''' the selected one with a copy of the form's Set_alisrapor tables, and prints it in page batches
''' to the chosen printer. Load fills the template list and the printer list, then restores the
''' saved choices. List clicks, the design button and the per-quantity button all go through
''' PreviewReport. PreviewReport and btnPrint share the two _prepared fields so that printing reuses
''' the pages already prepared when they match the current template and mode. The printer name and
''' template are written back to settings on close.
''' </summary>
Public Class aliscapetme
    Private FReportsFolder As String
    ''' <summary>
    ''' True after Button1 and False after a list click; decides whether BuildReportData passes the
    ''' quantity column to the clone helper.
    ''' </summary>
    Private _miqdaraGoreCap As Boolean
    ''' <summary>
    ''' Template path and mode of the pages last prepared, compared in btnPrint so they are not
    ''' rebuilt.
    ''' </summary>
    Private _preparedReportPath As String
    Private _preparedMiqdaraGoreCap As Boolean
    ''' <summary>
    ''' Serves both as the template folder, relative to the working directory, and as the key for
    ''' the saved default template.
    ''' </summary>
    Private Const TemplateDefaultKey As String = "Raportlar\qaimeler\alislar"
    Public Sub printeryukle()
        Try
            Dim settings As New System.Drawing.Printing.PrinterSettings()
            Try
                Dim printer As String
                ' Entries are appended and never cleared first, so this runs only once, from Load.
                For Each printer In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                    Me.ComboBox1.Items.Add(printer)
                Next
            Catch err As Exception
                MsgBox(err.Message)
            End Try
        Catch ex As Exception
        End Try
    End Sub
    Public Sub listdoldur()
        Try
            StandardLabelTemplateService.EnsurePremiumTemplatesAndRefreshList(ListBoxControl1, TemplateDefaultKey, StandardLabelTemplateDataSource.Rapormalhereket)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lays buttons out left to right from btnPrint's right edge; with the designer widths
    ''' btnCreateStandardTemplates ends at 766, so Button1 sits at max(778, width - 134), which is
    ''' 778 at the 860-wide design size.
    ''' </summary>
    Private Sub ArrangeToolbarButtons()
        Try
            ComboBox1.Location = New Point(247, 29)
            btnPrint.Location = New Point(456, 27)
            btnExport.Location = New Point(btnPrint.Right + 4, 27)
            btnZoomOut.Location = New Point(btnExport.Right + 17, 27)
            btnZoomIn.Location = New Point(btnZoomOut.Right + 4, 27)
            btnCreateStandardTemplates.Location = New Point(btnZoomIn.Right + 8, 27)
            Button1.Location = New Point(Math.Max(btnCreateStandardTemplates.Right + 12, Me.ClientSize.Width - Button1.Width - 16), 27)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            ' Combine with a single part returns it unchanged; Process.Start on a folder opens it
            ' in the shell.
            Dim defaultPath As String = Path.Combine(TemplateDefaultKey)
            Process.Start(defaultPath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub aliscapetme_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The preview must be attached before the first PreviewReport, and the list must be
            ' filled before the saved default can be selected in it.
            ArrangeToolbarButtons()
            Report1.Preview = PreviewControl1
            Config.ReportSettings.ShowPerformance = True
            listdoldur()
            LabelTemplateDefaultStore.SelectDefaultTemplate(ListBoxControl1, TemplateDefaultKey, Nothing)
            printeryukle()
            ' Runs after the printer list is filled; an empty saved name later makes btnPrint ask
            ' for a printer.
            ComboBox1.Text = My.Settings.qaimeprinter
        Catch ex As Exception
        End Try
    End Sub

    Private Sub aliscapetme_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ArrangeToolbarButtons()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then
                Exit Sub
            Else
                Dim id As String = ListBoxControl1.SelectedItem.ToString()
                Dim rapor_adres As String = Path.Combine(TemplateDefaultKey, id)
                ' Loads the file directly rather than through GetSelectedReportPath, so no
                ' first-item fallback applies here.
                Report1.Load(rapor_adres + ".frx")
                Dim reportData = BuildReportData(_miqdaraGoreCap)
                ' Registers the same table names that preview and print use, so the designer sees
                ' the data the report will get.
                AmbarReportPrintHelper.RegisterDataSet(Report1, reportData, "Set_alisrapor", "Raporqaime", "Rapormalhereket")
                Report1.Design()
                ' Runs after the designer returns, so edits saved in it show up in the preview.
                PreviewReport()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then
                Exit Sub
            End If
            LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)
            ' Choosing a template always leaves per-quantity mode.
            _miqdaraGoreCap = False
            PreviewReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PreviewReport()
        ' Skips instead of preparing a report while one is still running.
        If Report1.IsRunning Then
            Exit Sub
        End If
        Dim reportPath = GetSelectedReportPath()
        Dim reportData = BuildReportData(_miqdaraGoreCap)
        AmbarReportPrintHelper.PreparePreview(Report1, reportPath, reportData, "Set_alisrapor", PreviewControl1, "Raporqaime", "Rapormalhereket")
        ' Stored only after PreparePreview returns, so a failed preparation keeps the previous
        ' values.
        _preparedReportPath = reportPath
        _preparedMiqdaraGoreCap = _miqdaraGoreCap
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim originalPrintText = btnPrint.Text
        Try
            If ComboBox1.Text = "" Then
                MsgBox("Printer seçimi edin", MsgBoxStyle.Information, "")
                ComboBox1.Focus()
                Exit Sub
            End If

            ' Disabled so a second click can't start another run while pages are prepared or sent;
            ' Finally re-enables it on every path.
            btnPrint.Enabled = False
            Dim reportPath = GetSelectedReportPath()
            ' Reuses the prepared pages only when the template path matches, ignoring case, and
            ' the quantity mode is unchanged; otherwise they are rebuilt below.
            Dim hasPreparedReport = Report1.IsPrepared _
                AndAlso String.Equals(_preparedReportPath, reportPath, StringComparison.OrdinalIgnoreCase) _
                AndAlso _preparedMiqdaraGoreCap = _miqdaraGoreCap

            If Not hasPreparedReport Then
                btnPrint.Text = "Hazırlanır..."
                ' Refresh repaints now, because the UI thread stays busy until printing ends.
                btnPrint.Refresh()
                Dim reportData = BuildReportData(_miqdaraGoreCap)
                AmbarReportPrintHelper.PrepareReport(Report1, reportPath, reportData, "Set_alisrapor", "Raporqaime", "Rapormalhereket")
                _preparedReportPath = reportPath
                _preparedMiqdaraGoreCap = _miqdaraGoreCap
            End If
            ' Sends 25 pages per batch; the callback gets the first, last and total page numbers
            ' and shows them on the button.
            AmbarReportPrintHelper.PrintPreparedReportInBatches(Report1, ComboBox1.Text, 25, Sub(firstPage As Integer, lastPage As Integer, totalPages As Integer)
                                                                                                 btnPrint.Text = $"Göndərilir {firstPage}-{lastPage}/{totalPages}"
                                                                                                 btnPrint.Refresh()
                                                                                             End Sub)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            btnPrint.Text = originalPrintText
            btnPrint.Enabled = True
        End Try
    End Sub

    Private Sub btnZoomIn_Click(sender As Object, e As EventArgs) Handles btnZoomIn.Click
        Try
            PreviewControl1.ZoomIn()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnZoomOut_Click(sender As Object, e As EventArgs) Handles btnZoomOut.Click
        Try
            PreviewControl1.ZoomOut()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            ' Convert.ToString gives an empty string instead of failing when nothing is selected,
            ' and the current name is passed so it can stay selected after the reload.
            StandardLabelTemplateService.LoadTemplateList(ListBoxControl1, TemplateDefaultKey, Convert.ToString(ListBoxControl1.SelectedItem))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCreateStandardTemplates_Click(sender As Object, e As EventArgs) Handles btnCreateStandardTemplates.Click
        Try
            ' Same call as listdoldur, but its result is shown and the preview is refreshed when
            ' templates exist.
            Dim ensureResult As StandardLabelTemplateEnsureResult = StandardLabelTemplateService.EnsurePremiumTemplatesAndRefreshList(ListBoxControl1, TemplateDefaultKey, StandardLabelTemplateDataSource.Rapormalhereket)
            If ListBoxControl1.ItemCount > 0 Then PreviewReport()
            MsgBox(StandardLabelTemplateService.FormatEnsureMessage(ensureResult), MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub aliscapetme_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            My.Settings.qaimeprinter = ComboBox1.Text
            LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)
            ' Without Save the printer and template choices would be lost when the program exits.
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListBoxControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        ' Also fires on code-driven changes, such as the index-0 fallback in
        ' GetSelectedReportPath.
        LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Stays on until a list click, so later prints also use the per-quantity data.
            _miqdaraGoreCap = True
            PreviewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function GetSelectedReportPath() As String
        ' Throws instead of returning a path, and callers show the message.
        If ListBoxControl1.ItemCount = 0 Then
            Throw New InvalidOperationException("Cap sablonu tapilmadi")
        End If
        If ListBoxControl1.SelectedItem Is Nothing Then
            ' With nothing selected, the first template is used.
            ListBoxControl1.SelectedIndex = 0
        End If
        Dim id As String = ListBoxControl1.SelectedItem.ToString()
        Return Path.Combine(TemplateDefaultKey, id & ".frx")
    End Function

    Private Function BuildReportData(expandByQuantity As Boolean) As DataSet
        Dim sourceData = Set_alisrapor
        ' Builds a new DataSet on each call; its name and table names are the ones passed to every
        ' helper call.
        Dim reportData As New DataSet("Set_alisrapor")
        If sourceData.Tables.Contains("Raporqaime") Then reportData.Tables.Add(AmbarReportPrintHelper.CloneTableForReport(sourceData.Tables("Raporqaime"), "Raporqaime", Nothing))
        If sourceData.Tables.Contains("Rapormalhereket") Then
            ' The quantity column name "miqdar" is passed only in per-quantity mode; otherwise
            ' Nothing goes to the helper.
            Dim quantityColumn As String = If(expandByQuantity, "miqdar", Nothing)
            reportData.Tables.Add(AmbarReportPrintHelper.CloneTableForReport(sourceData.Tables("Rapormalhereket"), "Rapormalhereket", quantityColumn))
        End If
        Return reportData
    End Function

End Class
