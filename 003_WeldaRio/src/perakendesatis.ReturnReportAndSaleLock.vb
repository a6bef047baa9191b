Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Net.Http.Headers
Imports System.Runtime.InteropServices
Imports System.Text
Imports DevExpress.XtraBars.Docking2010.ViewInfo.BarControllers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting.BarCode
Imports FastReport
Imports FastReport.Barcode
Imports FastReport.Format
Imports Newtonsoft.Json
Imports WeldaRio.My.Resources
Imports ZeroMQ

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds only the table rows for the returned-products section; BuildReturnReportHtml supplies
    ''' the surrounding table and its five header cells, so each row here must keep exactly five
    ''' cells in the same order.
    ''' </summary>
    Private Function BuildReturnProductsHtml() As String
        Dim sb As New StringBuilder()

        Try
            ' The row handles come from SaleRowHandles, and the loop index i drives both the zebra
            ' colour and the visible row number. The grid handle rh is used only to read cell
            ' values.
            Dim [handles] As List(Of Integer) = SaleRowHandles()

            ' An empty sale gives a single placeholder row spanning all five columns. It returns
            ' early, so the StringBuilder is never used.
            If [handles].Count = 0 Then
                Return "<tr><td colspan='5' style='padding:14px;color:#6b7280;text-align:center;'>Məhsul tapılmadı</td></tr>"
            End If

            For i As Integer = 0 To [handles].Count - 1
                Dim rh As Integer = [handles](i)

                ' Barcode and product name pass through HtmlSafe. Quantity and the two money
                ' values are formatted by MailQty and MailMoney instead.
                Dim barkod As String = HtmlSafe(GridView1.GetRowCellValue(rh, colbarkod))
                Dim mehsul As String = HtmlSafe(GridView1.GetRowCellValue(rh, colMehsulad))
                Dim miqdar As String = MailQty(GridView1.GetRowCellValue(rh, colmiqdar))
                ' GridColumn15 feeds the Qiymət cell and GridColumn16 feeds the Toplam cell.
                Dim qiymet As String = MailMoney(GridView1.GetRowCellValue(rh, GridColumn15))
                Dim toplam As String = MailMoney(GridView1.GetRowCellValue(rh, GridColumn16))

                ' Even indexes get white and odd ones get light grey, so the first row (i = 0) is
                ' white and the second is grey.
                Dim rowBg As String = If(i Mod 2 = 0, "#ffffff", "#f9fafb")

                sb.AppendLine("<tr style='background:" & rowBg & ";'>")

                ' The first cell shows a 1-based counter: i = 0 prints "1".
                sb.AppendLine("<td style='padding:12px;border-bottom:1px solid #e5e7eb;color:#6b7280;text-align:center;'>" & (i + 1).ToString() & "</td>")

                sb.AppendLine("<td style='padding:12px;border-bottom:1px solid #e5e7eb;color:#111827;font-weight:600;'>" _
                              & mehsul & "<br><span style='font-size:12px;color:#6b7280;'>Barkod: " & barkod & "</span></td>")

                sb.AppendLine("<td style='padding:12px;border-bottom:1px solid #e5e7eb;color:#111827;text-align:center;'>" & miqdar & "</td>")

                sb.AppendLine("<td style='padding:12px;border-bottom:1px solid #e5e7eb;color:#111827;text-align:right;'>" & qiymet & " ₼</td>")

                sb.AppendLine("<td style='padding:12px;border-bottom:1px solid #e5e7eb;color:#991b1b;text-align:right;font-weight:700;'>" & toplam & " ₼</td>")

                sb.AppendLine("</tr>")
            Next

        Catch ex As Exception
            ' If reading fails partway, the rows already appended stay in the output and an error
            ' row is added after them, so the report can show a partial list followed by the error
            ' line.
            PerakendeSatisLogger.Write(ex)

            sb.AppendLine("<tr><td colspan='5' style='padding:14px;color:#991b1b;'>Məhsul siyahısı oxunmadı</td></tr>")
        End Try

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Assembles the complete return email as one HTML document. The caller gathers the identifying
    ''' values and passes them in. Totals, note and document id are read here directly from form
    ''' controls, so this must run on the UI thread.
    ''' </summary>
    Private Function BuildReturnReportHtml(customerTitle As String,
                                       cashier As String,
                                       dt As Date,
                                       paymentSource As String,
                                       qaimId As String,
                                       qebzNo As String,
                                       pc As String,
                                       winUser As String,
                                       ip As String,
                                       appVer As String,
                                       eventId As String) As String

        Dim note As String = txtqeyd.Text
        ' An empty or whitespace-only note prints as "-" so the table cell is never blank.
        If String.IsNullOrWhiteSpace(note) Then note = "-"

        ' A Nothing documentid becomes an empty string first and then "-".
        Dim documentText As String = If(documentid, "").ToString
        If String.IsNullOrWhiteSpace(documentText) Then
            documentText = "-"
        End If

        ' The four money figures are taken from the on-screen labels as displayed, not
        ' recalculated: LabelControl2 is the amount, 7 the EDV total, 4 the discount and 5 the
        ' final figure. The final figure appears twice, in the top card and in the totals table.
        Dim totalText As String = MailMoney(LabelControl2.Text)
        Dim edvText As String = MailMoney(LabelControl7.Text)
        Dim discountText As String = MailMoney(LabelControl4.Text)
        Dim finalText As String = MailMoney(LabelControl5.Text)

        Dim sb As New StringBuilder()

        sb.AppendLine("<!doctype html>")
        sb.AppendLine("<html>")
        sb.AppendLine("<head><meta charset='utf-8'></head>")
        sb.AppendLine("<body style='margin:0;padding:0;background:#f3f4f6;font-family:Arial,Helvetica,sans-serif;color:#111827;'>")
        ' The layout is nested tables with inline styles only; the document has no style block.
        ' The outer table centres a fixed 780px card capped at 95% width.
        sb.AppendLine("<table width='100%' cellpadding='0' cellspacing='0' style='background:#f3f4f6;padding:24px 0;'>")
        sb.AppendLine("<tr><td align='center'>")

        sb.AppendLine("<table width='780' cellpadding='0' cellspacing='0' style='width:780px;max-width:95%;background:#ffffff;border:1px solid #e5e7eb;border-radius:14px;overflow:hidden;'>")

        ' Header
        sb.AppendLine("<tr>")
        ' The dark red header band holds the title and the customer name. customerTitle passes
        ' through HtmlSafe.
        sb.AppendLine("<td style='background:#991b1b;padding:26px 30px;color:#ffffff;'>")
        sb.AppendLine("<div style='font-size:13px;letter-spacing:1.5px;text-transform:uppercase;opacity:0.9;'>SelviRo</div>")
        sb.AppendLine("<div style='font-size:28px;font-weight:800;margin-top:8px;'>İade hesabatı</div>")
        sb.AppendLine("<div style='font-size:15px;margin-top:8px;'>Müəssisə: <b>" & HtmlSafe(customerTitle) & "</b></div>")
        sb.AppendLine("</td>")
        sb.AppendLine("</tr>")

        sb.AppendLine("<tr><td style='padding:26px 30px;'>")

        ' Əsas kartlar
        sb.AppendLine("<table width='100%' cellpadding='0' cellspacing='0' style='border-collapse:collapse;margin-bottom:22px;'>")
        sb.AppendLine("<tr>")

        ' Three cards sit in one row at 33% width each, separated by 2% spacer cells, which adds
        ' up to 103%.
        sb.AppendLine("<td style='width:33%;padding:14px;background:#fef2f2;border:1px solid #fecaca;'>")
        sb.AppendLine("<div style='font-size:12px;color:#7f1d1d;'>Yekun iade</div>")
        sb.AppendLine("<div style='font-size:26px;font-weight:800;color:#991b1b;margin-top:4px;'>" & finalText & " ₼</div>")
        sb.AppendLine("</td>")

        sb.AppendLine("<td style='width:2%;'></td>")

        sb.AppendLine("<td style='width:33%;padding:14px;background:#f9fafb;border:1px solid #e5e7eb;'>")
        sb.AppendLine("<div style='font-size:12px;color:#6b7280;'>Qəbz No</div>")
        sb.AppendLine("<div style='font-size:22px;font-weight:800;color:#111827;margin-top:4px;'>" & HtmlSafe(qebzNo) & "</div>")
        sb.AppendLine("</td>")

        sb.AppendLine("<td style='width:2%;'></td>")

        sb.AppendLine("<td style='width:33%;padding:14px;background:#f9fafb;border:1px solid #e5e7eb;'>")
        sb.AppendLine("<div style='font-size:12px;color:#6b7280;'>Tarix/Saat</div>")
        ' The date uses a 24-hour, sortable year-month-day format, independent of the machine's
        ' culture.
        sb.AppendLine("<div style='font-size:16px;font-weight:800;color:#111827;margin-top:4px;'>" & dt.ToString("yyyy-MM-dd HH:mm:ss") & "</div>")
        sb.AppendLine("</td>")

        sb.AppendLine("</tr>")
        sb.AppendLine("</table>")

        ' Əməliyyat məlumatları
        sb.AppendLine("<table width='100%' cellpadding='0' cellspacing='0' style='border-collapse:collapse;margin-bottom:24px;border:1px solid #e5e7eb;'>")
        sb.AppendLine("<tr><td colspan='2' style='background:#f9fafb;padding:12px 14px;font-weight:800;color:#111827;border-bottom:1px solid #e5e7eb;'>Əməliyyat məlumatları</td></tr>")

        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;width:210px;'>İstifadəçi</td><td style='padding:10px 14px;border-bottom:1px solid #e5e7eb;font-weight:600;'>" & HtmlSafe(cashier) & "</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Əməliyyat</td><td style='padding:10px 14px;border-bottom:1px solid #e5e7eb;font-weight:600;color:#991b1b;'>Məhsul iadesi / qaytarma</td></tr>")
        ' The payment name comes from GetReturnPaymentName, separately from paymentSource, which
        ' fills the Terminal/Xətt row.
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Ödəniş</td><td style='padding:10px 14px;border-bottom:1px solid #e5e7eb;'>" & HtmlSafe(GetReturnPaymentName()) & "</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Terminal/Xətt</td><td style='padding:10px 14px;border-bottom:1px solid #e5e7eb;'>" & HtmlSafe(paymentSource) & "</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Qaimə ID</td><td style='padding:10px 14px;border-bottom:1px solid #e5e7eb;'>" & HtmlSafe(qaimId) & "</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Document ID</td><td style='padding:10px 14px;border-bottom:1px solid #e5e7eb;'>" & HtmlSafe(documentText) & "</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;'>Qeyd</td><td style='padding:10px 14px;'>" & HtmlSafe(note) & "</td></tr>")
        sb.AppendLine("</table>")

        ' Məbləğ məlumatları
        sb.AppendLine("<table width='100%' cellpadding='0' cellspacing='0' style='border-collapse:collapse;margin-bottom:24px;border:1px solid #e5e7eb;'>")
        sb.AppendLine("<tr><td colspan='2' style='background:#f9fafb;padding:12px 14px;font-weight:800;color:#111827;border-bottom:1px solid #e5e7eb;'>Məbləğ məlumatları</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Məbləğ</td><td style='padding:10px 14px;text-align:right;border-bottom:1px solid #e5e7eb;'>" & totalText & " ₼</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>EDV toplam</td><td style='padding:10px 14px;text-align:right;border-bottom:1px solid #e5e7eb;'>" & edvText & " ₼</td></tr>")
        sb.AppendLine("<tr><td style='padding:10px 14px;color:#6b7280;border-bottom:1px solid #e5e7eb;'>Endirim</td><td style='padding:10px 14px;text-align:right;border-bottom:1px solid #e5e7eb;'>" & discountText & " ₼</td></tr>")
        sb.AppendLine("<tr><td style='padding:12px 14px;color:#111827;font-weight:800;background:#fef2f2;'>Yekun iade</td><td style='padding:12px 14px;text-align:right;font-weight:900;color:#991b1b;background:#fef2f2;'>" & finalText & " ₼</td></tr>")
        sb.AppendLine("</table>")

        ' Məhsullar
        sb.AppendLine("<div style='font-size:18px;font-weight:800;margin-bottom:10px;color:#111827;'>Qaytarılan məhsullar</div>")
        sb.AppendLine("<table width='100%' cellpadding='0' cellspacing='0' style='border-collapse:collapse;border:1px solid #e5e7eb;margin-bottom:24px;'>")
        sb.AppendLine("<tr style='background:#111827;color:#ffffff;'>")
        sb.AppendLine("<th style='padding:12px;text-align:center;width:45px;'>#</th>")
        sb.AppendLine("<th style='padding:12px;text-align:left;'>Məhsul</th>")
        sb.AppendLine("<th style='padding:12px;text-align:center;width:90px;'>Miqdar</th>")
        sb.AppendLine("<th style='padding:12px;text-align:right;width:120px;'>Qiymət</th>")
        sb.AppendLine("<th style='padding:12px;text-align:right;width:130px;'>Toplam</th>")
        sb.AppendLine("</tr>")
        ' The products table's five header cells must stay in step with the five cells each row
        ' emits in BuildReturnProductsHtml.
        sb.AppendLine(BuildReturnProductsHtml())
        sb.AppendLine("</table>")

        ' Texniki məlumat
        sb.AppendLine("<table width='100%' cellpadding='0' cellspacing='0' style='border-collapse:collapse;background:#f9fafb;border:1px solid #e5e7eb;'>")
        sb.AppendLine("<tr><td style='padding:12px 14px;color:#6b7280;font-size:12px;'>Kompüter: <b>" & HtmlSafe(pc) & "</b> &nbsp; | &nbsp; Windows istifadəçisi: <b>" & HtmlSafe(winUser) & "</b> &nbsp; | &nbsp; IP: <b>" & HtmlSafe(ip) & "</b></td></tr>")
        ' The eventId printed here is the same id the caller generated, so a sent mail can be
        ' matched to its sending event.
        sb.AppendLine("<tr><td style='padding:0 14px 12px 14px;color:#6b7280;font-size:12px;'>Tətbiq versiyası: <b>" & HtmlSafe(appVer) & "</b> &nbsp; | &nbsp; EventId: <b>" & HtmlSafe(eventId) & "</b></td></tr>")
        sb.AppendLine("</table>")

        ' These four closing lines close, in order, the content cell and row opened above, the
        ' 780px card table, the outer centring row and the outer table.
        sb.AppendLine("</td></tr>")
        sb.AppendLine("</table>")
        sb.AppendLine("</td></tr>")
        sb.AppendLine("</table>")
        sb.AppendLine("</body>")
        sb.AppendLine("</html>")

        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Sends the return report to every configured recipient. The HTML is built once on the calling
    ''' thread, then each mail goes out in its own fire-and-forget task. Every failure is logged and
    ''' swallowed, so this never interrupts the sale flow.
    ''' </summary>
    Private Sub FireReturnReportEmail(paymentSource As String)

        Try
            ' Yalnız IdtipSpinEdit = 6 olanda iade hesabatı göndər
            If Val(IdtipSpinEdit.EditValue) <> 6 Then Exit Sub

            Dim recipients As List(Of String) = GetReturnRecipientEmails()

            If recipients Is Nothing OrElse recipients.Count = 0 Then
                ' An empty recipient list is logged as a failure and nothing is built or sent.
                ReturnEmailLog("UĞURSUZ", "Recipient tapılmadı. adminemail boş ola bilər.")
                Exit Sub
            End If

            Dim dt As Date = Date.Now
            ' The event id is the 14-digit local timestamp, a hyphen and the first six hex
            ' characters of a new GUID, 21 characters in all.
            Dim eid As String = dt.ToString("yyyyMMddHHmmss") & "-" & Guid.NewGuid().ToString("N").Substring(0, 6)

            Dim customerTitle As String = GetReturnCustomerTitleSafe()

            Dim cashier As String = "-"
            Try
                ' The cashier name falls back from giris.istifadeci to the istifadeci column of
                ' the current user row. Any exception along the way leaves "-".
                cashier = If(giris.istifadeci, "").ToString
                If String.IsNullOrWhiteSpace(cashier) Then
                    cashier = giris.IstifadecilerBindingSource.Current("istifadeci").ToString
                End If
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch")
                cashier = "-"
            End Try

            Dim qaimId As String = "-"
            Dim qebzNo As String = "-"

            Try
                ' Each receipt field has its own Try, so a failure reading the id still lets the
                ' number be read, and the reverse.
                qaimId = If(QaimelerBindingSource.Current("id"), "-").ToString
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch")
                qaimId = "-"
            End Try

            Try
                qebzNo = If(QaimelerBindingSource.Current("nomre"), "-").ToString
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch")
                qebzNo = "-"
            End Try

            Dim pc As String = Environment.MachineName
            Dim winUser As String = Environment.UserName
            Dim ip As String = GetReturnLocalIPv4()

            Dim appVer As String = "-"
            Try
                appVer = If(My.Settings.versiya, "").ToString.Trim
                If String.IsNullOrWhiteSpace(appVer) Then appVer = "-"
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch")
                appVer = "-"
            End Try

            Dim subject As String = "Müəssisə " & customerTitle & " İade hesabatı"

            ' The HTML is built here, before any task starts, because it reads grid cells and form
            ' controls that belong to the UI thread.
            Dim html As String = BuildReturnReportHtml(customerTitle, cashier, dt, paymentSource, qaimId, qebzNo, pc, winUser, ip, appVer, eid)

            For Each toEmail As String In recipients

                ' These per-iteration copies give each task its own variables to capture, so every
                ' task sends to its own address.
                Dim email As String = toEmail
                Dim subj As String = subject
                Dim bodyHtml As String = html

                ' The tasks are not awaited, so exceptions raised inside SendReturnReportEmailAsync
                ' never reach the Catch below, and the method returns before any mail is sent.
                Task.Run(Sub()
                             SendReturnReportEmailAsync(email, subj, bodyHtml)
                         End Sub)

            Next

        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
        End Try

    End Sub

    ''' <summary>
    ''' Disables the three payment buttons while a sale is being completed. UnlockSaleUi is its
    ''' exact counterpart.
    ''' </summary>
    Private Sub LockSaleUi()
        bankbutoon.Enabled = False
        nagdbutton.Enabled = False
        ferqliButton.Enabled = False
    End Sub

    Private Sub UnlockSaleUi()
        bankbutoon.Enabled = True
        nagdbutton.Enabled = True
        ferqliButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Re-entrancy guard for finishing a sale. It returns True and locks the buttons only when no
    ''' completion is in progress. A caller that gets True must call EndSaleOperation when done. A
    ''' caller that gets False must not call it, or it would clear the flag and unlock the buttons
    ''' while the first operation is still running.
    ''' </summary>
    Private Function TryBeginSaleOperation(operationName As String) As Boolean
        If _isCompletingSale Then
            Try
                ' The ignored attempt is logged with the user, receipt number, focused row, row
                ' count and last payable total. A logging failure is caught so the method still
                ' returns False.
                Dim sb As New System.Text.StringBuilder()
                sb.AppendLine("Duplicate sale operation ignored.")
                sb.AppendLine("Operation=" & operationName)
                sb.AppendLine("UserId=" & Convert.ToString(giris.istifadeciid))
                sb.AppendLine("QebzNo=" & CurrentQaimeText("nomre"))
                sb.AppendLine(FocusedSaleRowLogText())
                sb.AppendLine("GridRowCount=" & GridView1.RowCount.ToString())
                sb.AppendLine("LastPayable=" & MoneyText(_lastKnownSaleTotal))
                PerakendeSatisLogger.Warn("SALE_GUARD", sb.ToString())
            Catch ex As Exception
                PerakendeSatisLogger.Write(ex, "Sale guard log failed.")
            End Try

            Return False
        End If

        ' The flag is set before the buttons are disabled, so a second call arriving during
        ' LockSaleUi is already rejected.
        _isCompletingSale = True
        LockSaleUi()
        Return True
    End Function

    ''' <summary>
    ''' The flag is cleared in Finally, so even if re-enabling the buttons throws, a later sale can
    ''' still start.
    ''' </summary>
    Private Sub EndSaleOperation()
        Try
            Try
                UnlockSaleUi()
            Catch ex As Exception
                PerakendeSatisLogger.Write(ex, "Sale UI unlock failed.")
            End Try
        Finally
            _isCompletingSale = False
        End Try
    End Sub

    ''' <summary>
    ''' Timer1 runs only when both the perakendetoplama setting and QaligiOlmayanMehsulSatilmasin
    ''' are true. Because And is used rather than AndAlso, QaligiOlmayanMehsulSatilmasin is called
    ''' even when the setting is false. On an exception, such as a DBNull setting, the timer state
    ''' is left unchanged.
    ''' </summary>
    Sub qaliqkontroltimer()
        Try
            If AyarBindingSource.Current("perakendetoplama") = True And QaligiOlmayanMehsulSatilmasin() Then
                Timer1.Start()
            Else
                Timer1.Stop()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Turns price editing in the grid on or off from the pqiymetdeyis permission of the current
    ''' row. A DBNull permission throws on comparison and ends in the error message, leaving the
    ''' previous AllowEdit value in place.
    ''' </summary>
    Sub selahiyetyukle()
        Try
            If SelahiyetlerBindingSource.Current("pqiymetdeyis") = True Then
                GridView1.Columns("qiymet").OptionsColumn.AllowEdit = True
            Else
                GridView1.Columns("qiymet").OptionsColumn.AllowEdit = False
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MessageBox.Show(ex.Message, " Xeta 99655")
        End Try
    End Sub

    Sub terminalyukle()
        Try
            ' Sets the terminal connection string to a Jet database file named without a folder,
            ' so it is resolved from the process's current directory. This method changes only the
            ' in-memory setting and calls no Save.
            My.Settings("termalayar") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=terminal.mdb;"
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.StackTrace + "    0091")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads terminal settings, then, when fulekran is false, fits the window to the primary
    ''' screen's working area, which excludes the taskbar.
    ''' </summary>
    Sub full()
        Try
            Me.TerminalayarTableAdapter.Fill(Me.TerminalDataSet.terminalayar)

            If TerminalayarBindingSource.Current("fulekran") = False Then
                ' The current position and size are copied into lx, ly, sw and sh before anything
                ' changes, so they hold the bounds from before the resize.
                lx = Location.X
                ly = Location.Y

                sw = Size.Width
                sh = Size.Height

                ' Switching to Normal first lets the Size and Location set below take effect on a
                ' window that might have been maximized.
                WindowState = FormWindowState.Normal

                Size = Screen.PrimaryScreen.WorkingArea.Size
                Location = Screen.PrimaryScreen.WorkingArea.Location
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox("Error: " & ex.Message & vbCrLf & "Stack Trace: " & ex.StackTrace + "    0090")
        End Try
    End Sub

    ''' <summary>
    ''' Prepares a new retail receipt. All column defaults must be set before
    ''' QaimelerBindingSource.AddNew so that the new row picks them up, and hesabla then
    ''' recalculates totals for the empty receipt.
    ''' </summary>
    Sub yeni()
        Try
            ResetSatisKampaniyaState()
            ' DefaultValue is stored once, so both dates hold the moment yeni ran, not the moment
            ' the row is saved.
            Setsatisqaime.Qaimeler.tarix1Column.DefaultValue = Now
            Setsatisqaime.Qaimeler.tarix2Column.DefaultValue = Now
            Setsatisqaime.Qaimeler.idcariColumn.DefaultValue = 1
            ' Receipt type 5 is used for both the header and the line items. FireReturnReportEmail
            ' sends its report only when the type is 6.
            Setsatisqaime.Qaimeler.idqaimetipColumn.DefaultValue = 5
            ' Warehouse and cash-desk ids come from the current terminal row, so the terminal data
            ' must already be loaded, as full does. Without a current row this throws, and AddNew
            ' is skipped.
            Setsatisqaime.Qaimeler.idambarColumn.DefaultValue = TerminalayarBindingSource.Current("idambar")
            Setsatisqaime.Qaimeler.idkassaColumn.DefaultValue = TerminalayarBindingSource.Current("idkassa")
            Setsatisqaime.Qaimeler.idistifadeciColumn.DefaultValue = giris.istifadeciid
            Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5
            Setsatisqaime.Qaimeler.idqaimeColumn.DefaultValue = 0
            Setsatisqaime.Qaimeler.idkartColumn.DefaultValue = 0
            ' The price level is reset to 1 and the label is updated to match, so each new receipt
            ' starts on the first sale price.
            Satisqiymetler = 1
            LabelControl12.Text = "Satış Qiyməti 1"
            qebznomre = True
            s = True
            h = True
            QaimelerBindingSource.AddNew()
            hesabla()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.StackTrace + "    0088")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes from the sale grid, depending on the psimtina permission. With several rows, only
    ''' the selected rows are removed. With exactly one row, the whole line-item table is cleared
    ''' and the header fields return to retail defaults. Without permission, the password dialog is
    ''' shown instead.
    ''' </summary>
    Sub silmek()
        Try
            LogSaleAction("Delete focused row requested")

            ' With an empty grid only the input box is reset, so no permission check or logging of
            ' deleted rows happens.
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else
                If SelahiyetlerBindingSource.Current("psimtina") = True Then

                    If GridView1.RowCount > 1 Then
                        ' silinmeteksaxla runs before the delete so it still sees the rows being
                        ' removed.
                        silinmeteksaxla()
                        GridView1.DeleteSelectedRows()
                        TextEdit1.Text = ""
                        TextEdit1.Focus()

                    ElseIf GridView1.RowCount = 1 Then
                        ' The last row is not deleted through the grid. Clearing
                        ' Perakendemalhereket removes it, and the receipt returns to type 5,
                        ' customer 1 and card 0 with the note cleared.
                        silinmeteksaxla()
                        Satisqiymetler = 1
                        LabelControl12.Text = "Satış Qiyməti 1"
                        IdtipSpinEdit.EditValue = 5
                        IdcariSpinEdit.EditValue = 1
                        idkatSpinEdit.EditValue = 0
                        txtqeyd.Text = ""
                        Setperakende.Perakendemalhereket.Clear()
                        ' The line-item type default is reassigned after Clear, matching the value
                        ' yeni sets.
                        Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5
                        TextEdit1.Focus()
                    End If

                ElseIf SelahiyetlerBindingSource.Current("psimtina") = False Then
                    TextEdit1.Text = ""
                    TextEdit1.Focus()
                    parol.ShowDialog()
                    parol.Dispose()
                End If
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
