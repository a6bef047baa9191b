Imports DevExpress.XtraEditors
Imports FastReport
Imports System.IO

Public Class etiket
    Dim FReport As FastReport.Report 'Report
    Private FReportsFolder As String
    ''' <summary>
    ''' Holds the template path that PreviewSelectedReport last rendered into Report1.
    ''' btnPrint_Click compares it with the current selection, ignoring case, to decide whether the
    ''' already prepared pages can be printed or the template must be run again.
    ''' </summary>
    Private _preparedReportPath As String
    ''' <summary>
    ''' This is True while etiket_Load fills the printer and template lists. During that time
    ''' SaveCurrentPrintDefaults returns at once, so the selection events fired while the lists fill
    ''' cannot overwrite the saved printer and template with partial values.
    ''' </summary>
    Private _isInitializing As Boolean
    ''' <summary>
    ''' Ensures QueueInitialPreview posts at most one deferred preview for each form instance.
    ''' </summary>
    Private _initialPreviewQueued As Boolean
    ''' <summary>
    ''' Relative folder that holds the .frx templates, resolved against the current working
    ''' directory. It is also the key under which LabelTemplateDefaultStore remembers the chosen
    ''' template.
    ''' </summary>
    Private Const TemplateDefaultKey As String = "Raportlar\Etiket-tek"
    ''' <summary>
    ''' Passed to both print helpers. LoadSingleProduct sets it and FormClosed resets it to False.
    ''' </summary>
    Public Property ShowPrintDialogOnPrint As Boolean = False

    ''' <summary>
    ''' A Nothing id converts to 0, and non-numeric text throws to the caller, because nothing here
    ''' catches it. A blank product name is replaced by a generic caption so the window title is
    ''' never empty.
    ''' </summary>
    Public Sub LoadSingleProduct(ByVal productId As Object, ByVal productName As String, Optional ByVal showPrintDialog As Boolean = False)
        Dim selectedProductId As Integer = Convert.ToInt32(productId, System.Globalization.CultureInfo.CurrentCulture)
        Dim selectedProductName As String = Convert.ToString(productName, System.Globalization.CultureInfo.CurrentCulture)
        If String.IsNullOrWhiteSpace(selectedProductName) Then
            selectedProductName = "Seçilən məhsul"
        End If
        Me.Text = selectedProductName & "  məhsulu üçün etiket çapı"
        Me.ShowPrintDialogOnPrint = showPrintDialog
        ' The preview binds the Mehsuletiket table as it stands, so the table must be filled
        ' before the first preview runs.
        FillSingleProductFast(selectedProductId)
    End Sub

    ''' <summary>
    ''' Tries the single-product query first. On any exception it falls back to the typed table
    ''' adapter's FillBy with the same id, and errors from that fallback propagate to the caller.
    ''' </summary>
    Private Sub FillSingleProductFast(ByVal productId As Integer)
        Try
            FillSingleProductWithOptimizedQuery(productId)
        Catch
            ' Discards any rows the failed query may already have added before the fallback fills
            ' the table.
            Me.SETETIKET.Mehsuletiket.Clear()
            Me.MehsuletiketTableAdapter.FillBy(Me.SETETIKET.Mehsuletiket, productId)
        End Try
    End Sub

    ''' <summary>
    ''' qaliq is total receipts minus total issues from malhereket. For example, movements with
    ''' giren 10 and 5 and cixan 3 give giris 15, cixis 3 and qaliq 12. OUTER APPLY returns one
    ''' aggregate row even when a product has no movements, and COALESCE turns the resulting NULL
    ''' sums into 0. The LEFT JOINs keep the product row when a lookup row is missing. adapter.Fill
    ''' matches result columns to the table's columns by name.
    ''' </summary>
    Private Sub FillSingleProductWithOptimizedQuery(ByVal productId As Integer)
        Me.SETETIKET.Mehsuletiket.Clear()

        ' The connection string is taken from the table adapter, so both fill paths read the same
        ' database. adapter.Fill opens and closes the connection itself.
        Using connection As New System.Data.SqlClient.SqlConnection(Me.MehsuletiketTableAdapter.Connection.ConnectionString)
            Using command As New System.Data.SqlClient.SqlCommand(
                "SELECT m.id, m.mehsul, COALESCE(stock.giris, 0) - COALESCE(stock.cixis, 0) AS qaliq, m.idqrub, m.idkateqoriya, m.kod, m.barkod, m.ref, " &
                "m.aqiymet, m.sqiymet, m.perakendeqiymet, m.plu, m.edv, m.marka, m.model, m.idolcu, o.olcu, k.kateqoriyad, q.qrubad, m.idtedaukcu, c.cariad, m.aktiv, " &
                "COALESCE(stock.giris, 0) AS giris, COALESCE(stock.cixis, 0) AS cixis, m.icsay, m.sqiymet2, m.qeyd " &
                "FROM dbo.mehsul AS m " &
                "LEFT JOIN dbo.cariler AS c ON m.idtedaukcu = c.id " &
                "LEFT JOIN dbo.mehsulolcu AS o ON m.idolcu = o.id " &
                "LEFT JOIN dbo.mehsulqrub AS q ON m.idqrub = q.id " &
                "LEFT JOIN dbo.mehsulkateqroiya AS k ON m.idkateqoriya = k.id " &
                "OUTER APPLY (" &
                "    SELECT SUM(mh.giren) AS giris, SUM(mh.cixan) AS cixis " &
                "    FROM dbo.malhereket AS mh " &
                "    WHERE mh.idmal = m.id" &
                ") AS stock " &
                "WHERE m.id = @id", connection)
                command.Parameters.Add("@id", System.Data.SqlDbType.Int).Value = productId

                Using adapter As New System.Data.SqlClient.SqlDataAdapter(command)
                    adapter.Fill(Me.SETETIKET.Mehsuletiket)
                End Using
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Order matters. The preview control is attached first, then templates and printers are
    ''' loaded, the saved printer and template are selected, and only then is the flag cleared. The
    ''' preview is queued last. On an exception the flag is still cleared and the message is shown,
    ''' but no preview is queued.
    ''' </summary>
    Private Sub etiket_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            _isInitializing = True
            Me.Report1.Preview = PreviewControl1
            FastReport.Utils.Config.ReportSettings.ShowPerformance = True
            Call listdoldur()
            Call printeryukle()
            SelectSavedPrinter()
            LabelTemplateDefaultStore.SelectDefaultTemplate(ListBoxControl1, TemplateDefaultKey, My.Settings.sabitetiket)
            _isInitializing = False
            QueueInitialPreview()

        Catch ex As Exception
            _isInitializing = False
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Appends every installed printer name to ComboBox1 without clearing the list first, so
    ''' calling it twice duplicates the entries. Enumeration errors are shown, and any other error
    ''' is ignored.
    ''' </summary>
    Public Sub printeryukle()

        Try
            Dim PrinterSettings As System.Drawing.Printing.PrinterSettings

            PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            Try
                For Each pkInstalledPrinters As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(pkInstalledPrinters)
                Next pkInstalledPrinters
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the template list from the folder with no item preselected; etiket_Load selects the
    ''' default afterwards.
    ''' </summary>
    Public Sub listdoldur()
        Try
            StandardLabelTemplateService.LoadTemplateList(ListBoxControl1, TemplateDefaultKey, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Path.Combine with a single argument returns it unchanged, so Process.Start opens the
    ''' relative template folder through the shell.
    ''' </summary>
    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            Dim dizaynYeri As String
            dizaynYeri = System.IO.Path.Combine(TemplateDefaultKey)
            Process.Start(dizaynYeri)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the choice before previewing, so a failed preview still leaves the new template
    ''' remembered.
    ''' </summary>
    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then Return
            SaveCurrentPrintDefaults()
            PreviewSelectedReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PreviewReport()
        If Not Report1.IsRunning Then
            Report1.Show()
        End If
    End Sub
    ''' <summary>
    ''' Skipped while the report is running, which avoids re-entering FastReport.
    ''' GetSelectedReportPath throws on an empty list and selects the first item if none is
    ''' selected. The path is recorded only after PreparePreview succeeds.
    ''' </summary>
    Private Sub PreviewSelectedReport()
        If Report1.IsRunning Then Return
        Dim reportPath As String = GetSelectedReportPath()
        AmbarReportPrintHelper.PreparePreview(
            Report1,
            reportPath,
            Me.SETETIKET,
            "SETETIKET",
            PreviewControl1,
            {"Mehsuletiket"})
        _preparedReportPath = reportPath
    End Sub
    ''' <summary>
    ''' BeginInvoke defers the preview until Load has returned and queued messages have run, so the
    ''' window appears before the report is prepared. The lambda re-checks disposal and an empty
    ''' list because the form may close or the list may change before it runs.
    ''' </summary>
    Private Sub QueueInitialPreview()
        If _initialPreviewQueued Then Return

        _initialPreviewQueued = True
        Me.BeginInvoke(New MethodInvoker(
                           Sub()
                               Try
                                   If Me.IsDisposed OrElse ListBoxControl1.ItemCount = 0 Then Return
                                   PreviewSelectedReport()

                               Catch ex As Exception
                                   MsgBox(ex.Message)
                               End Try
                           End Sub))
    End Sub
    Private Sub AdınıDüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try

            If ListBoxControl1.ItemCount = 0 Then Exit Sub
            Dim oldName As String = System.IO.Path.Combine("Raport\barkod", ListBoxControl1.SelectedItem.ToString)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected template in the FastReport designer. When Design returns,
    ''' PreviewSelectedReport reloads the template from disk so saved edits appear in the preview.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then Exit Sub
            Dim reportPath As String = System.IO.Path.Combine(TemplateDefaultKey, ListBoxControl1.SelectedItem.ToString)

            Report1.Load(reportPath & ".frx")
            Report1.Design()
            PreviewSelectedReport()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Zoom failures are ignored because they affect only the view.
    ''' </summary>
    Private Sub btnZoomIn_Click(sender As Object, e As EventArgs) Handles btnZoomIn.Click
        Try
            Me.PreviewControl1.ZoomIn()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnZoomOut_Click(sender As Object, e As EventArgs) Handles btnZoomOut.Click
        Try
            Me.PreviewControl1.ZoomOut()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty printer text blocks printing and returns focus to the combo box. If Report1 is
    ''' prepared from the same template, the ready pages are printed without running the report
    ''' again. Otherwise the helper loads and runs the template against SETETIKET. For example,
    ''' after a preview of A, choosing B with the keyboard fires only SelectedIndexChanged, so the
    ''' paths differ and B is printed directly.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            If ComboBox1.Text = "" Then
                MsgBox("Printer seçimi edin", MsgBoxStyle.Information, "")
                ComboBox1.Focus()
            Else
                SaveCurrentPrintDefaults()
                Dim selectedReportPath As String = GetSelectedReportPath()
                If Report1.IsPrepared AndAlso String.Equals(_preparedReportPath, selectedReportPath, StringComparison.OrdinalIgnoreCase) Then
                    AmbarReportPrintHelper.PrintPreparedReportRespectingTemplateDialog(
                        Report1,
                        ComboBox1.Text,
                        ShowPrintDialogOnPrint)
                Else
                    AmbarReportPrintHelper.PrintDirectRespectingTemplateDialog(
                        selectedReportPath,
                        Me.SETETIKET,
                        "SETETIKET",
                        ComboBox1.Text,
                        ShowPrintDialogOnPrint,
                        {"Mehsuletiket"})

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the printer and template one last time. Errors are ignored because the form is already
    ''' closing.
    ''' </summary>
    Private Sub etiket_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            SaveCurrentPrintDefaults()
            ' Pencere bağlandıqdan sonra növbəti açılışda defolt printerin dialoqu gəlməsin.
            ShowPrintDialogOnPrint = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Passes the current item's text so the refreshed list can reselect it.
    ''' </summary>
    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            StandardLabelTemplateService.LoadTemplateList(
                ListBoxControl1,
                TemplateDefaultKey,
                Convert.ToString(ListBoxControl1.SelectedItem))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the standard templates for the Mehsuletiket data source, refreshes the list,
    ''' previews if any templates exist, and then reports what was created.
    ''' </summary>
    Private Sub btnCreateStandardTemplates_Click(sender As Object, e As EventArgs) Handles btnCreateStandardTemplates.Click
        Try
            Dim result = StandardLabelTemplateService.EnsurePremiumTemplatesAndRefreshList(
                ListBoxControl1,
                TemplateDefaultKey,
                StandardLabelTemplateDataSource.Mehsuletiket)
            If ListBoxControl1.ItemCount > 0 Then
                PreviewSelectedReport()
            End If
            MsgBox(StandardLabelTemplateService.FormatEnsureMessage(result), MsgBoxStyle.Information, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListBoxControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        SaveCurrentPrintDefaults()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        SaveCurrentPrintDefaults()
    End Sub

    ''' <summary>
    ''' Leave catches printer names typed by hand, which never raise SelectedIndexChanged.
    ''' </summary>
    Private Sub ComboBox1_Leave(sender As Object, e As EventArgs) Handles ComboBox1.Leave
        SaveCurrentPrintDefaults()
    End Sub

    ''' <summary>
    ''' A case-insensitive match adopts the installed printer's exact spelling; for example, a saved
    ''' "label1" becomes "LABEL1". A saved printer that is not installed is still written into the
    ''' text, so printing targets it by name.
    ''' </summary>
    Private Sub SelectSavedPrinter()
        Dim savedPrinter As String = Convert.ToString(My.Settings.barkodprinter)
        If String.IsNullOrWhiteSpace(savedPrinter) Then
            Return
        End If

        For Each item In ComboBox1.Items
            If String.Equals(Convert.ToString(item), savedPrinter, StringComparison.OrdinalIgnoreCase) Then
                ComboBox1.Text = Convert.ToString(item)
                Return
            End If
        Next

        ComboBox1.Text = savedPrinter
    End Sub

    ''' <summary>
    ''' Does nothing during initialization. The template setting is overwritten only when an item is
    ''' selected, so an empty list keeps the last saved template. Save errors are swallowed so that
    ''' saving never interrupts the window.
    ''' </summary>
    Private Sub SaveCurrentPrintDefaults()
        If _isInitializing Then Return

        Try
            My.Settings.barkodprinter = ComboBox1.Text
            LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)

            If ListBoxControl1.SelectedItem IsNot Nothing Then
                My.Settings.sabitetiket = ListBoxControl1.SelectedItem.ToString
            End If

            My.Settings.Save()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Throws when there are no templates. When nothing is selected it selects the first item,
    ''' which raises SelectedIndexChanged and saves that choice outside initialization. For example,
    ''' the item "A" yields "Raportlar\Etiket-tek\A.frx".
    ''' </summary>
    Private Function GetSelectedReportPath() As String
        If ListBoxControl1.ItemCount = 0 Then
            Throw New InvalidOperationException("Etiket sablonu tapilmadi")
        End If

        If ListBoxControl1.SelectedItem Is Nothing Then
            ListBoxControl1.SelectedIndex = 0
        End If

        Return System.IO.Path.Combine(TemplateDefaultKey, ListBoxControl1.SelectedItem.ToString & ".frx")
    End Function

End Class
