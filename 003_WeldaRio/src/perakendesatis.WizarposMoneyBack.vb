Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json

Partial Public Class perakendesatis
    Inherits Form

    ''' <summary>
    ''' Refunds the current sale through a WizarPOS fiscal register, sending the cash, card and
    ''' bonus sums and a money-back request tied to the original document. The form is disabled and
    ''' a wait form is shown during the call; the inner Finally always undoes both. Only on a
    ''' response code of 0 are the register's document numbers and the label totals written to the
    ''' current invoice, which is then saved, printed and cleared. Other exceptions are logged and
    ''' rethrown to the outer handler, where register errors become a translated message. Any
    ''' failure makes the function return Nothing.
    ''' </summary>
    Public Async Function wizarpos_moneyback() As Task(Of KasMoneyBackResponse)
        Try
            Me.Enabled = False
            SplashScreenManager.ShowForm(Me, GetType(WaitForm2), True, True, False)
            Try
                ' Runs before any label or spin-edit value is read, so the request and the saved
                ' invoice take their totals after it.
                Me.SyncSaleTotals(True)
                Dim ip As String = Me.NbaayarBindingSource.Current("ip").ToString
                ' A non-numeric port throws here, before any register call, and is logged by both
                ' handlers.
                Dim port As Integer = Integer.Parse(Me.NbaayarBindingSource.Current("port").ToString)
                Dim userpin As String = Me.NbaayarBindingSource.Current("userpin").ToString
                Dim setKassa = wizarpos_cashregister.GetInstance(ip, port, userpin)
                ' ParentDocument links the refund to the sale's fiscal document; prepayment and
                ' credit are always sent as zero.
                Dim req As New KasMoneyBackRequest With {
        .Cashier = giris.IstifadecilerBindingSource.Current("istifadeci").ToString,
        .Currency = "AZN",
        .ParentDocument = Me.documentid,
        .[Sum] = Decimal.Parse(Me.LabelControl2.Text),
        .CashSum = Convert.ToDecimal(Me.nagdSpinEdit.EditValue),
        .CashlessSum = Convert.ToDecimal(Me.bankSpinEdit.EditValue),
        .PrepaymentSum = 0.0D,
        .CreditSum = 0.0D,
        .BonusSum = Convert.ToDecimal(Me.bonusspinedit.EditValue),
        .IncomingSum = Convert.ToDecimal(Me.odenenSpinEdit.EditValue),
        .ChangeSum = Convert.ToDecimal(Me.qaytarSpinEdit.EditValue),
        .Items = New List(Of KasSaleItem),
        .VatAmounts = New List(Of KasVatAmount)
    }
                For Each rowHandle As Integer In Me.SaleRowHandles()
                    Dim itemBarcode = Me.GridView1.GetRowCellValue(rowHandle, Me.colbarkod)?.ToString()
                    Dim itemName = Me.GridView1.GetRowCellValue(rowHandle, Me.colMehsulad)?.ToString()
                    ' The unit price is the row's net price from CalculateSaleRowAmounts, not the
                    ' raw grid price.
                    Dim amounts = Me.CalculateSaleRowAmounts(rowHandle)
                    Dim unitPrice = amounts.NetUnitPrice
                    Dim quantity = amounts.Quantity
                    Dim vatPercent As Decimal
                    ' If the VAT cell is empty or unparsable, TryParse leaves vatPercent at 0, so
                    ' the item counts as having no VAT.
                    Decimal.TryParse(Me.GridView1.GetRowCellValue(rowHandle, Me.coledv)?.ToString(), vatPercent)

                    ' Rows without a barcode or name, or with a price or quantity of zero or less,
                    ' are left out of the request.
                    If String.IsNullOrEmpty(itemBarcode) OrElse String.IsNullOrEmpty(itemName) OrElse unitPrice <= 0 OrElse quantity <= 0 Then Continue For

                    req.Items.Add(New KasSaleItem With {
                .ItemName = itemName,
                .ItemCodeType = 0,
                .ItemCode = itemBarcode,
                .ItemQuantityType = 1,
                .ItemQuantity = quantity,
                .ItemPrice = unitPrice,
                .ItemSum = unitPrice * quantity,
                .ItemVatPercent = vatPercent
            })
                Next
                ' Items are summed per VAT rate: items at 18% with sums 10 and 5 plus an item at
                ' 0% with sum 3 give two entries, VatSum 15 with VatPercent 18 and VatSum 3 with
                ' no percent.
                Dim groupedItems = req.Items.GroupBy(Function(item) item.ItemVatPercent)
                For Each group In groupedItems
                    Dim vatSum As Decimal = group.Sum(Function(item) item.ItemSum)
                    If group.Key > 0 Then
                        req.VatAmounts.Add(New KasVatAmount With {
                .VatSum = vatSum,
                .VatPercent = group.Key
            })
                    Else
                        ' Groups at rate 0 or below are sent without a VatPercent.
                        req.VatAmounts.Add(New KasVatAmount With {
                .VatSum = vatSum
            })
                    End If
                Next
                Dim res As KasMoneyBackResponse = Await setKassa.KasMoneyBackAsync(req)
                If res IsNot Nothing AndAlso res.Code = 0 Then
                    Me.qebzno()
                    ' The register's identifiers are stored so the invoice refers to the fiscal
                    ' document just issued.
                    Me.QaimelerBindingSource.Current("documentid") = res.Data.DocumentId
                    Me.QaimelerBindingSource.Current("documentnumber") = res.Data.DocumentNumber
                    Me.QaimelerBindingSource.Current("shiftdocumentnumber") = res.Data.ShiftDocumentNumber
                    Me.QaimelerBindingSource.Current("shortdocumentid") = res.Data.ShortDocumentId
                    Me.QaimelerBindingSource.Current("idodenistip") = Me.idodeme
                    Me.QaimelerBindingSource.Current("tarix1") = Now
                    Me.QaimelerBindingSource.Current("tarix2") = Now
                    Me.QaimelerBindingSource.Current("mebleg") = Me.ConvertDecimal(Me.LabelControl2.Text)
                    Me.QaimelerBindingSource.Current("edvtoplam") = Me.ConvertDecimal(Me.LabelControl7.Text)
                    Me.QaimelerBindingSource.Current("endirim") = Me.ConvertDecimal(Me.LabelControl4.Text)
                    Me.QaimelerBindingSource.Current("yekunmebleg") = Me.ConvertDecimal(Me.LabelControl5.Text)
                    Me.QaimelerBindingSource.Current("saat") = Now
                    Me.QaimelerBindingSource.Current("qeydler") = Me.txtqeyd.Text
                    Me.QaimelerBindingSource.Current("nomre") = Me.AyarBindingSource.Current("perakendeqebzno")
                    ' Saving must come before the datasets are cleared below, or the refund rows
                    ' would be lost.
                    Me.SaveCurrentQaimeAndSaleRowsInTransaction()
                    Me.FireReturnReportEmail("WizarPOS iade")
                    Me.qebznomre = False
                    Me.qebzcix()
                    ' Clearing both datasets and calling yeni resets the form for the next sale;
                    ' the refund amount is zeroed last.
                    Me.Setperakende.Perakendemalhereket.Clear()
                    Me.Setsatisqaime.Qaimeler.Clear()
                    Me.txtqeyd.Text = ""
                    Me.yeni()
                    Me.iademebleg = 0D
                ElseIf res Is Nothing Then
                    ' No response from the register: the wait form is closed so the message is visible.
                    SplashScreenManager.CloseForm(False)
                    CustomMessageError.Show("Geri ödəmə zamanı bir səhv meydana gəldi.")
                Else
                    ' Any non-zero response code goes to the outer handler as a
                    ' CashRegisterException.
                    Throw New wizarpos_cashregister.CashRegisterException(res.Code, res.Message)
                End If

                Return res
            Catch ex As Exception
                PerakendeSatisLogger.Write(ex, "", "wizarpos_moneyback", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 3739)
                Throw
            Finally
                SplashScreenManager.CloseForm(False)
                Me.Enabled = True
            End Try
        Catch ex As wizarpos_cashregister.CashRegisterException
            ' The status code is turned into readable text for the error message.
            Dim errDesc = Me.TranslateErrorCode(ex.StatusCode, "")
            CustomMessageError.Show($"Geri ödəmə zamanı bir səhv meydana gəldi: {errDesc}")
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "wizarpos_moneyback", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 3755)
        End Try

        ' Reached only after a handled exception, so callers get Nothing on failure.
        Return Nothing
    End Function

End Class
