Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Runtime.CompilerServices
Imports KvdParlammentLibrary2
Imports System.Reflection.Emit
Imports System.Linq.Expressions
Imports System.Runtime.InteropServices

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    Public Async Function wizarpos_sale() As Task(Of KasSaleResponse)

        Dim loadingForm As LoadingForm = Nothing
        Try
            ' Input is disabled for the whole register round trip and turned back on only in the
            ' inner Finally, which runs on success, rethrow or error.
            Me.Enabled = False
            loadingForm = New LoadingForm()
            loadingForm.Show()
            Try
                ' Runs before any row or label is read, so the amounts sent and later stored are
                ' the ones it leaves on the form.
                SyncSaleTotals(True)
                Dim ip As String = NbaayarBindingSource.Current("ip").ToString()
                ' A non-numeric port makes Integer.Parse throw a FormatException, which ends in
                ' the general handler below and is shown as a sale error.
                Dim port As Integer = Integer.Parse(NbaayarBindingSource.Current("port").ToString())
                Dim userPin As String = NbaayarBindingSource.Current("userpin").ToString()
                Dim cashRegister As wizarpos_cashregister = wizarpos_cashregister.GetInstance(ip, port, userPin)

                ' Prepare the sale items
                Dim items As List(Of KasSaleItem) = New List(Of KasSaleItem)()
                ' Each handle is read column by column from GridView1, and CalculateSaleRowAmounts
                ' supplies the net unit price, quantity and payable total for that row.
                For Each rowHandle As Integer In SaleRowHandles()
                    Dim itemCode As String = GridView1.GetRowCellValue(rowHandle, colbarkod)?.ToString()
                    Dim itemName As String = GridView1.GetRowCellValue(rowHandle, colMehsulad)?.ToString()
                    Dim saleAmounts As SaleRowAmounts = CalculateSaleRowAmounts(rowHandle)
                    Dim itemPrice As Decimal = saleAmounts.NetUnitPrice
                    Dim itemQuantity As Decimal = saleAmounts.Quantity
                    Dim vatPercent As Decimal
                    ' If the VAT cell is empty or not a number, TryParse leaves vatPercent at 0,
                    ' so the row falls into the zero-VAT group built below.
                    Decimal.TryParse(GridView1.GetRowCellValue(rowHandle, coledv)?.ToString(), vatPercent)

                    ' Rows missing a code or name, or with a price or quantity of zero or less,
                    ' are skipped. They count toward neither the request Sum nor any VAT total.
                    If Not String.IsNullOrEmpty(itemCode) AndAlso Not String.IsNullOrEmpty(itemName) AndAlso
                       itemPrice > 0 AndAlso itemQuantity > 0 Then

                        ' ItemSum takes the row's payable total, not price times quantity. This
                        ' value alone feeds both the VAT groups and the request Sum.
                        Dim item As New KasSaleItem() With {
                            .ItemName = itemName,
                            .ItemCodeType = 0,
                            .ItemCode = itemCode,
                            .ItemQuantityType = 1,
                            .ItemQuantity = itemQuantity,
                            .ItemPrice = itemPrice,
                            .ItemSum = saleAmounts.PayableTotal,
                            .ItemVatPercent = vatPercent
                        }
                        items.Add(item)
                    End If
                Next


                Dim vatAmounts As List(Of KasVatAmount) = New List(Of KasVatAmount)()

                ' Items are bucketed by VAT percent and each bucket's ItemSum is totalled. For
                ' example, 18% rows of 10.00 and 5.50 plus a 0% row of 3.00 give 15.50 at 18 and
                ' 3.00 with no percent.
                Dim vatGroupTotals = items.GroupBy(Function(item) item.ItemVatPercent)
                For Each vatGroup In vatGroupTotals
                    Dim sumVatTotal As Decimal = vatGroup.Sum(Function(item) item.ItemSum)
                    ' A key of zero or less adds an entry with VatPercent left at its default, so
                    ' untaxed sums are still reported.
                    If vatGroup.Key > 0 Then
                        vatAmounts.Add(New KasVatAmount() With {
                                            .VatSum = sumVatTotal,
                                            .VatPercent = vatGroup.Key
                                            })
                    Else
                        vatAmounts.Add(New KasVatAmount() With {
                                                .VatSum = sumVatTotal
                                                })
                    End If


                Next
                ' Sum is rounded to two places away from zero, so 12.345 becomes 12.35. The
                ' payment fields are copied straight from the spin editors and are not checked
                ' against Sum.
                Dim request As KasSaleRequest = New KasSaleRequest With {
                    .Cashier = giris.IstifadecilerBindingSource.Current("istifadeci").ToString(),
                    .Currency = "AZN",
                    .Items = items,
                    .Sum = Math.Round(items.Sum(Function(item) item.ItemSum), 2, MidpointRounding.AwayFromZero),
                    .CashSum = Convert.ToDecimal(nagdSpinEdit.EditValue),
                    .CashlessSum = Convert.ToDecimal(bankSpinEdit.EditValue),
                    .PrepaymentSum = 0.0D,
                    .CreditSum = 0.0D,
                    .BonusSum = Convert.ToDecimal(bonusspinedit.EditValue),
                    .IncomingSum = Convert.ToDecimal(odenenSpinEdit.EditValue),
                    .ChangeSum = Convert.ToDecimal(qaytarSpinEdit.EditValue),
                    .VatAmounts = vatAmounts
                    }
                ' Call the KasSale method
                Dim response As KasSaleResponse
                ' On a non-zero result code the response is turned into a CashRegisterException
                ' below. That exception passes the inner log-and-rethrow and reaches the outer
                ' handler, which translates its status code.
                response = Await cashRegister.KasSaleAsync(request)

                ' Handle response
                If response IsNot Nothing AndAlso response.Code = 0 Then

                    ' Runs before the settings row's perakendeqebzno is copied into the invoice's
                    ' nomre below.
                    qebzno()

                    ' The register's document identifiers are written onto the current invoice row
                    ' before it is saved, so the stored invoice can be matched to its fiscal
                    ' receipt.
                    QaimelerBindingSource.Current("documentid") = response.Data.DocumentId
                    QaimelerBindingSource.Current("documentnumber") = response.Data.DocumentNumber
                    QaimelerBindingSource.Current("shiftdocumentnumber") = response.Data.ShiftDocumentNumber
                    QaimelerBindingSource.Current("shortdocumentid") = response.Data.ShortDocumentId

                    QaimelerBindingSource.Current("idodenistip") = idodeme
                    QaimelerBindingSource.Current("tarix1") = Now
                    QaimelerBindingSource.Current("tarix2") = Now
                    ' Totals are parsed from the label texts, so whatever the labels show at this
                    ' moment is what gets stored.
                    QaimelerBindingSource.Current("mebleg") = ConvertDecimal(LabelControl2.Text)
                    QaimelerBindingSource.Current("edvtoplam") = ConvertDecimal(LabelControl7.Text)
                    QaimelerBindingSource.Current("endirim") = ConvertDecimal(LabelControl4.Text)
                    QaimelerBindingSource.Current("yekunmebleg") = ConvertDecimal(LabelControl5.Text)
                    QaimelerBindingSource.Current("saat") = Now
                    QaimelerBindingSource.Current("qeydler") = txtqeyd.Text
                    QaimelerBindingSource.Current("nomre") = AyarBindingSource.Current("perakendeqebzno")
                    ' The invoice and its sale rows are saved in one transaction. This must finish
                    ' before the datasets are cleared below, or the rows would be lost.
                    SaveCurrentQaimeAndSaleRowsInTransaction()
                    qebznomre = False
                    qebzcix()

                    ' Both tables are emptied only after the save and the receipt step, then yeni
                    ' resets the form for the next sale.
                    Setperakende.Perakendemalhereket.Clear()
                    Setsatisqaime.Qaimeler.Clear()
                    txtqeyd.Text = ""
                    yeni()
                    iademebleg = 0
                Else
                    If response Is Nothing Then
                        Throw New InvalidOperationException("Kassa cavab qaytarmadı.")
                    End If
                    Throw New wizarpos_cashregister.CashRegisterException(response.Code, response.Message)
                End If

                Return response

            Catch ex As Exception
                ' Logs and rethrows, so the outer Try decides which message the user sees.
                PerakendeSatisLogger.Write(ex, "", "wizarpos_sale")
                Throw
            Finally
                If loadingForm IsNot Nothing AndAlso Not loadingForm.IsDisposed Then
                    loadingForm.Close()
                End If

                Me.Enabled = True
            End Try

        Catch ex As wizarpos_cashregister.CashRegisterException
            ' Translate the error code to a readable message
            Dim detailedMessage As String = TranslateErrorCode(ex.StatusCode, "")
            ' Errors are shown here and not propagated. A caller therefore gets Nothing after any
            ' failure and the response only on success.
            CustomMessageError.Show($"Satış zamanı xəta baş verdi: {detailedMessage}")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "wizarpos_sale")
            ' General error handler
            CustomMessageError.Show($"Satış əməliyyatı zamanı xəta baş verdi: {ex.Message}")
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Builds a register-neutral fiscal document, maps it to a DataPay request, and logs in and
    ''' ensures an open shift before the sale is created. Unlike wizarpos_sale, failures are shown
    ''' to the user and also rethrown.
    ''' </summary>
    Public Async Function datapay_sale() As Task
        Dim loadingForm As LoadingForm = Nothing
        Try
            Me.Enabled = False
            loadingForm = New LoadingForm()
            loadingForm.Show()
            SyncSaleTotals(True)
            Dim request = BuildFiscalSaleDocument(Nothing)
            Dim cashRegister = CreateDataPayRegister()
            Await cashRegister.EnsureLoggedInAsync()
            ' The shift is opened for the cashier named on the built document, so login and shift
            ' checks always run before CreateSaleAsync.
            Await cashRegister.EnsureShiftOpenAsync(request.CashierName)
            Dim response = Await cashRegister.CreateSaleAsync(DataPayRequestMapper.ToSaleRequest(request))
            ' False marks a sale. The refund path passes True with its own label.
            SaveFiscalDocumentResult(response, "DataPay", False)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay satis ugursuz oldu.", "datapay_sale")
            ' The flag is set before the rethrow, so a caller can tell the error message has
            ' already been shown.
            PaymentErrorShown = True
            CustomMessageError.Show("DataPay satis zamani xeta bas verdi: " & ex.Message)
            Throw
        Finally
            If loadingForm IsNot Nothing AndAlso Not loadingForm.IsDisposed Then
                loadingForm.Close()
            End If
            Me.Enabled = True
        End Try
    End Function

    ''' <summary>
    ''' Issues a DataPay return against the original fiscal document stored in documentid, using the
    ''' same build, login and shift steps as a sale.
    ''' </summary>
    Public Async Function datapay_moneyback() As Task
        Dim loadingForm As LoadingForm = Nothing
        Try
            ' An empty documentid throws before the form is disabled. It still passes through the
            ' Catch, so it is logged, shown and rethrown, and Finally skips closing the unset
            ' loading form.
            If String.IsNullOrWhiteSpace(documentid) Then
                Throw New InvalidOperationException("DataPay qaytarma ucun ana documentId bosdur.")
            End If
            Me.Enabled = False
            loadingForm = New LoadingForm()
            loadingForm.Show()
            SyncSaleTotals(True)
            ' Passing documentid, rather than Nothing as a sale does, ties the built document to
            ' the parent receipt.
            Dim request = BuildFiscalSaleDocument(documentid)
            Dim cashRegister = CreateDataPayRegister()
            Await cashRegister.EnsureLoggedInAsync()
            Await cashRegister.EnsureShiftOpenAsync(request.CashierName)
            ' The same ToSaleRequest mapping serves returns, so the sale and refund payloads share
            ' one shape.
            Dim response = Await cashRegister.CreateSaleReturnAsync(DataPayRequestMapper.ToSaleRequest(request))
            SaveFiscalDocumentResult(response, "DataPay iade", True)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay qaytarma ugursuz oldu.", "datapay_moneyback")
            PaymentErrorShown = True
            CustomMessageError.Show("DataPay qaytarma zamani xeta bas verdi: " & ex.Message)
            Throw
        Finally
            If loadingForm IsNot Nothing AndAlso Not loadingForm.IsDisposed Then
                loadingForm.Close()
            End If
            Me.Enabled = True
        End Try
    End Function

End Class
