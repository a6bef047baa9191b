Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils.Svg.CommonSvgImages
Imports DevExpress.XtraBars
Imports System.Text.Json
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel.DataAnnotations.Schema
Imports DevExpress.XtraSplashScreen
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Views.Layout.ViewInfo
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Layout
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports DevExpress.Office.Utils

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a fiscal sale on whichever cash register the settings select, but only after the
    ''' promotion check has passed. The companion return method below dispatches the same way
    ''' without that check. CashPOS has its own sale routine. It builds register items from the sale
    ''' grid rows and sends them with the cashier and the payment split to the configured host and
    ''' port. It then stores the returned receipt identifiers in a list bound to the screen.
    ''' </summary>
    Public Async Function ExecuteSelectedFiscalSaleAsync() As Task
        Dim kampaniyaReady = Await EnsureSatisKampaniyaReadyAsync(False)
        If Not kampaniyaReady Then
            Throw New InvalidOperationException("Kampaniyalar yoxlanmadığı üçün fiskal satış başladılmadı.")
        End If

        ' The provider is read on every call, so a settings change applies to the next sale
        ' without reopening the form.
        Dim activeProvider = FiscalRegisterSettings.CurrentProvider()
        Select Case activeProvider
            Case FiscalRegisterProvider.CashPOS
                Await Cashpossaxla()
            Case FiscalRegisterProvider.WizarPOS
                Await wizarpos_sale()
            Case FiscalRegisterProvider.DataPay
                Await datapay_sale()
            Case FiscalRegisterProvider.Omnitech
                Await omnitech_sale()
            Case FiscalRegisterProvider.NBA
                Await nba_sale()
            Case Else
                Throw New InvalidOperationException("Fiskal kassa seçilməyib.")
        End Select
    End Function


    ''' <summary>
    ''' Sends a refund to the selected register, using the same provider choice as the sale path.
    ''' </summary>
    Public Async Function ExecuteSelectedFiscalReturnAsync() As Task

        Dim activeProvider = FiscalRegisterSettings.CurrentProvider()
        Select Case activeProvider
            Case FiscalRegisterProvider.WizarPOS
                Await wizarpos_moneyback()
            Case FiscalRegisterProvider.DataPay
                Await datapay_moneyback()
            Case FiscalRegisterProvider.Omnitech
                Await omnitech_moneyback()
            Case FiscalRegisterProvider.NBA
                Await nba_moneyback()
            Case FiscalRegisterProvider.CashPOS
                Await Cashposiadesaxla()
            Case Else
                Throw New InvalidOperationException("Fiskal kassa seçilməyib.")
        End Select
    End Function


    Public Async Function Cashpossaxla() As Task
        ' The wait form opened here is closed only in the Finally block further down.
        SplashScreenManager.ShowForm(Me, GetType(WaitForm2), True, True, False)
        Await Task.Delay(200)
        ' Runs before any row amount or payment field is read below.
        SyncSaleTotals(True)
        Dim defaultItems As New List(Of items)()
        ' The error is kept rather than shown at once, so the message box appears only after the
        ' wait form has closed.
        Dim errorMessage As String = Nothing
        Try

        ' Satırları əlavə ediyoruz
        For Each r As Integer In SaleRowHandles()

            Dim barkod As Object = GridView1.GetRowCellValue(r, colbarkod)
            Dim mal As Object = GridView1.GetRowCellValue(r, colMehsulad)

            ' Kodu və adı əlavə edirik
            ' Miqdar və qiyməti əlavə edirik
            Dim saleAmounts = CalculateSaleRowAmounts(r)
            ' Unit price and line sum both come from the same row calculation rather than raw grid
            ' cells, so they stay consistent with each other.
            Dim price = saleAmounts.NetUnitPrice
            Dim quantity = saleAmounts.Quantity
            ' The VAT type cell must hold a value that CInt can convert.
            Dim deyerv = GridView1.GetRowCellValue(r, colvattype)

            ' Yeni məlumatları əlavə edirik
            defaultItems.Add(New items With {
            .Code = CStr(barkod),
            .Name = CStr(mal),
            .salePrice = CDec(price),
            .Quantity = CDec(quantity),
            .purchasePrice = CDec(0),
            .vatType = CInt(deyerv),
            .sum = saleAmounts.PayableTotal
        })

        Next
            GridView1.UpdateCurrentRow()
            ' Host and port come from the current record of the register settings binding. A port
            ' that CInt cannot parse throws here and is reported through the catch.
            Dim host As String = CStr((NbaayarBindingSource.Current)("ip"))
            Dim port As String = CStr((NbaayarBindingSource.Current)("port"))
            Dim cashcommand As New CashRegisterCommand(Of SaleParameters)("sale", host, CInt(port), False)
            ' Cash, card and bonus amounts are taken as entered in the spin editors. Deposit,
            ' client bonus fields and the client name are fixed values.
            cashcommand.Data = New SaleParameters With {
           .AccessToken = token,
           .DocType = "sale",
            .cashierName = CStr(giris.IstifadecilerBindingSource.Current("istifadeci")),
           .cashPayment = CDec(nagdSpinEdit.EditValue),
           .cardPayment = CDec(bankSpinEdit.EditValue),
           .bonusPayment = CDec(bonusspinedit.EditValue),
           .depositPayment = 0,
           .clientName = "Müştəri",
           .clientBonusCardNumber = "",
           .clientEarnedBonus = 0,
           .clientTotalBonus = 0,
           .Currency = "azn",
           .Items = defaultItems
       }

            Dim responseModel = Await cashcommand.ExecuteAsync(Of SaleResponseData)(10)

            ' Each successful sale is appended, so the list keeps every receipt from this form's
            ' lifetime.
            sales.Add(responseModel.Data)
            document_idTextBox.Text = responseModel.Data.document_id
            document_numberTextBox.Text = CStr(responseModel.Data.document_number)
            shift_document_numberTextBox.Text = CStr(responseModel.Data.shift_document_number)
            short_document_idTextBox.Text = responseModel.Data.short_document_id
            numberTextBox.Text = responseModel.Data.number
            cashposqaimeasaxla()
            ' Clearing and reassigning the DataSource makes the binding re-read the list, because
            ' a plain List raises no change notifications.
            SaleResponseDataBindingSource.DataSource = Nothing
            SaleResponseDataBindingSource.DataSource = sales

        Catch ex As Exception
            ' Every failure is logged before its message is kept.
            PerakendeSatisLogger.Write(ex)
            errorMessage = ex.Message

        Finally
            SplashScreenManager.CloseForm(False)

        End Try

        ' An exception with an empty message is still logged but shows the cashier nothing.
        If Not String.IsNullOrEmpty(errorMessage) Then
            CustomMessageError.Show(errorMessage)
        End If
    End Function

End Class
