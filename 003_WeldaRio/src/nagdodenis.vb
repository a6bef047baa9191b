Imports System.Text

''' <summary>
''' Splits a sale total, read from the text of perakendesatis.LabelControl5, into cash, bank-card
''' and bonus amounts, then finishes the sale on the perakendesatis form. The on-screen digit keys
''' type into odenisspinedit, and the Nağd, Bank Kart and Bonus Kart buttons move that entry into
''' one of the three amount fields after checking it against the remaining balance. Each assignment
''' calls hesabla, which writes the sum into the hidden hesablaSpinEdit. Its change event recomputes
''' qaliqSpinEdit, whose own change event rewrites the finish button caption. The finish button
''' copies the three amounts back into perakendesatis and calls its save routine according to
''' IdcariSpinEdit and IdtipSpinEdit. Every path that ends the dialog records exactly one outcome
''' through MarkPaymentResult, and FormClosed logs a cancel when none was recorded.
''' </summary>
Public Class nagdodenis
    Public tip As String
    Public satisid As String
    Public i As Boolean = True
    Public c As Boolean = True
    Public kartno As String
    Public idkart As String = 0
    Public b As Boolean = True
    ''' <summary>
    ''' Set only by MarkPaymentResult. FormClosed reads it to decide whether the close still needs a
    ''' Cancelled record, which keeps an explicit outcome from being logged twice.
    ''' </summary>
    Private _paymentResultLogged As Boolean = False

    ''' <summary>
    ''' Formats a value for the log with two decimals, so 12.5 becomes "12.50". Nothing and DBNull
    ''' give "0.00". A value that cannot be converted, such as non-numeric label text, is returned
    ''' as its raw string, so the log line is still written.
    ''' </summary>
    Private Function MoneyText(ByVal value As Object) As String
        Try
            If value Is Nothing OrElse value Is DBNull.Value Then Return "0.00"
            Return Convert.ToDecimal(value).ToString("0.00")
        Catch
            Return Convert.ToString(value)
        End Try
    End Function

    ''' <summary>
    ''' Builds a multi-line key=value snapshot of every amount field, the perakendesatis state and
    ''' the fiscal provider settings. It writes the snapshot under the PAYMENT_WINDOW category.
    ''' Details is added only when it is not blank.
    ''' </summary>
    Private Sub LogPaymentWindow(ByVal actionName As String, Optional ByVal details As String = "")
        Try
            Dim sb As New StringBuilder()
            sb.AppendLine("Form=nagdodenis")
            sb.AppendLine("Action=" & actionName)
            sb.AppendLine("Time=" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff"))
            sb.AppendLine("SaleTotal=" & MoneyText(perakendesatis.LabelControl5.Text))
            sb.AppendLine("EnteredAmount=" & MoneyText(odenisspinedit.EditValue))
            sb.AppendLine("CashAmount=" & MoneyText(nagdspinedit.EditValue))
            sb.AppendLine("BankAmount=" & MoneyText(bankspinedit.EditValue))
            sb.AppendLine("BonusAmount=" & MoneyText(bonusspinedit.EditValue))
            sb.AppendLine("PaymentTotal=" & MoneyText(hesablaSpinEdit.EditValue))
            sb.AppendLine("RemainingAmount=" & MoneyText(qaliqSpinEdit.EditValue))
            sb.AppendLine("IdCari=" & Convert.ToString(perakendesatis.IdcariSpinEdit.EditValue))
            sb.AppendLine("IdTip=" & Convert.ToString(perakendesatis.IdtipSpinEdit.EditValue))
            sb.AppendLine("IdOdeme=" & Convert.ToString(perakendesatis.idodeme))
            sb.AppendLine("GridRowCount=" & perakendesatis.GridView1.RowCount.ToString())
            sb.AppendLine("CashPOS=" & My.Settings.cashpos.ToString())
            sb.AppendLine("WizarPOS=" & My.Settings.wizarpos.ToString())
            sb.AppendLine("DataPay=" & My.Settings.datapay.ToString())
            sb.AppendLine("Omnitech=" & My.Settings.omnitech.ToString())
            sb.AppendLine("NBA=" & My.Settings.nba.ToString())

            If Not String.IsNullOrWhiteSpace(details) Then
                sb.AppendLine("Details=" & details)
            End If

            PerakendeSatisLogger.Info("PAYMENT_WINDOW", sb.ToString())
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Mixed payment window log failed.")
        End Try
    End Sub

    ''' <summary>
    ''' The flag is set before logging, so the FormClosed handler that follows Close does not add a
    ''' second Cancelled record.
    ''' </summary>
    Private Sub MarkPaymentResult(ByVal actionName As String, Optional ByVal details As String = "")
        _paymentResultLogged = True
        LogPaymentWindow(actionName, details)
    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Rejects a mixed-payment return (IdtipSpinEdit 6, logged as a return) for customer 1 (logged
    ''' as the retail customer). The EditValue comparisons are late-bound against integers.
    ''' </summary>
    Sub perakendeyoxla()
        Try
            If perakendesatis.IdtipSpinEdit.EditValue = 6 Then
                If perakendesatis.IdcariSpinEdit.EditValue = 1 Then
                    ' The outcome is recorded before Close, so FormClosed sees the flag and does
                    ' not also log Cancelled.
                    MarkPaymentResult("ValidationFailed", "Reason=RetailReturnMixedPaymentBlocked")
                    MessageBox.Show("Pərakəndə müştəridən fərqli ödəniş ilə məhsul qaytarıla bilməz")
                    Close()
                Else

                End If
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "perakendeyoxla")

        End Try

    End Sub
    'Termal yaz ayarı ilk ilk yüklenir 
    Sub terminalayaryukle()
        Try
            ' Writes a Jet OLE DB connection string into the termalayar setting through the
            ' settings indexer. The indexer throws if no setting with that key is defined, and the
            ' Catch then shows the message.
            My.Settings("termalayar") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=terminal.mdb;"

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "terminalayaryukle")

            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub Hiseliodeme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The hidden editor only holds the running payment total. Its EditValueChanged still
            ' fires while hidden and keeps qaliqSpinEdit current.
            hesablaSpinEdit.Hide()
            odenisspinedit.SelectAll()
            LogPaymentWindow("Opened")
            perakendeyoxla()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Hiseliodeme_Load")

            MsgBox(ex.Message)

        End Try

    End Sub


    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "SimpleButton4_Click")

        End Try
    End Sub

    ''' <summary>
    ''' Each digit key focuses the entry editor before SendKeys. The keystroke therefore arrives at
    ''' the editor and passes through its n2 mask like typed input. Without the focus it would go to
    ''' the clicked button.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        odenisspinedit.Focus()
        SendKeys.Send("1")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        odenisspinedit.Focus()
        SendKeys.Send("2")

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        odenisspinedit.Focus()
        SendKeys.Send("3")

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        odenisspinedit.Focus()
        SendKeys.Send("4")

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        odenisspinedit.Focus()
        SendKeys.Send("5")

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        odenisspinedit.Focus()
        SendKeys.Send("6")

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        odenisspinedit.Focus()
        SendKeys.Send("7")

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        odenisspinedit.Focus()
        SendKeys.Send("8")

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        odenisspinedit.Focus()
        SendKeys.Send("9")

    End Sub

    ''' <summary>
    ''' Clears the entry and all three assigned amounts, then logs the cleared state.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        odenisspinedit.Focus()
        odenisspinedit.EditValue = 0
        nagdspinedit.EditValue = 0
        bankspinedit.EditValue = 0
        bonusspinedit.EditValue = 0
        hesabla()
        odenisspinedit.SelectAll()
        LogPaymentWindow("AmountsCleared", "Button=Clear")

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        odenisspinedit.Focus()
        SendKeys.Send("0")

    End Sub

    ''' <summary>
    ''' Sends a comma into the entry editor the same way the digit keys do.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        odenisspinedit.Focus()
        SendKeys.Send(",")


    End Sub

    ''' <summary>
    ''' Assigns the entered amount as cash. A zero entry does nothing. The cash field is replaced,
    ''' not added to. Example: total 50 and cash 20 give a remaining 30. Entering 30 as cash passes
    ''' the check, but cash becomes 30, the total becomes 30 and the remaining becomes 20.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Try

            Dim remainingBalance As Single
            ' The remaining balance is parsed from the displayed text into a Single. The entry, a
            ' Decimal EditValue, is then compared with it late-bound.
            remainingBalance = qaliqSpinEdit.Text

            If odenisspinedit.EditValue = 0 Then


            Else

                If odenisspinedit.EditValue > remainingBalance Then

                    ' The rejection message goes to LabelControl5 on this form and the entry is
                    ' reset to zero, but focus is not moved back.
                    LabelControl5.Text = "Ödənilən məbləğ maksimim " & CStr(remainingBalance) + " olmalıdır"
                    LogPaymentWindow("ValidationFailed", "Type=Cash; Reason=AmountGreaterThanRemaining")
                    odenisspinedit.EditValue = 0

                Else

                    LabelControl5.Text = ""
                    nagdspinedit.EditValue = odenisspinedit.EditValue
                    hesabla()
                    LogPaymentWindow("AmountAssigned", "Type=Cash")
                    odenisspinedit.EditValue = 0
                    odenisspinedit.Focus()
                    odenisspinedit.SelectAll()

                End If

            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Button13_Click")

            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Same check and assignment as the cash button, writing to bankspinedit instead.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        Try

            Dim remainingBalance As Single
            remainingBalance = qaliqSpinEdit.Text


            If odenisspinedit.EditValue = 0 Then


            Else

                If odenisspinedit.EditValue > remainingBalance Then

                    LabelControl5.Text = "Ödənilən məbləğ maksimim " & CStr(remainingBalance) + " olmalıdır"
                    LogPaymentWindow("ValidationFailed", "Type=Bank; Reason=AmountGreaterThanRemaining")
                    odenisspinedit.EditValue = 0

                Else

                    LabelControl5.Text = ""
                    bankspinedit.EditValue = odenisspinedit.EditValue
                    hesabla()
                    LogPaymentWindow("AmountAssigned", "Type=Bank")
                    odenisspinedit.EditValue = 0
                    odenisspinedit.Focus()
                    odenisspinedit.SelectAll()

                End If


            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Button14_Click")

            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Assigns the entered amount as bonus. The designer creates this button disabled, so this
    ''' handler runs only once the button has been enabled.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try

            Dim remainingBalance As Single
            remainingBalance = qaliqSpinEdit.Text

            If odenisspinedit.EditValue = 0 Then


            Else

                ' The customer's bonus balance on perakendesatis is checked before the remaining
                ' balance. An amount exceeding both therefore reports insufficient bonus in a
                ' message box rather than the maximum-amount text.
                If odenisspinedit.EditValue > perakendesatis.kartbonusTextEdit.EditValue Then

                    MessageBox.Show("Kifayət qədər bonus yoxdur")
                    LogPaymentWindow("ValidationFailed", "Type=Bonus; Reason=InsufficientBonus")
                    odenisspinedit.EditValue = 0
                    odenisspinedit.Focus()
                    odenisspinedit.SelectAll()

                Else

                    If odenisspinedit.EditValue > remainingBalance Then

                        LabelControl5.Text = "Ödənilən məbləğ maksimim " & CStr(remainingBalance) + " olmalıdır"
                        LogPaymentWindow("ValidationFailed", "Type=Bonus; Reason=AmountGreaterThanRemaining")
                        odenisspinedit.EditValue = 0

                    Else

                        LabelControl5.Text = ""
                        bonusspinedit.EditValue = odenisspinedit.EditValue
                        hesabla()
                        LogPaymentWindow("AmountAssigned", "Type=Bonus")
                        odenisspinedit.EditValue = 0
                        odenisspinedit.Focus()
                        odenisspinedit.SelectAll()

                    End If

                End If

            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Button15_Click")

            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Sums the three amount fields into hesablaSpinEdit. That assignment starts the chain that
    ''' recomputes the remaining balance and the finish button caption.
    ''' </summary>
    Public Sub hesabla()
        Try

            ' The EditValue objects are added late-bound. All three start as Decimal zero in the
            ' designer.
            hesablaSpinEdit.EditValue = nagdspinedit.EditValue + bonusspinedit.EditValue + bankspinedit.EditValue

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "hesabla")

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        Try
            MarkPaymentResult("Cancelled", "Button=Cancel")
            Close()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Button16_Click")

        End Try

    End Sub

    ''' <summary>
    ''' Remaining equals the sale total text minus the payment total. For example, 50.00 − (30 + 15
    ''' + 0) gives 5.00. If the label text cannot be converted to Decimal, the exception is logged
    ''' and qaliqSpinEdit keeps its old value.
    ''' </summary>
    Private Sub hesablaSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles hesablaSpinEdit.EditValueChanged

        Try

            qaliqSpinEdit.EditValue = (Convert.ToDecimal(perakendesatis.LabelControl5.Text) - hesablaSpinEdit.EditValue)

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "hesablaSpinEdit_EditValueChanged")

        End Try
    End Sub

    Private Sub qaliqSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles qaliqSpinEdit.EditValueChanged
        Try

            Dim ksd As String
            ' Text is used rather than EditValue, so the caption shows the value in the editor's
            ' "n" display format.
            ksd = qaliqSpinEdit.Text

            qaliqbutton.Text = "Satışı Bitir   Qalıq Ödəniş  " & (ksd)

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "qaliqSpinEdit_EditValueChanged")

        End Try


    End Sub
    ''' <summary>
    ''' Focus is set again here because during Load the form is not yet visible, so focusing the
    ''' editor there has no effect.
    ''' </summary>
    Private Sub nagdodenis_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            odenisspinedit.Focus()
            odenisspinedit.SelectAll()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_Shown")

        End Try
    End Sub

    Private Sub bankspinedit_EditValueChanged(sender As Object, e As EventArgs) Handles bankspinedit.EditValueChanged

    End Sub

    ''' <summary>
    ''' The Finally block runs on every close path, including validation failure, cancel, Escape and
    ''' completion. It always clears perakendesatis.TextEdit1 and recalculates its grid.
    ''' </summary>
    Private Sub nagdodenis_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            If Not _paymentResultLogged Then
                MarkPaymentResult("Cancelled", "CloseReason=" & e.CloseReason.ToString())
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_FormClosed")
        Finally
            perakendesatis.TextEdit1.Text = ""
            perakendesatis.TriggerGridViewCalculations()
        End Try
    End Sub


    ''' <summary>
    ''' KeyPreview is on in the designer, so Escape reaches this handler even while an editor has
    ''' focus.
    ''' </summary>
    Private Sub nagdodenis_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try

            If e.KeyCode = Keys.Escape Then
                MarkPaymentResult("Cancelled", "Key=Escape")
                Close()

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "nagdodenis_KeyDown")


        End Try

    End Sub
    ''' <summary>
    ''' Finishes the payment. For customer 1 the remaining balance must be exactly zero. Customers
    ''' above 1 are saved without that check. Sales (type 5) save through nbqaimeasaxla, or through
    ''' the fiscal call when a register is enabled; returns (type 6) save through nbiadesaxla.
    ''' </summary>
    Private Async Sub Button17_Click(sender As Object, e As EventArgs) Handles qaliqbutton.Click
        Dim remainingBalance As Single
        Dim flowLabel As String

        Try
            ' Read once at the start, so every branch below compares against the same remaining
            ' value.
            remainingBalance = qaliqSpinEdit.Text
            LogPaymentWindow("FinishClicked", "Button=OK")

            If perakendesatis.IdcariSpinEdit.EditValue = 1 Then
                If perakendesatis.IdtipSpinEdit.EditValue = 5 Then
                    If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                        ' The label comes from the provider name for FiscalRegisterProvider.None
                        ' and is used only in the log details.
                        flowLabel = FiscalRegisterSettings.ProviderName(FiscalRegisterProvider.None)
                        If remainingBalance = 0 Then
                            perakendesatis.bonusspinedit.EditValue = (bonusspinedit.EditValue)
                            perakendesatis.nagdSpinEdit.EditValue = (nagdspinedit.EditValue)
                            perakendesatis.bankSpinEdit.EditValue = (bankspinedit.EditValue)
                            ' With WizarPOS, the paid amount sent is only the cash part. Other
                            ' providers get the full sale total. For example, total 50 with cash
                            ' 30 and bank 20 sends 30 to WizarPOS and 50 otherwise.
                            If FiscalRegisterSettings.CurrentProvider() = FiscalRegisterProvider.WizarPOS Then
                                perakendesatis.odenenSpinEdit.EditValue = Convert.ToDecimal(perakendesatis.nagdSpinEdit.EditValue)
                            Else
                                perakendesatis.odenenSpinEdit.EditValue = Convert.ToDecimal(perakendesatis.LabelControl5.Text)
                            End If
                            ' The return is set to zero on this path because the remaining balance
                            ' has already been checked as zero.
                            perakendesatis.qaytarSpinEdit.EditValue = 0

                            perakendesatis.idodeme = 4
                            ' MarkPaymentResult and Close run only after the fiscal call
                            ' completes. An exception from it skips them and lands in the Catch,
                            ' which logs Error.
                            Await perakendesatis.ExecuteSelectedFiscalSaleAsync()
                            MarkPaymentResult("Completed", "Button=OK; Flow=" & flowLabel & "; QebzVar=True")
                            Close()
                        Else
                            LabelControl5.Text = "Pərakəndə müştəriyə nisiyə satış oluna bilməz"
                            LogPaymentWindow("ValidationFailed", "Reason=RetailCustomerDebtBlocked; Flow=" & flowLabel)

                        End If
                    Else
                        If remainingBalance = 0 Then


                            perakendesatis.bonusspinedit.EditValue = (bonusspinedit.EditValue)
                            perakendesatis.nagdSpinEdit.EditValue = (nagdspinedit.EditValue)
                            perakendesatis.bankSpinEdit.EditValue = (bankspinedit.EditValue)

                            perakendesatis.odenenSpinEdit.EditValue = Convert.ToDecimal(perakendesatis.LabelControl5.Text)



                            perakendesatis.idodeme = 4

                            perakendesatis.nbqaimeasaxla()
                            MarkPaymentResult("Completed", "Button=OK; Flow=LocalDB; QebzVar=True")
                            Close()


                        Else
                            LabelControl5.Text = "Pərakəndə müştəriyə nisiyə satış oluna bilməz"
                            LogPaymentWindow("ValidationFailed", "Reason=RetailCustomerDebtBlocked; Flow=LocalDB")

                        End If
                    End If


                Else
                    ' Customer 1 with a type other than 5 or 6 matches no branch, so the click
                    ' only produces the FinishClicked log.
                    If perakendesatis.IdtipSpinEdit.EditValue = 6 Then

                        If remainingBalance = 0 Then


                            perakendesatis.bonusspinedit.EditValue = (bonusspinedit.EditValue)
                            perakendesatis.nagdSpinEdit.EditValue = (nagdspinedit.EditValue)
                            perakendesatis.bankSpinEdit.EditValue = (bankspinedit.EditValue)

                            perakendesatis.odenenSpinEdit.EditValue = Convert.ToDecimal(perakendesatis.LabelControl5.Text)



                            perakendesatis.idodeme = 4
                            perakendesatis.nbiadesaxla()
                            MarkPaymentResult("Completed", "Button=OK; Flow=Return")
                            Close()

                        Else
                            LabelControl5.Text = "Pərakəndə müştəridən iadə ödənişi tam olunmalıdır"
                            LogPaymentWindow("ValidationFailed", "Reason=RetailReturnPaymentIncomplete")

                        End If
                    End If
                End If


            End If

            ' This check is separate from the block above, not an Else. For customer 1 it is
            ' false, so at most one save path runs per click.
            If perakendesatis.IdcariSpinEdit.EditValue > 1 Then
                If perakendesatis.IdtipSpinEdit.EditValue = 5 Then


                    perakendesatis.bonusspinedit.EditValue = (bonusspinedit.EditValue)
                    perakendesatis.nagdSpinEdit.EditValue = (nagdspinedit.EditValue)
                    perakendesatis.bankSpinEdit.EditValue = (bankspinedit.EditValue)

                    ' The paid amount is set to the full sale total even when the three amounts do
                    ' not add up to it, because remainingBalance is not checked for these customers.
                    perakendesatis.odenenSpinEdit.EditValue = Convert.ToDecimal(perakendesatis.LabelControl5.Text)


                    perakendesatis.idodeme = 4
                    perakendesatis.nbqaimeasaxla()
                    MarkPaymentResult("Completed", "Button=OK; Flow=CustomerSale")
                    Close()

                Else
                    If perakendesatis.IdtipSpinEdit.EditValue = 6 Then

                        perakendesatis.bonusspinedit.EditValue = (bonusspinedit.EditValue)
                        perakendesatis.nagdSpinEdit.EditValue = (nagdspinedit.EditValue)
                        perakendesatis.bankSpinEdit.EditValue = (bankspinedit.EditValue)

                        perakendesatis.odenenSpinEdit.EditValue = Convert.ToDecimal(perakendesatis.LabelControl5.Text)

                        perakendesatis.idodeme = 4
                        perakendesatis.nbiadesaxla()
                        MarkPaymentResult("Completed", "Button=OK; Flow=CustomerReturn")
                        Close()

                    End If


                End If

            End If


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "Button17_Click")

            ' The failure is recorded as the outcome and the form stays open, so FormClosed will
            ' not later log it as Cancelled.
            MarkPaymentResult("Error", "Button=OK; Message=" & ex.Message)

        End Try



    End Sub
End Class
