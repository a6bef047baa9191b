Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports Microsoft.SqlServer
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Filtering

Imports DevExpress.XtraSplashScreen
Imports System.Net.WebRequestMethods
Imports QRCoder
Imports FastReport.Data
Imports System.Net.Http
Imports System.Text.Json

Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting.Export.Pdf
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraLayout
Imports ZeroMQ
Imports DevExpress.Utils.Win.Hook

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form



    Async Function Cashposiadesaxla() As Task
        ' The error text is kept here and shown only after the Finally block has closed the wait
        ' form.
        Dim xetaMesaji As String = Nothing
        ' The wait form stays up for the whole exchange with the register and is closed in the
        ' Finally block, so it also closes when the request or the saving fails.
        SplashScreenManager.ShowForm(Me, GetType(WaitForm2), True, True, False)
        Try
        ' Totals are synced before any row or payment amount is read, so the rows and the cash and
        ' card amounts sent below come from the synced state.
        SyncSaleTotals(True)
        Dim ip As String = NbaayarBindingSource.Current("ip")
        Dim port As String = NbaayarBindingSource.Current("port")


        ' Each sale row becomes one register item; the line sum is price times quantity, rounded
        ' to 2 decimals away from zero, so 2.345 × 1 is sent as 2.35 rather than 2.34.
        Dim items As New List(Of items)

        For Each rowi In SaleRowHandles()
            Dim kodu = GridView1.GetRowCellValue(rowi, colbarkod)
            Dim name = GridView1.GetRowCellValue(rowi, colMehsulad)
            Dim price = GridView1.GetRowCellValue(rowi, GridColumn15)
            Dim qntt = GridView1.GetRowCellValue(rowi, colmiqdar)
            Dim acxz = GridView1.GetRowCellValue(rowi, colvattype)

            items.Add(New items() With {
                .Code = kodu,
                .Name = name,
                .salePrice = price,
                .Quantity = qntt,
                .vatType = acxz,
                .sum = Math.Round(CDec(price) * CDec(qntt), 2, MidpointRounding.AwayFromZero)
            })
        Next
            ' The refund points back to the original sale through documentid, and the card and
            ' cash amounts come from the payment spin edits that SyncSaleTotals ran before.
            Dim requestData As New CashRegisterCommand(Of MoneyBackParameters)("moneyBack", ip, port, False) With {
                .Data = New MoneyBackParameters() With {
                    .AccessToken = token,
                    .DocType = "moneyBack",
                    .parentDocumentId = documentid,
                    .cashierName = giris.IstifadecilerBindingSource.Current("istifadeci"),
                    .clientName = "Müştəri",
                    .isManual = True,
                    .Currency = "azn",
                    .bonusPayment = 0,
                    .cardPayment = bankSpinEdit.EditValue,
                    .cashPayment = nagdSpinEdit.EditValue,
                    .clientBonusCardNumber = "",
                    .clientEarnedBonus = 0,
                    .clientTotalBonus = 0,
                    .Items = items
                }
            }
            Dim cashRegisterResponse = Await requestData.ExecuteAsync(Of SaleResponseData)(10)
            ' The response is added to the sales list, and its document fields are copied into the
            ' text boxes before cashposqaimeasaxla runs.
            sales.Add(cashRegisterResponse.Data)
            document_idTextBox.Text = cashRegisterResponse.Data.document_id
            document_numberTextBox.Text = cashRegisterResponse.Data.document_number
            shift_document_numberTextBox.Text = cashRegisterResponse.Data.shift_document_number
            short_document_idTextBox.Text = cashRegisterResponse.Data.short_document_id


            cashposqaimeasaxla()
            ' The retail movement and invoice tables are cleared only after the receipt was sent
            ' and saved, and then yeni() resets the window.
            Setperakende.Perakendemalhereket.Clear()
            Setsatisqaime.Qaimeler.Clear()


            yeni()
            ' A List(Of T) raises no change events, so the data source is set to Nothing and back
            ' again to make the bound controls show the new entry.
            SaleResponseDataBindingSource.DataSource = Nothing
            SaleResponseDataBindingSource.DataSource = sales
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            xetaMesaji = ex.Message


        Finally
            SplashScreenManager.CloseForm(False)


        End Try
        If Not String.IsNullOrEmpty(xetaMesaji) Then
            DevExpress.XtraEditors.XtraMessageBox.Show(xetaMesaji, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Function

    Private Async Sub nagdbutton_Click(sender As Object, e As EventArgs) Handles nagdbutton.Click
        ' The pending source is read once and reset, so a later click cannot reuse it; with no
        ' source it counts as "ButtonOrTouch".
        Dim paymentSource = _pendingCashPaymentSource
        _pendingCashPaymentSource = Nothing
        If String.IsNullOrWhiteSpace(paymentSource) Then
            paymentSource = "ButtonOrTouch"
        End If
        ' If the operation cannot begin, the method returns before the Try, so EndSaleOperation
        ' runs only for an operation that really began.
        If Not TryBeginSaleOperation("Cash payment button; Source=" & paymentSource) Then Return
        ' Each click gets a new 32-character hex trace id, passed to the payment dialog and
        ' cleared in Finally.
        _activeSaleTraceId = Guid.NewGuid().ToString("N")

        Try


            LogSaleAction("Cash payment button clicked", "Source=" & paymentSource, True)

            ' Returning here for an unready campaign still runs the Finally block, which ends the
            ' operation.
            If IdtipSpinEdit.EditValue = 5 AndAlso Not Await EnsureSatisKampaniyaReadyAsync(True) Then
                Return
            End If

            ' The payable total is worked out once and used for the cash field, the dialog amounts
            ' and the refund amounts.
            Dim total = SyncedPayableTotal()
            nagdSpinEdit.EditValue = total

            ' A single item priced at zero blocks both sales and refunds until a price is set.
            If HasZeroPricedSaleItem() Then
                CustomMessageError.Show("Satış qiyməti 0 olan məhsullar sistemdə qeydə alınıb. Satışa davam etmək üçün əvvəlcə bu məhsullara qiymət təyin edin.")
                Return
            End If

            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else

                ' Only types 5 and 6 are handled; any other type leaves this branch without doing
                ' anything.
                If IdtipSpinEdit.EditValue = 5 Then

                    idodeme = 1
                    Dim maxod As Decimal = total

                    nbaodenis.satismeblegiSpinEdit.EditValue = total

                    ' The tendered amount is the number in TextEdit1 only when it is above the
                    ' total; with a total of 12.40, "20" gives 20, while "10" or text that is not
                    ' a number gives 12.40.
                    Dim custpay As Decimal
                    If Decimal.TryParse(TextEdit1.Text, custpay) Then
                        If custpay > 0 AndAlso custpay > maxod Then
                            nbaodenis.odenlicekmeblegspinedit.EditValue = custpay
                        Else
                            nbaodenis.odenlicekmeblegspinedit.EditValue = maxod
                        End If
                    Else
                        nbaodenis.odenlicekmeblegspinedit.EditValue = maxod
                    End If


                    nbaodenis.PaymentTraceId = _activeSaleTraceId
                    nbaodenis.LaunchSource = paymentSource
                    LogSaleAction("Cash payment window opening", "Source=" & paymentSource & "; InteractionSettings=" & PerakendeSatisInteractionSettingsService.Describe(PerakendeSatisInteractionSettingsService.Load()), True)
                    ' The dialog is modal, so the closing log line and the Dispose run only after
                    ' the user closes it.
                    nbaodenis.ShowDialog()
                    LogSaleAction("Cash payment window closed", "Source=" & paymentSource, True)
                    nbaodenis.Dispose()
                ElseIf IdtipSpinEdit.EditValue = 6 Then ' qaytarma

                    ' Both refund paths set the same payment amounts; with the fiscal register on,
                    ' a failed return is logged only and no message is shown from here.
                    If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                        idodeme = 1
                        ApplyPaymentAmounts(total, 0, total, 0, 0)
                        Try
                            Await ExecuteSelectedFiscalReturnAsync()
                        Catch ex As Exception
                            PerakendeSatisLogger.Write(ex, FiscalRegisterSettings.ProviderName(FiscalRegisterProvider.None) & " nağd qaytarma dayandı.")
                        End Try
                    Else
                        idodeme = 1
                        ApplyPaymentAmounts(total, 0, total, 0, 0)
                        nbiadesaxla()
                    End If

                End If
            End If


        Catch ex As Exception
            ' Any other failure is logged and shown together with the code 3004.
            PerakendeSatisLogger.Write(ex)
            MsgBox(ex.Message & "    XƏTA 3004")
        Finally
            EndSaleOperation()
            _activeSaleTraceId = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the cash button, this handler starts no sale operation and creates no trace id.
    ''' </summary>
    Private Async Sub ferqliButton_Click(sender As Object, e As EventArgs) Handles ferqliButton.Click
        Try
            LogSaleAction("Mixed payment button clicked", "", False)

            If IdtipSpinEdit.EditValue = 5 AndAlso Not Await EnsureSatisKampaniyaReadyAsync(True) Then
                Return
            End If

            Dim total = SyncedPayableTotal()

            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            Else

                ' For a sale, the remaining field of the split-payment dialog starts at the full
                ' total.
                If IdtipSpinEdit.EditValue = 5 Then
                    nagdodenis.qaliqSpinEdit.EditValue = total
                Else

                End If
                ' Button15 is enabled here when the category is not 0 and is never disabled in
                ' this handler.
                If idkatSpinEdit.EditValue = 0 Then

                Else
                    nagdodenis.Button15.Enabled = True
                End If


                If GridView1.RowCount = 0 Then

                Else
                    ' The input box is cleared and focused before the modal dialog opens, and
                    ' again after it closes.
                    TextEdit1.Text = ""
                    TextEdit1.Focus()
                    nagdodenis.ShowDialog()
                    nagdodenis.Dispose()
                End If
                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If


        Catch ex As Exception
            ' Errors here are logged and swallowed, and no message reaches the user.
            PerakendeSatisLogger.Write(ex)
            Return
        End Try
    End Sub
End Class
