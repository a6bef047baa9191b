Imports WeldaRio.Cache
Imports System.Data.Odbc
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports System.Reflection
Imports System.Text
Imports DevExpress.XtraEditors
Imports WeldaRio.PerakendeSatisVerilenlerUI
Imports System.Globalization
Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the cash button caption from the saved interaction settings. When a shortcut is
    ''' configured, its display name is appended in brackets, for example "Nağd [F5]" if
    ''' ShortcutDisplayName returns "F5".
    ''' </summary>
    Private Sub UpdateSaleShortcutCaption()
        Try
            Dim settings As PerakendeSatisInteractionSettings = PerakendeSatisInteractionSettingsService.Load()
            ' The comparison ignores case, so "none" or "NONE" also leaves the caption without a
            ' shortcut.
            If String.Equals(settings.CashPaymentShortcut, "None", StringComparison.OrdinalIgnoreCase) Then
                nagdbutton.Text = "Nağd"
            Else
                nagdbutton.Text = "Nağd [" & PerakendeSatisInteractionSettingsService.ShortcutDisplayName(settings.CashPaymentShortcut) & "]"
            End If
        Catch ex As Exception
            ' A settings load or display-name failure is logged and falls back to the plain
            ' caption, so the button never keeps a stale shortcut label.
            PerakendeSatisLogger.Write(ex, "Nağd satış qısayol başlığı yenilənmədi.", "UpdateSaleShortcutCaption", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 465)
            nagdbutton.Text = "Nağd"
        End Try
    End Sub

    ''' <summary>
    ''' Opens cash payment as if the button were clicked, tagging the action with a
    ''' "Shortcut:&lt;name&gt;" source. It logs grid size and barcode input first so the trigger can
    ''' be traced.
    ''' </summary>
    Private Sub TriggerCashPaymentShortcut(shortcutId As String)
        Dim source As String = "Shortcut:" & PerakendeSatisInteractionSettingsService.ShortcutDisplayName(shortcutId)

        ' The source is stored before the click so it is available for the whole click. Code
        ' outside this method can read it.
        _pendingCashPaymentSource = source
        Try
            PerakendeSatisLogger.Info(
                "SALE_SHORTCUT_TRIGGERED",
                "Action=OpenCashPayment" & Environment.NewLine &
                "Source=" & source & Environment.NewLine &
                "ConfiguredShortcut=" & shortcutId & Environment.NewLine &
                "GridRowCount=" & GridView1.RowCount.ToString() & Environment.NewLine &
                "BarcodeInput=" & ShortLogText(TextEdit1.Text, 80) & Environment.NewLine &
                "DeviceNote=Windows keyboard message; physical keyboard and keyboard-wedge scanner cannot be distinguished")

            ' PerformClick runs the button's Click handlers before returning, so the Finally block
            ' below runs only after the payment click has finished.
            nagdbutton.PerformClick()
        Finally
            ' The field is cleared only if it still holds this call's source. If a different
            ' source was written during the click, that value is left in place.
            If String.Equals(_pendingCashPaymentSource, source, StringComparison.Ordinal) Then
                _pendingCashPaymentSource = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rounds to two places with midpoint away from zero, then formats with two decimals. For
    ''' example, 2.345 becomes "2.35" and 7 becomes "7.00". The decimal separator follows the
    ''' current culture.
    ''' </summary>
    Private Function MoneyText(value As Decimal) As String
        Return Math.Round(value, 2, MidpointRounding.AwayFromZero).ToString("0.00")
    End Function

    ''' <summary>
    ''' Converts a grid cell value to Decimal and never throws. Nothing and DBNull give 0. Numeric
    ''' types are converted directly. Anything else is parsed from its trimmed text, and text no
    ''' parse accepts gives 0.
    ''' </summary>
    Private Function DecimalFromObject(value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D

        Try
            ' Any exception in the direct conversions is caught below. For example, a Double that
            ' is NaN or too large for Decimal throws there and yields 0.
            If TypeOf value Is Decimal Then Return CDec(value)
            If TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Short Then Return Convert.ToDecimal(value)
            If TypeOf value Is Double OrElse TypeOf value Is Single Then Return Convert.ToDecimal(value)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "DecimalFromObject", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 527)
            Return 0D
        End Try

        ' Non-numeric types such as Boolean reach this point and are parsed as text. "True" fails
        ' every parse and returns 0.
        Dim raw As String = value.ToString().Trim()
        If raw = "" Then Return 0D

        Dim result As Decimal
        ' Three parses run in order: current culture, then invariant culture with commas turned
        ' into dots, then az-Latn-AZ with dots turned into commas. The first success wins, so the
        ' current culture decides ambiguous text.
        If Decimal.TryParse(raw, NumberStyles.Any, CultureInfo.CurrentCulture, result) Then Return result
        If Decimal.TryParse(raw.Replace(",", "."), NumberStyles.Any, CultureInfo.InvariantCulture, result) Then Return result
        If Decimal.TryParse(raw.Replace(".", ","), NumberStyles.Any, CultureInfo.GetCultureInfo("az-Latn-AZ"), result) Then Return result

        Return 0D
    End Function

    ''' <summary>
    ''' Reads a cell by column object and returns 0 if the read or the conversion fails.
    ''' </summary>
    Private Function GridDecimal(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn) As Decimal
        Try
            Return DecimalFromObject(GridView1.GetRowCellValue(rowHandle, column))
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "GridDecimal", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 546)
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Same as the column overload, but looks the cell up by field name.
    ''' </summary>
    Private Function GridDecimal(rowHandle As Integer, fieldName As String) As Decimal
        Try
            Return DecimalFromObject(GridView1.GetRowCellValue(rowHandle, fieldName))
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "GridDecimal", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 555)
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Decides whether a row handle is a real product line. The handle must be a data row whose
    ''' backing DataRow is neither deleted nor detached, and it must have a non-blank product name
    ''' or barcode. A row that only has a quantity or price is ignored.
    ''' </summary>
    Private Function IsRealSaleRow(rowHandle As Integer) As Boolean
        Try
            ' Negative handles, such as the new-item row or group rows, and any handle that is not
            ' a data row are rejected first.
            If rowHandle < 0 OrElse Not GridView1.IsDataRow(rowHandle) Then Return False

            Dim rowView = TryCast(GridView1.GetRow(rowHandle), DataRowView)
            If rowView IsNot Nothing Then
                If rowView.Row Is Nothing Then Return False
                ' Only DataRowView-backed rows get this state check. Other row objects skip it and
                ' are judged by the cell texts alone.
                If rowView.Row.RowState = DataRowState.Deleted OrElse rowView.Row.RowState = DataRowState.Detached Then Return False
            End If

            Dim productName As String = Convert.ToString(GridView1.GetRowCellValue(rowHandle, colMehsulad)).Trim()
            Dim barcode As String = Convert.ToString(GridView1.GetRowCellValue(rowHandle, colbarkod)).Trim()
            ' Convert.ToString turns Nothing and DBNull into an empty string, so Trim is safe for
            ' empty cells.
            Return productName <> "" OrElse barcode <> ""
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "IsRealSaleRow", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 578)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Collects real sale rows in visible order. Each visible index is mapped to its row handle, so
    ''' the list follows the grid's current sort and filter, and rows hidden by a filter are left
    ''' out.
    ''' </summary>
    Private Function SaleRowHandles() As List(Of Integer)
        Dim rows As New List(Of Integer)()

        For i As Integer = 0 To GridView1.RowCount - 1
            Dim rowHandle As Integer = GridView1.GetVisibleRowHandle(i)
            If IsRealSaleRow(rowHandle) Then rows.Add(rowHandle)
        Next

        Return rows
    End Function

    ''' <summary>
    ''' Computes one line's money values from its cells. Discount is clamped to 0–100 and VAT is
    ''' floored at 0. Example: quantity 2, price 10, discount 15%, VAT 18% give gross 20.00, net
    ''' unit 8.5000, payable 17.00, discount 3.00, VAT 17 − 17/1.18 = 2.59.
    ''' </summary>
    Private Function CalculateSaleRowAmounts(rowHandle As Integer) As SaleRowAmounts
        Dim amounts As New SaleRowAmounts()
        amounts.Quantity = GridDecimal(rowHandle, colmiqdar)
        amounts.UnitPrice = GridDecimal(rowHandle, colqiymet)
        amounts.DiscountPercent = Math.Max(0D, Math.Min(100D, GridDecimal(rowHandle, colendirimfaiz)))
        amounts.VatPercent = Math.Max(0D, GridDecimal(rowHandle, coledv))

        amounts.GrossTotal = Math.Round(amounts.Quantity * amounts.UnitPrice, 2, MidpointRounding.AwayFromZero)
        ' The net unit price keeps four decimals, so the discount is not rounded away before it is
        ' multiplied by the quantity.
        amounts.NetUnitPrice = Math.Round(amounts.UnitPrice * (100D - amounts.DiscountPercent) / 100D, 4, MidpointRounding.AwayFromZero)
        ' ApplySatisKampaniyaPrice runs after the net price is known. If it leaves
        ' HasExactPayableTotal set, the next line uses ExactPayableTotal instead of quantity × net
        ' unit price.
        ApplySatisKampaniyaPrice(rowHandle, amounts)
        amounts.PayableTotal = If(amounts.HasExactPayableTotal, Math.Round(amounts.ExactPayableTotal, 2, MidpointRounding.AwayFromZero), Math.Round(amounts.Quantity * amounts.NetUnitPrice, 2, MidpointRounding.AwayFromZero))
        ' The discount is gross minus payable, floored at 0. A campaign payable above gross
        ' therefore shows no discount rather than a negative one.
        amounts.DiscountTotal = Math.Max(0D, Math.Round(amounts.GrossTotal - amounts.PayableTotal, 2, MidpointRounding.AwayFromZero))

        ' VAT is treated as already included in the payable amount and is extracted from it. Lines
        ' with zero VAT or zero payable keep a VatTotal of 0.
        If amounts.VatPercent > 0D AndAlso amounts.PayableTotal <> 0D Then
            amounts.VatTotal = Math.Round(amounts.PayableTotal - (amounts.PayableTotal / (1D + (amounts.VatPercent / 100D))), 2, MidpointRounding.AwayFromZero)
        End If

        Return amounts
    End Function

    ''' <summary>
    ''' Sums the already-rounded amounts of every real sale row, then rounds the sums again. It also
    ''' counts the lines and adds up their quantities. An empty grid gives all zeros.
    ''' </summary>
    Private Function CalculateSaleTotals() As SaleTotals
        Dim totals As New SaleTotals()

        For Each rowHandle In SaleRowHandles()
            Dim amounts = CalculateSaleRowAmounts(rowHandle)
            totals.GrossTotal += amounts.GrossTotal
            totals.DiscountTotal += amounts.DiscountTotal
            totals.VatTotal += amounts.VatTotal
            totals.PayableTotal += amounts.PayableTotal
            totals.QuantityTotal += amounts.Quantity
            totals.ProductCount += 1
        Next

        totals.GrossTotal = Math.Round(totals.GrossTotal, 2, MidpointRounding.AwayFromZero)
        totals.DiscountTotal = Math.Round(totals.DiscountTotal, 2, MidpointRounding.AwayFromZero)
        totals.VatTotal = Math.Round(totals.VatTotal, 2, MidpointRounding.AwayFromZero)
        ' The payable total and the quantity keep three places here, while the other totals keep
        ' two. MoneyText later displays the payable with two.
        totals.PayableTotal = Math.Round(totals.PayableTotal, 3, MidpointRounding.AwayFromZero)
        totals.QuantityTotal = Math.Round(totals.QuantityTotal, 3, MidpointRounding.AwayFromZero)

        Return totals
    End Function

    ''' <summary>
    ''' Pushes any in-progress cell edit into the data source so the totals see it. Posting, ending
    ''' the row edit and closing the editor each have their own Try, so a failure in one step still
    ''' lets the next step run.
    ''' </summary>
    Private Sub CommitGridEditor()
        Try
            ' PostEditor runs only when an editor is open, and it runs before CloseEditor so a
            ' value that is typed but not yet posted is written first.
            If GridView1.ActiveEditor IsNot Nothing Then
                GridView1.PostEditor()
            End If
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "CommitGridEditor", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 655)
        End Try

        Try
            GridView1.UpdateCurrentRow()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "CommitGridEditor", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 661)
        End Try

        Try
            GridView1.CloseEditor()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "CommitGridEditor", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 667)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the totals and writes gross, discount, VAT and payable to the four labels. It
    ''' caches the payable total and passes the totals to UpdateLabels. Pass False when the caller
    ''' has already committed the editor.
    ''' </summary>
    Private Sub SyncSaleTotals(Optional commitEditor As Boolean = True)
        ' A nested call, for example one raised by grid events during the commit, returns without
        ' doing anything and does not update _lastKnownSaleTotal.
        If _isSyncingTotals Then Exit Sub

        Try
            _isSyncingTotals = True
            If commitEditor Then CommitGridEditor()

            Dim totals As SaleTotals = CalculateSaleTotals()

            LabelControl2.Text = MoneyText(totals.GrossTotal)
            LabelControl4.Text = MoneyText(totals.DiscountTotal)
            LabelControl7.Text = MoneyText(totals.VatTotal)
            LabelControl5.Text = MoneyText(totals.PayableTotal)
            ' The cached total is updated only when the whole calculation succeeds. On an
            ' exception it keeps its earlier value.
            _lastKnownSaleTotal = totals.PayableTotal

            UpdateLabels(totals)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SyncSaleTotals", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 692)
            MsgBox(ex.StackTrace & "    XƏTA 2796")
        Finally
            ' The guard is reset in Finally, so an exception cannot leave later syncs blocked.
            _isSyncingTotals = False
        End Try
    End Sub

    ''' <summary>
    ''' Returns the payable total after a fresh sync. If a sync is already running, the nested call
    ''' does nothing and the previously cached value is returned.
    ''' </summary>
    Private Function SyncedPayableTotal() As Decimal
        SyncSaleTotals()
        Return _lastKnownSaleTotal
    End Function

    ''' <summary>
    ''' Commits the editor, refreshes the changed row and the whole view, then syncs the totals.
    ''' SyncSaleTotals(False) is used so the editor is not committed a second time.
    ''' </summary>
    Private Sub RefreshSaleRowAndTotals(rowHandle As Integer)
        Try
            CommitGridEditor()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "RefreshSaleRowAndTotals", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 708)
        End Try

        Try
            GridView1.RefreshRow(rowHandle)
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "RefreshSaleRowAndTotals", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 714)
        End Try

        Try
            GridView1.RefreshData()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "RefreshSaleRowAndTotals", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 720)
        End Try

        SyncSaleTotals(False)
    End Sub

    ''' <summary>
    ''' Flattens carriage returns and line feeds into spaces and trims the text for one-line log
    ''' fields. Text longer than maxLength is cut and gets "..." appended, so 100 characters with
    ''' maxLength 80 become 83.
    ''' </summary>
    Private Function ShortLogText(value As Object, Optional maxLength As Integer = 120) As String
        Dim text As String = Convert.ToString(value)
        If text Is Nothing Then Return ""

        text = text.Replace(ControlChars.Cr, " ").Replace(ControlChars.Lf, " ").Trim()
        If text.Length > maxLength Then
            Return text.Substring(0, maxLength) & "..."
        End If

        Return text
    End Function

    ''' <summary>
    ''' Builds a one-line description of the focused product row for logs: barcode, name, quantity
    ''' in "0.###" form (2.5 prints as "2.5") and price with two decimals. A focused row that is not
    ''' a real sale row gives "FocusedRow=none".
    ''' </summary>
    Private Function FocusedSaleRowLogText() As String
        Try
            Dim rowHandle As Integer = GridView1.FocusedRowHandle
            If Not IsRealSaleRow(rowHandle) Then Return "FocusedRow=none"

            Return "FocusedRow=" & rowHandle.ToString() &
                "; Barkod=" & ShortLogText(GridView1.GetRowCellValue(rowHandle, colbarkod), 80) &
                "; Mal=" & ShortLogText(GridView1.GetRowCellValue(rowHandle, colMehsulad), 120) &
                "; Qty=" & DecimalFromObject(GridView1.GetRowCellValue(rowHandle, colmiqdar)).ToString("0.###") &
                "; Price=" & MoneyText(DecimalFromObject(GridView1.GetRowCellValue(rowHandle, colqiymet)))
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Focused sale row log text failed.", "FocusedSaleRowLogText", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 745)
            Return "FocusedRow=error"
        End Try
    End Function

    ''' <summary>
    ''' Writes one SALE_ACTION log entry with the time, trace id, user, receipt number and the
    ''' focused row. With includeTotals set, the totals are recalculated from the grid without
    ''' committing the editor. Otherwise the row count and the cached payable total are logged.
    ''' </summary>
    Private Sub LogSaleAction(actionName As String, Optional details As String = "", Optional includeTotals As Boolean = False)
        Try
            Dim sb As New StringBuilder()
            sb.AppendLine("Action: " & actionName)
            sb.AppendLine("Time: " & Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"))
            sb.AppendLine("TraceId: " & ActiveSaleTraceIdText())
            sb.AppendLine("UserId: " & Convert.ToString(giris.istifadeciid))
            sb.AppendLine("QebzNo: " & CurrentQaimeText("nomre"))
            sb.AppendLine(FocusedSaleRowLogText())

            If includeTotals Then
                Dim totals = CalculateSaleTotals()
                sb.AppendLine("Totals: Rows=" & totals.ProductCount.ToString() & "; Qty=" & totals.QuantityTotal.ToString("0.###") & "; Payable=" & MoneyText(totals.PayableTotal))
            Else
                sb.AppendLine("State: GridRowCount=" & GridView1.RowCount.ToString() & "; LastPayable=" & MoneyText(_lastKnownSaleTotal))
            End If

            If Not String.IsNullOrWhiteSpace(details) Then
                sb.AppendLine("Details: " & details)
            End If

            PerakendeSatisLogger.Info("SALE_ACTION", sb.ToString())
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Sale action log failed.", "LogSaleAction", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 776)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a field from a binding source's current item as text and returns "" on any failure.
    ''' DataRowView items are read by column name when that column exists. Other items are read by
    ''' reflection, and a missing property throws and is caught, returning "".
    ''' </summary>
    Private Function BindingFieldText(source As BindingSource, fieldName As String) As String
        Try
            If source Is Nothing OrElse source.Current Is Nothing Then Return ""

            Dim rowView = TryCast(source.Current, DataRowView)
            If rowView IsNot Nothing Then
                If rowView.Row.Table.Columns.Contains(fieldName) Then
                    Return Convert.ToString(rowView(fieldName))
                End If
                Return ""
            End If

            Return Convert.ToString(source.Current.GetType().GetProperty(fieldName).GetValue(source.Current))
        Catch
            Return ""
        End Try
    End Function

    Private Function BooleanState(value As Boolean) As String
        Return If(value, "aktiv", "passiv")
    End Function

    ''' <summary>
    ''' Lists the database server, database name and user id from the connection string. The
    ''' password is not included. A connection string that cannot be parsed gives an error line
    ''' instead of throwing.
    ''' </summary>
    Private Function ConnectionEnvironmentText() As String
        Try
            Dim builder As New SqlConnectionStringBuilder(My.Settings.datamagazaConnectionString)
            Return "DbServer=" & builder.DataSource & Environment.NewLine &
                "DbName=" & builder.InitialCatalog & Environment.NewLine &
                "DbUser=" & builder.UserID
        Catch ex As Exception
            Return "DbConnectionParseError=" & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Writes one APP_START_ENVIRONMENT entry with the application, machine, connection, login,
    ''' terminal, device and logging settings, plus the sale interaction settings.
    ''' </summary>
    Private Sub LogStartupEnvironment()
        If _startupEnvironmentLogged Then Exit Sub
        ' The flag is set before the Try, so a failed attempt is not retried on later calls.
        _startupEnvironmentLogged = True

        Try
            Dim sb As New StringBuilder()
            sb.AppendLine("AppVersion=" & Application.ProductVersion)
            sb.AppendLine("Machine=" & Environment.MachineName)
            sb.AppendLine("WindowsUser=" & Environment.UserName)
            sb.AppendLine(ConnectionEnvironmentText())
            sb.AppendLine("LoginUserId=" & Convert.ToString(giris.istifadeciid))
            sb.AppendLine("LoginUserName=" & Convert.ToString(giris.istifadeci))
            sb.AppendLine("KassaId=" & BindingFieldText(TerminalayarBindingSource, "idkassa"))
            sb.AppendLine("KassaAd=" & BindingFieldText(TerminalayarBindingSource, "kassaad"))
            sb.AppendLine("AmbarId=" & BindingFieldText(TerminalayarBindingSource, "idambar"))
            sb.AppendLine("FerqliOdeme=" & BindingFieldText(AyarBindingSource, "ferqliodemeaktiv"))
            sb.AppendLine("QebzCixsin=" & BindingFieldText(TerminalayarBindingSource, "qebzcixsin"))
            sb.AppendLine("QaligiOlmayanMehsulSatilmasin=" & BooleanState(QaligiOlmayanMehsulSatilmasin()))
            sb.AppendLine("SatisdaMiqdarQaligiGorunsun=" & BooleanState(SatisdaMiqdarQaligiGorunsun()))
            sb.AppendLine("CashPOS=" & BooleanState(My.Settings.cashpos))
            sb.AppendLine("WizarPOS=" & BooleanState(My.Settings.wizarpos))
            sb.AppendLine("DataPay=" & BooleanState(My.Settings.datapay))
            sb.AppendLine("Omnitech=" & BooleanState(My.Settings.omnitech))
            sb.AppendLine("NBA=" & BooleanState(My.Settings.nba))
            sb.AppendLine("BarkodOxuyucu=" & BooleanState(My.Settings.barkodoxuyucu))
            sb.AppendLine("SatisSiyahiBoyuk=" & BooleanState(My.Settings.satissiyahiboyuk))
            sb.AppendLine("QeydPenceresi=" & BooleanState(My.Settings.qeydaktiv))
            sb.AppendLine("LogEnabled=" & BooleanState(My.Settings.perakendeLogEnabled))
            sb.AppendLine("LogEmailEnabled=" & BooleanState(My.Settings.perakendeLogEmailEnabled))
            sb.AppendLine("LogEmailTo=" & My.Settings.perakendeLogEmailTo)
            sb.AppendLine("LogEmailIntervalHours=" & My.Settings.perakendeLogEmailIntervalHours.ToString())
            sb.AppendLine("LogRetentionDays=" & My.Settings.perakendeLogRetentionDays.ToString())
            sb.AppendLine("LogFolder=" & PerakendeSatisLogger.LogFolderPath)
            sb.AppendLine("SaleInteraction=" & PerakendeSatisInteractionSettingsService.Describe(PerakendeSatisInteractionSettingsService.Load()))
            PerakendeSatisLogger.Info("APP_START_ENVIRONMENT", sb.ToString())
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "App start environment log failed.", "LogStartupEnvironment", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 854)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only for the listed control keys: Enter, plus, minus, space, F1–F12, Insert,
    ''' the arrow keys, Escape and the numpad multiply key. Letters and digits return False.
    ''' </summary>
    Private Function IsImportantSaleKey(keyCode As Keys) As Boolean
        Select Case keyCode
            Case Keys.Enter, Keys.Add, Keys.Oemplus, Keys.Subtract, Keys.OemMinus, Keys.Space,
                 Keys.F1, Keys.F2, Keys.F3, Keys.F4, Keys.F5, Keys.F6, Keys.F7, Keys.F8, Keys.F9, Keys.F10, Keys.F11, Keys.F12,
                 Keys.Insert, Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Escape, Keys.Multiply
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Writes a decimal into one cell of the focused row, logs the old and new values, then
    ''' refreshes that row and the totals. It does not check whether the focused row is a real sale
    ''' row.
    ''' </summary>
    Private Sub SetFocusedSaleCellValue(fieldName As String, value As Decimal)
        ' Nothing happens when the grid is empty or the focus is on a negative handle, such as the
        ' new-item row.
        If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim rowHandle As Integer = GridView1.FocusedRowHandle
        ' The old value is read before the write so the log shows the change. An empty or
        ' unparsable cell is logged as 0.
        Dim oldValue As Decimal = DecimalFromObject(GridView1.GetRowCellValue(rowHandle, fieldName))
        LogSaleAction("Set focused sale cell", "Field=" & fieldName & "; Old=" & oldValue.ToString("0.###") & "; New=" & value.ToString("0.###"))

        GridView1.SetFocusedRowCellValue(fieldName, value)
        RefreshSaleRowAndTotals(rowHandle)
    End Sub

    ''' <summary>
    ''' Zero or negative quantities are silently ignored.
    ''' </summary>
    Public Sub SetFocusedSaleQuantity(quantity As Decimal)
        If quantity <= 0D Then Exit Sub
        SetFocusedSaleCellValue("miqdar", quantity)
    End Sub

    ''' <summary>
    ''' Zero or negative prices are silently ignored.
    ''' </summary>
    Public Sub SetFocusedSalePrice(price As Decimal)
        If price <= 0D Then Exit Sub
        SetFocusedSaleCellValue("qiymet", price)
    End Sub

    ''' <summary>
    ''' The discount is clamped to 0–100 before it is written, so 120 becomes 100 and −5 becomes 0.
    ''' </summary>
    Public Sub SetFocusedSaleDiscountPercent(discountPercent As Decimal)
        SetFocusedSaleCellValue("endirimfaiz", Math.Max(0D, Math.Min(100D, discountPercent)))
    End Sub

    ''' <summary>
    ''' Sets the same clamped discount on every real sale row, logs it once, then does a single
    ''' refresh and totals sync instead of one per row.
    ''' </summary>
    Public Sub SetDiscountPercentForAllSaleRows(discountPercent As Decimal)
        Dim safeDiscount As Decimal = Math.Max(0D, Math.Min(100D, discountPercent))

        For Each rowHandle As Integer In SaleRowHandles()
            GridView1.SetRowCellValue(rowHandle, "endirimfaiz", safeDiscount)
        Next

        LogSaleAction("Set discount percent for all rows", "DiscountPercent=" & safeDiscount.ToString("0.##"))
        ' The focused handle is passed even if it is negative. RefreshSaleRowAndTotals catches a
        ' failed row refresh, and the data refresh and totals sync still run.
        RefreshSaleRowAndTotals(GridView1.FocusedRowHandle)
    End Sub

End Class
