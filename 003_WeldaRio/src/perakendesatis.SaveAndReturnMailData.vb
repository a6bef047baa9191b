Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports DevExpress.XtraEditors

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans every sale row handle and stops at the first row whose qiymet converts to 0; with no
    ''' sale rows it returns False.
    ''' </summary>
    Private Function HasZeroPricedSaleItem() As Boolean
        For Each rowHandle As Integer In SaleRowHandles()
            If DecimalFromObject(GridView1.GetRowCellValue(rowHandle, "qiymet")) = 0D Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Writes the five payment editors in one call; nothing is recalculated here, so the caller
    ''' must pass amounts that already agree with each other.
    ''' </summary>
    Private Sub ApplyPaymentAmounts(ByVal cashAmount As Decimal, ByVal bankAmount As Decimal, ByVal incomingAmount As Decimal, ByVal changeAmount As Decimal, ByVal bonusAmount As Decimal)
        nagdSpinEdit.EditValue = cashAmount
        bankSpinEdit.EditValue = bankAmount
        odenenSpinEdit.EditValue = incomingAmount
        qaytarSpinEdit.EditValue = changeAmount
        bonusspinedit.EditValue = bonusAmount
    End Sub

    ''' <summary>
    ''' Copies the on-screen payment amounts into the current Qaimeler row so the saved receipt
    ''' carries them; it does nothing when no receipt row is current.
    ''' </summary>
    Private Sub SyncPaymentFieldsToCurrentQaime()
        If QaimelerBindingSource.Current Is Nothing Then
            Return
        End If

        ' Each editor value goes through DecimalFromObject, so the row always gets a Decimal
        ' rather than the raw EditValue object.
        QaimelerBindingSource.Current("nagdodeme") = DecimalFromObject(nagdSpinEdit.EditValue)
        QaimelerBindingSource.Current("kreditodeme") = DecimalFromObject(bankSpinEdit.EditValue)
        QaimelerBindingSource.Current("bonusodeme") = DecimalFromObject(bonusspinedit.EditValue)
        QaimelerBindingSource.Current("odendi") = DecimalFromObject(odenenSpinEdit.EditValue)
        QaimelerBindingSource.Current("qaytarildi") = DecimalFromObject(qaytarSpinEdit.EditValue)
    End Sub

    ''' <summary>
    ''' Returns False, leaving value unchanged, when there is no current row, the field is Nothing
    ''' or DBNull, or reading it throws (for example an unknown column name); callers must only use
    ''' value after a True result.
    ''' </summary>
    Private Function TryCurrentQaimeDecimal(ByVal fieldName As String, ByRef value As Decimal) As Boolean
        Try
            If QaimelerBindingSource.Current Is Nothing Then
                Return False
            End If

            Dim rawValue As Object = QaimelerBindingSource.Current(fieldName)
            If rawValue Is Nothing OrElse rawValue Is DBNull.Value Then
                Return False
            End If

            value = DecimalFromObject(rawValue)
            Return True

        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Same lookup as TryCurrentQaimeDecimal but returns text; every failure case yields an empty
    ''' string, so log lines never break on a missing receipt.
    ''' </summary>
    Private Function CurrentQaimeText(ByVal fieldName As String) As String
        Try
            If QaimelerBindingSource.Current Is Nothing Then
                Return ""
            End If

            Dim rawValue As Object = QaimelerBindingSource.Current(fieldName)
            If rawValue Is Nothing OrElse rawValue Is DBNull.Value Then
                Return ""
            End If

            Return rawValue.ToString()

        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return ""

        End Try
    End Function

    ''' <summary>
    ''' Appends a RISK line and sets hasRisk only when the rounded difference exceeds one cent;
    ''' hasRisk is ByRef so several checks can share one flag.
    ''' </summary>
    Private Sub LogMoneyMismatch(ByRef hasRisk As Boolean, ByVal builder As System.Text.StringBuilder,
                                 ByVal fieldName As String, ByVal expected As Decimal, ByVal actual As Decimal)
        ' Rounds half away from zero before comparing: expected 10.00 and actual 10.015 give diff
        ' 0.02, which is flagged, while actual 10.01 gives 0.01 and passes.
        Dim diff As Decimal = Math.Round(actual - expected, 2, MidpointRounding.AwayFromZero)
        If Math.Abs(diff) <= 0.01D Then
            Return
        End If

        hasRisk = True
        builder.AppendLine("RISK: " & fieldName & " expected=" & MoneyText(expected) & "; actual=" & MoneyText(actual) & "; diff=" & MoneyText(diff))
    End Sub

    ''' <summary>
    ''' Builds one log entry comparing three sources of money: totals recalculated from the grid,
    ''' the totals shown in the labels, and the amounts on the current receipt row and in the
    ''' payment editors.
    ''' </summary>
    Private Sub LogSaleSaveSnapshot(ByVal context As String)
        Try
            ' Recalculates from the grid rows so the comparison does not depend on label text that
            ' may be stale.
            Dim totals As SaleTotals = CalculateSaleTotals()
            ' Label text is parsed back to Decimal, so a label that fails to parse shows up as a
            ' mismatch rather than being skipped.
            Dim labelGross As Decimal = DecimalFromObject(LabelControl2.Text)
            Dim labelDiscount As Decimal = DecimalFromObject(LabelControl4.Text)
            Dim labelVat As Decimal = DecimalFromObject(LabelControl7.Text)
            Dim labelPayable As Decimal = DecimalFromObject(LabelControl5.Text)

            Dim cashAmount As Decimal = DecimalFromObject(nagdSpinEdit.EditValue)
            Dim bankAmount As Decimal = DecimalFromObject(bankSpinEdit.EditValue)
            Dim bonusAmount As Decimal = DecimalFromObject(bonusspinedit.EditValue)
            Dim paidAmount As Decimal = DecimalFromObject(odenenSpinEdit.EditValue)
            Dim changeAmount As Decimal = DecimalFromObject(qaytarSpinEdit.EditValue)
            ' Cash, bank and bonus make up the payment total; paid and change are logged but not
            ' summed. Example: 5 + 3.505 + 0 rounds to 8.51.
            Dim paymentTotal As Decimal = Math.Round(cashAmount + bankAmount + bonusAmount, 2, MidpointRounding.AwayFromZero)
            Dim hasRisk As Boolean = False

            Dim builder As New System.Text.StringBuilder()
            builder.AppendLine("Context: " & context)
            builder.AppendLine("Time: " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"))
            builder.AppendLine("TraceId: " & ActiveSaleTraceIdText())
            builder.AppendLine("QebzNo: " & CurrentQaimeText("nomre"))
            builder.AppendLine("OdemeTip: " & Convert.ToString(idodeme))
            builder.AppendLine("UserId: " & Convert.ToString(giris.istifadeciid))
            builder.AppendLine("Rows: " & totals.ProductCount.ToString() & "; Qty: " & totals.QuantityTotal.ToString("0.###"))
            builder.AppendLine("Calculated: Gross=" & MoneyText(totals.GrossTotal) & "; Discount=" & MoneyText(totals.DiscountTotal) & "; Vat=" & MoneyText(totals.VatTotal) & "; Payable=" & MoneyText(totals.PayableTotal))
            builder.AppendLine("Labels: Gross=" & MoneyText(labelGross) & "; Discount=" & MoneyText(labelDiscount) & "; Vat=" & MoneyText(labelVat) & "; Payable=" & MoneyText(labelPayable))
            builder.AppendLine("Payments: Cash=" & MoneyText(cashAmount) & "; Bank=" & MoneyText(bankAmount) & "; Bonus=" & MoneyText(bonusAmount) & "; Paid=" & MoneyText(paidAmount) & "; Change=" & MoneyText(changeAmount) & "; PaymentTotal=" & MoneyText(paymentTotal))

            LogMoneyMismatch(hasRisk, builder, "Label gross total", totals.GrossTotal, labelGross)
            LogMoneyMismatch(hasRisk, builder, "Label discount total", totals.DiscountTotal, labelDiscount)
            LogMoneyMismatch(hasRisk, builder, "Label VAT total", totals.VatTotal, labelVat)
            LogMoneyMismatch(hasRisk, builder, "Label payable total", totals.PayableTotal, labelPayable)

            ' Reused for each receipt field; it is only read after TryCurrentQaimeDecimal returns
            ' True, so a value left over from an earlier field is never compared.
            Dim qaimeValue As Decimal = 0D
            ' Receipt fields that are missing or DBNull are skipped instead of being treated as
            ' zero.
            If TryCurrentQaimeDecimal("mebleg", qaimeValue) Then
                LogMoneyMismatch(hasRisk, builder, "Qaimeler.mebleg", totals.GrossTotal, qaimeValue)
            End If
            If TryCurrentQaimeDecimal("edvtoplam", qaimeValue) Then
                LogMoneyMismatch(hasRisk, builder, "Qaimeler.edvtoplam", totals.VatTotal, qaimeValue)
            End If
            If TryCurrentQaimeDecimal("endirim", qaimeValue) Then
                LogMoneyMismatch(hasRisk, builder, "Qaimeler.endirim", totals.DiscountTotal, qaimeValue)
            End If
            If TryCurrentQaimeDecimal("yekunmebleg", qaimeValue) Then
                LogMoneyMismatch(hasRisk, builder, "Qaimeler.yekunmebleg", totals.PayableTotal, qaimeValue)
            End If

            ' Skipped when both sides are zero, such as an empty sale, so there is nothing to
            ' compare.
            If paymentTotal <> 0D OrElse totals.PayableTotal <> 0D Then
                LogMoneyMismatch(hasRisk, builder, "Payment total", totals.PayableTotal, paymentTotal)
            End If

            ' Per-row detail is always appended, so a RISK entry can be traced back to the row
            ' that caused it.
            builder.AppendLine("Sale rows:")
            For Each rowHandle As Integer In SaleRowHandles()
                Dim rowAmounts As SaleRowAmounts = CalculateSaleRowAmounts(rowHandle)
                builder.AppendLine(
                    " - Barkod=" & Convert.ToString(GridView1.GetRowCellValue(rowHandle, colbarkod)) &
                    "; Mal=" & Convert.ToString(GridView1.GetRowCellValue(rowHandle, colMehsulad)) &
                    "; Qty=" & rowAmounts.Quantity.ToString("0.###") &
                    "; Price=" & MoneyText(rowAmounts.UnitPrice) &
                    "; Discount%=" & rowAmounts.DiscountPercent.ToString("0.##") &
                    "; RowPayable=" & MoneyText(rowAmounts.PayableTotal))
            Next

            ' Any single mismatch turns the whole entry into a warning; otherwise it is logged as
            ' an ordinary snapshot.
            If hasRisk Then
                PerakendeSatisLogger.Warn("SALE_RISK", builder.ToString())
            Else
                PerakendeSatisLogger.Info("SALE_SAVE_SNAPSHOT", builder.ToString())
            End If
        Catch ex As Exception
            ' Errors are only logged, so a failure while building the snapshot never stops the
            ' save that called it.
            PerakendeSatisLogger.Write(ex, "Satış snapshot logu yazılmadı.")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the receipt first and its sale rows second on one connection and one transaction, so
    ''' either both are stored or neither is.
    ''' </summary>
    Private Function SaveCurrentQaimeAndSaleRowsInTransaction() As QaimeSaveResult
        ' These checks run before any database work, so an exception from them leaves the data and
        ' the adapters untouched.
        AssertSaleDateOverrideAllowed()
        AssertSatisKampaniyaReadyForSave()
        ApplySaleBusinessDateAndAudit()
        ' Payment editors are copied into the receipt row before EndEdit, so the pending edit that
        ' is committed includes them.
        SyncPaymentFieldsToCurrentQaime()
        ' Logged before the save, so the entry exists even when the save later fails.
        LogSaleSaveSnapshot("Before DB save")

        QaimelerBindingSource.EndEdit()

        ' The adapters' own connection, transaction and AcceptChangesDuringUpdate flags are kept
        ' here and restored in Finally, so later adapter calls elsewhere work as before.
        Dim qaimeConnectionBefore = QaimelerTableAdapter.Connection
        Dim qaimeTransactionBefore = QaimelerTableAdapter.Transaction
        Dim rowConnectionBefore = PerakendemalhereketTableAdapter.Connection
        Dim rowTransactionBefore = PerakendemalhereketTableAdapter.Transaction
        Dim qaimeAcceptChangesBefore As Boolean = QaimelerTableAdapter.Adapter.AcceptChangesDuringUpdate
        Dim rowAcceptChangesBefore As Boolean = PerakendemalhereketTableAdapter.Adapter.AcceptChangesDuringUpdate

        ' A fresh connection is opened for this save and disposed at the end of the Using, after
        ' Finally has pointed the adapters back to their earlier connections.
        Using connection As New SqlConnection(My.Settings.datamagazaConnectionString)
            connection.Open()
            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Try
                    QaimelerTableAdapter.Connection = connection
                    QaimelerTableAdapter.Transaction = transaction
                    PerakendemalhereketTableAdapter.Connection = connection
                    PerakendemalhereketTableAdapter.Transaction = transaction
                    ' With AcceptChangesDuringUpdate off, the rows keep their Added or Modified
                    ' state after Update, so if the transaction rolls back the same rows can be
                    ' sent again on the next attempt.
                    QaimelerTableAdapter.Adapter.AcceptChangesDuringUpdate = False
                    PerakendemalhereketTableAdapter.Adapter.AcceptChangesDuringUpdate = False

                    ' Zero affected receipt rows counts as a failure and is thrown so the Catch
                    ' rolls everything back.
                    Dim qaimeRows As Integer = QaimelerTableAdapter.Update(Setsatisqaime.Qaimeler)
                    If qaimeRows = 0 Then
                        Throw New InvalidOperationException("Qaimeler cədvəlinə əlavə olunmadı.")
                    End If

                    ' These run between the two updates, on the same form state and inside the
                    ' open transaction.
                    sonid()
                    qiymetsaxla()
                    PerakendemalhereketBindingSource.EndEdit()

                    ' The sale rows must write at least one row; an empty result rolls back the
                    ' receipt as well.
                    Dim salesRows As Integer = PerakendemalhereketTableAdapter.Update(Setperakende.Perakendemalhereket)
                    If salesRows = 0 Then
                        Throw New InvalidOperationException("Məhsullar əlavə olunmadı.")
                    End If

                    ' Gets the same connection and transaction, so its writes commit or roll back
                    ' together with the receipt.
                    SaveSatisKampaniyaApplication(connection, transaction)

                    ' AcceptChanges on the tables happens only after Commit succeeds, so the
                    ' in-memory row states match what the database actually stored.
                    transaction.Commit()
                    Setsatisqaime.Qaimeler.AcceptChanges()
                    Setperakende.Perakendemalhereket.AcceptChanges()
                    PerakendeSatisLogger.Info(
                        "SaveCurrentQaimeAndSaleRowsInTransaction",
                        "TraceId=" & ActiveSaleTraceIdText() &
                        "; DB save committed. QaimeId=" & CurrentQaimeText("id") &
                        "; QebzNo=" & CurrentQaimeText("nomre") &
                        "; PaymentType=" & idodeme &
                        "; QaimelerRows=" & qaimeRows.ToString() &
                        "; MalHereketRows=" & salesRows.ToString())
                    Return New QaimeSaveResult() With {.QaimelerRows = qaimeRows, .MalHereketRows = salesRows}
                Catch ex As Exception
                    ' Every error is logged before the rollback; a failing rollback is logged as
                    ' well, so it does not hide the original error.
                    PerakendeSatisLogger.Write(ex, "DB save failed; transaction rollback will be attempted.")
                    Try
                        transaction.Rollback()
                    Catch rollbackException As Exception
                        PerakendeSatisLogger.Write(rollbackException, "DB save rollback failed.")
                    End Try
                    ' A campaign limit conflict refreshes the campaign and is rethrown as a new
                    ' message; every other error is rethrown unchanged.
                    If TypeOf ex Is SatisKampaniyaLimitDeyisdiException Then
                        RefreshSatisKampaniyaAfterLimitConflict()
                        Throw New InvalidOperationException("Kampaniyada qalan miqdar yeniləndi. Qiymətlər yenidən hesablandı.")
                    End If

                    Throw
                Finally
                    ' Runs on success and failure alike, before the connection is disposed, so the
                    ' adapters never keep a reference to the closed connection or the finished
                    ' transaction.
                    QaimelerTableAdapter.Adapter.AcceptChangesDuringUpdate = qaimeAcceptChangesBefore
                    PerakendemalhereketTableAdapter.Adapter.AcceptChangesDuringUpdate = rowAcceptChangesBefore
                    QaimelerTableAdapter.Transaction = qaimeTransactionBefore
                    QaimelerTableAdapter.Connection = qaimeConnectionBefore
                    PerakendemalhereketTableAdapter.Transaction = rowTransactionBefore
                    PerakendemalhereketTableAdapter.Connection = rowConnectionBefore
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Appends one line to the return-mail log; all errors are swallowed, so logging never
    ''' interrupts the caller.
    ''' </summary>
    Private Sub ReturnEmailLog(ByVal status As String, Optional ByVal detail As String = "", Optional ByVal ex As Exception = Nothing)
        Try
            SyncLock ReturnEmailLogLock
                ' The folder and the empty file are created on first use; the creation time is
                ' stamped explicitly because the three-day reset reads it.
                If Not Directory.Exists(ReturnEmailLogFolder) Then
                    Directory.CreateDirectory(ReturnEmailLogFolder)
                End If

                If Not File.Exists(ReturnEmailLogPath) Then
                    File.WriteAllText(ReturnEmailLogPath, "", System.Text.Encoding.UTF8)

                    Try
                        File.SetCreationTime(ReturnEmailLogPath, DateTime.Now)
                    Catch
                    End Try
                End If

                Try
                    ' Clears the file once it is three days old and restamps the creation time.
                    ' Example: a file stamped Monday 09:00 is emptied by the first write at or
                    ' after Thursday 09:00.
                    If File.GetCreationTime(ReturnEmailLogPath).AddDays(3) <= DateTime.Now Then
                        File.WriteAllText(ReturnEmailLogPath, "", System.Text.Encoding.UTF8)
                        File.SetCreationTime(ReturnEmailLogPath, DateTime.Now)
                    End If
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch")
                End Try

                ' Format is "time | status", with " | detail" only when detail is not blank and "
                ' | Xəta: message" only when an exception is passed.
                Dim line As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " | " & status _
            & If(String.IsNullOrWhiteSpace(detail), "", " | " & detail) _
            & If(ex Is Nothing, "", " | Xəta: " & ex.Message) _
            & Environment.NewLine

                ' Text is appended as UTF-8, the same encoding used when the file is created or
                ' cleared.
                File.AppendAllText(ReturnEmailLogPath, line, System.Text.Encoding.UTF8)
            End SyncLock
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the trimmed account title from a freshly loaded snapshot, or "-" when the snapshot,
    ''' account or title is missing or blank, or loading throws.
    ''' </summary>
    Private Function GetReturnCustomerTitleSafe() As String
        Try
            Dim runtime = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim s = runtime?.Account?.Title

            If String.IsNullOrWhiteSpace(s) Then
                Return "-"
            End If

            Return s.Trim()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return "-"
        End Try
    End Function

    ''' <summary>
    ''' Collects up to two recipient addresses: the current user's adminemail and the one on the
    ''' istifadeciler row with id 1.
    ''' </summary>
    Private Function GetReturnRecipientEmails() As List(Of String)
        Dim list As New List(Of String)()

        Try
            ' If the connection string or the connection fails, the outer Catch returns an empty
            ' list.
            Dim cs As String = My.Settings("datamagazaConnectionString").ToString()

            Using cnMail As New SqlConnection(cs)
                cnMail.Open()

                Try
                    Using cm As New SqlCommand("SELECT TOP 1 adminemail FROM istifadeciler WHERE id=@id", cnMail)
                        ' Each query has its own Try, so a failure in the first still lets the
                        ' second address be read.
                        cm.Parameters.AddWithValue("@id", My.Forms.giris.istifadeciid)
                        Dim x = cm.ExecuteScalar()
                        Dim mail As String = (If(x, "")).ToString().Trim()
                        If Not String.IsNullOrWhiteSpace(mail) Then
                            list.Add(mail)
                        End If
                    End Using
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch")
                End Try

                Try
                    ' Null results, DBNull values and blank results are skipped.
                    Using cm As New SqlCommand("SELECT TOP 1 adminemail FROM istifadeciler WHERE id=1", cnMail)
                        Dim x = cm.ExecuteScalar()
                        Dim mail As String = (If(x, "")).ToString().Trim()
                        If Not String.IsNullOrWhiteSpace(mail) Then
                            list.Add(mail)
                        End If
                    End Using
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch")
                End Try
            End Using
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
        End Try

        ' Trims and removes case-insensitive duplicates, so the same address stored on both rows
        ' is mailed only once.
        Return list _
        .Where(Function(x) Not String.IsNullOrWhiteSpace(x)) _
        .Select(Function(x) x.Trim()) _
        .Distinct(StringComparer.OrdinalIgnoreCase) _
        .ToList()
    End Function

    ''' <summary>
    ''' Returns the first IPv4, non-loopback address of this machine, in the order DNS lists them,
    ''' or "-" when there is none or the lookup fails.
    ''' </summary>
    Private Function GetReturnLocalIPv4() As String
        Try
            Dim hostName As String = Dns.GetHostName()
            Dim addresses = Dns.GetHostEntry(hostName).AddressList

            For Each addr As System.Net.IPAddress In addresses
                If addr.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork AndAlso Not IPAddress.IsLoopback(addr) Then
                    Return addr.ToString()
                End If
            Next
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
        End Try

        Return "-"
    End Function

    ''' <summary>
    ''' Converts idodeme to an integer; a Nothing value converts to 0 and falls to Case Else, while
    ''' non-numeric text throws and returns "-".
    ''' </summary>
    Private Function GetReturnPaymentName() As String
        Try
            Select Case Convert.ToInt32(idodeme)
                Case 1 : Return "Nağd"
                Case 2 : Return "Bank"
                ' Unknown codes are shown as they stand after the label, with "-" standing in for
                ' Nothing.
                Case Else : Return "Ödəniş tipi: " & (If(idodeme, "-")).ToString()
            End Select
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return "-"
        End Try
    End Function

    ''' <summary>
    ''' HTML-encodes the value's text, so characters such as &lt; and &amp; become entities;
    ''' Nothing, DBNull and any failure give an empty string.
    ''' </summary>
    Private Function HtmlSafe(ByVal value As Object) As String
        Try
            If value Is Nothing OrElse value Is DBNull.Value Then
                Return ""
            End If

            Return WebUtility.HtmlEncode(value.ToString())
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Turns a cell or label value into a Decimal; numeric types are converted directly and text
    ''' goes through several cultures, with 0 as the result whenever nothing parses.
    ''' </summary>
    Private Function ParseDecimalForMail(ByVal value As Object) As Decimal
        Try
            If value Is Nothing OrElse value Is DBNull.Value Then
                Return 0D
            End If

            ' Only these four numeric types skip the text path; any other type, such as Long, is
            ' parsed from its ToString output.
            If TypeOf value Is Decimal Then
                Return CDec(value)
            ElseIf TypeOf value Is Double Then
                Return Convert.ToDecimal(value)
            ElseIf TypeOf value Is Single Then
                Return Convert.ToDecimal(value)
            ElseIf TypeOf value Is Integer Then
                Return Convert.ToDecimal(value)
            End If

            Dim s As String = value.ToString().Trim()
            If String.IsNullOrWhiteSpace(s) Then Return 0D

            ' The manat sign is removed first, because none of the parse attempts below accept it.
            s = s.Replace("₼", "").Trim()

            Dim d As Decimal

            ' Azerbaijani formatting is tried first; it uses a comma as decimal separator, so
            ' "12,50 ₼" parses here as 12.50.
            Dim azCulture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CreateSpecificCulture("az")

            If Decimal.TryParse(s, Globalization.NumberStyles.Any, azCulture, d) Then Return d
            If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
            ' Falls back to treating a comma as a decimal point under the invariant culture, so
            ' "12,50" still parses when the current culture reads it differently.
            If Decimal.TryParse(s.Replace(",", "."), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            ' The last attempt turns dots into commas for the Azerbaijani culture; if all four
            ' attempts fail, the code falls through to return 0.
            If Decimal.TryParse(s.Replace(".", ","), Globalization.NumberStyles.Any, azCulture, d) Then Return d
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
        End Try

        Return 0D
    End Function

    ''' <summary>
    ''' Formats money for the mail with two decimals in Azerbaijani style, for example 12.5 becomes
    ''' "12,50"; unparseable values come out as "0,00" through ParseDecimalForMail.
    ''' </summary>
    Private Function MailMoney(ByVal value As Object) As String
        Try
            Dim azCulture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CreateSpecificCulture("az")
            Return ParseDecimalForMail(value).ToString("0.00", azCulture)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return "0,00"
        End Try
    End Function

    ''' <summary>
    ''' Formats quantities with up to three decimals and no trailing zeros, for example 2.500
    ''' becomes "2,5" and 3 becomes "3".
    ''' </summary>
    Private Function MailQty(ByVal value As Object) As String
        Try
            Dim azCulture As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CreateSpecificCulture("az")
            Return ParseDecimalForMail(value).ToString("0.###", azCulture)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch")
            Return "0"
        End Try
    End Function

End Class
