Imports System.IO
Imports System.Windows
Imports DevExpress.XtraEditors
Imports FastReport.Data

''' <summary>
''' Lists the .frx templates found in the Raportlar\zet folder and, when one is picked, builds its
''' preview from the DateEdit1–DateEdit2 range. reportsyukle checks which table names appear in the
''' template text and fills only those typed tables in the shared DbsetReports instance. It then
''' loads the template, registers the data, sets the date parameters and shows the result in
''' PreviewControl1. Discount data and a campaign summary section come from separate services, and
''' only when the template mentions them. The list, default dates and printer combo are filled by
''' listdoldur, tarix and printeryukle, which are not called within this class.
''' </summary>
Public Class reportsusercontrol
    Sub reportsyukle()
        Try
            ' With no selection nothing happens, so clicking an empty part of the list leaves the
            ' current preview as it is.
            If ListBoxControl1.SelectedItem Is Nothing Then Exit Sub
            Report1.Preview = PreviewControl1
            Dim reportadi As String = ListBoxControl1.SelectedItem.ToString()
            ' The folder path is relative, so it resolves against the process working directory.
            ' For example, an item "Gunluk" becomes Raportlar\zet\Gunluk.frx.
            Dim reportYolu = Path.Combine("Raportlar\zet", $"{reportadi}")
            Dim reportFile As String = reportYolu & ".frx"
            If Not File.Exists(reportFile) Then
                MsgBox("Report faylı tapılmadı: " & reportFile)
                Return
            End If

            ' Clears every table first, so a table that this template does not fill cannot keep
            ' rows from an earlier report or date range.
            ClearReportTables()
            If ReportUses(reportFile, "pQaime_satis_hesabat") Then
                ' A null EditValue becomes a null Date? here, so an empty date editor sends no
                ' value rather than raising an error.
                Me.PQaime_satis_hesabatTableAdapter.Fill(Me.DbsetReports.pQaime_satis_hesabat, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "pQaime_Satici_Toplam") Then
                Me.PQaime_Satici_ToplamTableAdapter.Fill(Me.DbsetReports.pQaime_Satici_Toplam, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "pSatisRapor_en_cok_satan") Then
                Me.PSatisRapor_en_cok_satanTableAdapter.Fill(Me.DbsetReports.pSatisRapor_en_cok_satan, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "pQaime_satis_hesabat_istifadeci") Then
                Me.PQaime_satis_hesabat_istifadeciTableAdapter.Fill(Me.DbsetReports.pQaime_satis_hesabat_istifadeci, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "satis_qaytarilan_mehsullar_Raporu") Then
                Me.Satis_qaytarilan_mehsullar_RaporuTableAdapter.Fill(Me.DbsetReports.satis_qaytarilan_mehsullar_Raporu, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "pSatilanmehsullar") Then
                Me.PSatilanmehsullarTableAdapter.Fill(Me.DbsetReports.pSatilanmehsullar, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "psaticisatilanmehsullar") Then
                Me.PsaticisatilanmehsullarTableAdapter.Fill(Me.DbsetReports.psaticisatilanmehsullar, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "satici_satilan_toplamli") Then
                Me.Satici_satilan_toplamliTableAdapter.Fill(Me.DbsetReports.satici_satilan_toplamli, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "Tbsatis") Then
                Me.TbsatisTableAdapter.Fill(Me.DbsetReports.Tbsatis, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "Tbpartnyor") Then
                Me.TbpartnyorTableAdapter.Fill(Me.DbsetReports.Tbpartnyor, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "Tbxercler") Then
                Me.TbxerclerTableAdapter.Fill(Me.DbsetReports.Tbxercler, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "Tbkassa") Then
                Me.TbkassaTableAdapter.Fill(Me.DbsetReports.Tbkassa, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "Tbalis") Then
                Me.TbalisTableAdapter.Fill(Me.DbsetReports.Tbalis, CType(Me.DateEdit1.EditValue, Date?), CType(Me.DateEdit2.EditValue, Date?))
            End If
            If ReportUses(reportFile, "Tbmalqaliq") Then
                ' This fill takes only the end date, so its rows do not depend on DateEdit1.
                Me.TbmalqaliqTableAdapter.Fill(Me.DbsetReports.Tbmalqaliq, CType(Me.DateEdit2.EditValue, Date?))
            End If
            Dim discountData As DataSet = Nothing
            If ReportUses(reportFile, "DiscountedSales") Then
                ' Convert.ToDateTime turns a null EditValue into DateTime.MinValue, unlike the
                ' Date? casts above.
                discountData = DiscountedSalesReportService.Load(
                    My.Settings.datamagazaConnectionString,
                    Convert.ToDateTime(Me.DateEdit1.EditValue),
                    Convert.ToDateTime(Me.DateEdit2.EditValue))
            End If
            ' Data is registered only after Load, so it attaches to the template that was just
            ' loaded. The discount set is registered only when it was loaded above.
            Report1.Load(reportFile)
            RegisterDiscountReportData(discountData)
            AddCampaignSummaryIfRelevant(reportFile)
            RegisterAllReportTables()
            ' PreviewReport calls parametregonder again just before Show, so the parameters are
            ' set twice on this path.
            parametregonder()
            PreviewReport()

        Catch ex As Exception
            MsgBox("Report yüklənərkən xəta: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a campaign text section only for templates that mention the sales tables. The text is
    ''' built from the same date range.
    ''' </summary>
    Private Sub AddCampaignSummaryIfRelevant(frxFile As String)
        If Not ReportUses(frxFile, "pQaime_satis_hesabat") AndAlso
           Not ReportUses(frxFile, "Tbsatis") Then
            Return
        End If

        ' An empty editor gives DateTime.MinValue here, and that value is passed to the service.
        Dim baslangic As DateTime = Convert.ToDateTime(Me.DateEdit1.EditValue)
        Dim bitis As DateTime = Convert.ToDateTime(Me.DateEdit2.EditValue)
        Dim metin As String = SatisKampaniyaCixisService.GunHesabatiMetni(
            My.Settings.datamagazaConnectionString,
            baslangic,
            bitis)

        SatisKampaniyaCixisService.HesabataBolmeElaveEt(
            Report1,
            "SatisKampaniyaGunHesabati",
            metin,
            False)
    End Sub

    ''' <summary>
    ''' Matches a plain substring anywhere in the file, ignoring case. So "pQaime_satis_hesabat" is
    ''' also found in a template that names only "pQaime_satis_hesabat_istifadeci", and both tables
    ''' get filled.
    ''' </summary>
    Private Function ReportUses(frxFile As String, tableName As String) As Boolean
        Try
            ' The whole file is read again on each call, so one report load reads it more than
            ' fifteen times.
            Dim xml As String = File.ReadAllText(frxFile)
            Return xml.IndexOf(tableName, StringComparison.OrdinalIgnoreCase) >= 0
        Catch
            ' An unreadable file counts as using the table, so the fill still runs. The later
            ' Report1.Load then surfaces the file problem.
            Return True
        End Try
    End Function

    Private Sub ClearReportTables()
        Try
            ' Any failure while clearing is ignored, so loading carries on with whatever rows
            ' remain.
            For Each tableItem As DataTable In Me.DbsetReports.Tables
                tableItem.Clear()
            Next
        Catch
        End Try
    End Sub

    Private Sub RegisterAllReportTables()
        Try
            ' The whole dataset is registered first, and then each table under its bare name. This
            ' lets a template refer to a table either way.
            Report1.RegisterData(Me.DbsetReports, "DbsetReports")
            RegisterOneReportTable("pQaime_satis_hesabat")
            RegisterOneReportTable("pQaime_Satici_Toplam")
            RegisterOneReportTable("pSatisRapor_en_cok_satan")
            RegisterOneReportTable("pQaime_satis_hesabat_istifadeci")
            RegisterOneReportTable("satis_qaytarilan_mehsullar_Raporu")
            RegisterOneReportTable("pSatilanmehsullar")
            RegisterOneReportTable("psaticisatilanmehsullar")
            RegisterOneReportTable("satici_satilan_toplamli")
            RegisterOneReportTable("Tbsatis")
            RegisterOneReportTable("Tbpartnyor")
            RegisterOneReportTable("Tbxercler")
            RegisterOneReportTable("Tbkassa")
            RegisterOneReportTable("Tbalis")
            ' A failure on any table inside this method's own Try stops the remaining
            ' registrations without a message. RegisterOneReportTable catches its own errors,
            ' though, so this rarely applies.
            RegisterOneReportTable("Tbmalqaliq")
        Catch
        End Try
    End Sub

    Private Sub RegisterDiscountReportData(data As DataSet)
        If data Is Nothing Then
            Return
        End If

        ' Registered under the name "DiscountReports". The template is expected to use the
        ' DiscountedSales and DiscountSummary tables from this set.
        Report1.RegisterData(data, "DiscountReports")
        EnableReportDataSource("DiscountedSales")
        EnableReportDataSource("DiscountSummary")
    End Sub

    Private Sub EnableReportDataSource(dataSourceName As String)
        ' A name the template does not define returns Nothing and is skipped.
        Dim source As DataSourceBase = Report1.GetDataSource(dataSourceName)
        If source IsNot Nothing Then
            ' Enabling the source makes it usable in the report even if the template saved it as
            ' disabled.
            source.Enabled = True
        End If
    End Sub

    Private Sub RegisterOneReportTable(tableName As String)
        Try
            ' A table name missing from DbsetReports throws, and the error is swallowed, so that
            ' table is just left out.
            Report1.RegisterData(Me.DbsetReports.Tables(tableName), tableName)
            Dim source As DataSourceBase = Report1.GetDataSource(tableName)
            If source IsNot Nothing Then
                source.Enabled = True
            End If
        Catch
        End Try
    End Sub
    Sub Paremetregonder()
        Try
            Report1.SetParameterValue("tarix1", Me.DateEdit1.EditValue)
            Report1.SetParameterValue("tarix2", Me.DateEdit2.EditValue)
        Catch ex As Exception

        End Try
    End Sub
    Sub listdoldur()
        Try
            ' Items are appended without clearing, so callers that reload the list must clear it
            ' first, as the refresh menu does.
            For Each dosya As String In Directory.GetFiles("Raportlar\zet")
                Dim Dosyaninkendisi As New FileInfo(dosya)
                If Dosyaninkendisi.Extension = ".frx" Then
                    ListBoxControl1.Items.Add(Path.GetFileNameWithoutExtension(dosya))
                End If
            Next
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub tarix()
        Try

            DateEdit1.EditValue = DateTime.Today
            ' The range covers one whole day. For example, today 00:00:00 to 23:59:59.
            DateEdit2.EditValue = DateTime.Today.AddHours(23).AddMinutes(59).AddSeconds(59)

        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        Try
            giris.XtraTabPage2.Show()
        Catch ex As System.Exception
        End Try
    End Sub

    Sub parametregonder()
        Try
            ' Sets the parameters named ilktarix and sontarix. A template without them raises an
            ' error, which is shown in a message box.
            Report1.SetParameterValue("ilktarix", DateEdit1.EditValue)
            Report1.SetParameterValue("sontarix", DateEdit2.EditValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ListBoxControl1_Click(sender As Object, e As EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then
                Return
            End If
            If Me.ListBoxControl1.SelectedItem Is Nothing Then
                Return
            End If

            reportsyukle()
        Catch ex As Exception
            MsgBox("Report seçilərkən xəta: " & ex.Message)
        End Try
    End Sub

    Private Sub PreviewReport()
        ' While a report is still being prepared, a second request does nothing instead of
        ' starting another run.
        If Report1.IsRunning Then
            Return
        End If

        parametregonder()
        Report1.Show()
    End Sub

    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            ' Opening a folder path through Process.Start shows it in the shell's file browser.
            Dim klasorYolu As String = Path.Combine("Raportlar\zet")
            ' Klasörü açmak için Process.Start kullan
            Global.System.Diagnostics.Process.Start(klasorYolu)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DizaynEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DizaynEtToolStripMenuItem.Click
        Try

            If Me.ListBoxControl1.ItemCount = 0 Then
                Return
            End If
            Dim reportadi As String = ListBoxControl1.SelectedItem.ToString()
            Dim reportYolu = Path.Combine("Raportlar\zet", $"{reportadi}")
            ' The designer edits the template loaded fresh from disk, with no data registered. The
            ' preview that follows also runs without the tables that reportsyukle fills.
            Report1.Load($"{reportYolu}.frx")
            Report1.Design()
            PreviewReport()

        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            ListBoxControl1.Items.Clear()
            ' The list is cleared first because listdoldur only adds items.
            listdoldur()
        Catch ex As Exception

        End Try
    End Sub
    Sub printeryukle()
        Try
            Dim prs As New System.Drawing.Printing.PrinterSettings()

            Try
                For Each prn As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
                    ' Printers are appended without clearing, so each call adds the full set
                    ' again.
                    ComboBox1.Items.Add(prn)
                Next
            Catch ex As Exception
                MsgBox(ex.Message())
            End Try
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            reportsyukle()
            ' reportsyukle already sets the parameters, so this call only repeats them on the
            ' prepared report.
            parametregonder()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs)
        Try

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            ' With no printer name chosen, nothing is saved or printed.
            If ComboBox1.Text = "" Then
                Return
            End If
            ' Settings for id 0 supply the TerminalId under which the chosen printer name is
            ' saved.
            Dim settings = TerminalPrinterSettingsRepository.Load(0)
            Dim updated = TerminalPrinterSettingsRepository.SaveReportPrinter(settings.TerminalId, ComboBox1.Text)
            ' The combo and the print settings take the name returned by the store, not the typed
            ' text.
            ComboBox1.Text = updated.ReportPrinterName
            Report1.PrintSettings.Printer = updated.ReportPrinterName
            ' Prints the pages already prepared in the preview, so nothing is printed if no report
            ' has been shown.
            PreviewControl1.Print()
        Catch ex As Exception
            ' Failures are logged and shown to the user, not swallowed as in the other handlers.
            PerakendeSatisLogger.Write(ex, "Hesabat printeri saxlanmadı və ya çap başlamadı.")
            CustomMessageError.Show("Hesabat çap edilmədi: " & ex.Message)
        End Try
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl1.Click
        Try
            ' Returns to the cash page when the fiscal register is on, and to XtraTabPage2
            ' otherwise.
            If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                giris.cashpostabpage.Show()
            Else
                giris.XtraTabPage2.Show()
            End If

        Catch ex As System.Exception
        End Try
    End Sub

End Class
