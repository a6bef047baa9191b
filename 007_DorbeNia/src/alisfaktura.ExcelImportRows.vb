Imports OfficeOpenXml
Imports System.Net.Http
Imports System.Windows.Forms

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    Partial Friend NotInheritable Class ExcelImportRowLoop

        ''' <summary>
        ''' IsBarcodeHeader, IsPurchasePriceHeader, IsSalePriceHeader and IsVatHeader compare a header against BarcodeHeader, PurchasePriceHeader, SalePriceHeader and VatHeader without regard to case.
        ''' </summary>
        Public BarcodeHeader As String
        Public PurchasePriceHeader As String
        Public SalePriceHeader As String
        Public VatHeader As String
        ''' <summary>
        ''' StartRow and EndRow bound the inclusive range of worksheet rows read by ImportRows. Progress is reported
        ''' as rowIndex − StartRow + 1, so the first row reports 1.
        ''' </summary>
        Public StartRow As Integer
        Public EndRow As Integer
        ''' <summary>
        ''' BarcodeColumn is the worksheet column that holds the barcode.
        ''' </summary>
        Public BarcodeColumn As Integer
        ''' <summary>
        ''' SkippedCount counts skipped rows: those with a blank barcode or one that matches no product.
        ''' </summary>
        Public SkippedCount As Integer
        ''' <summary>
        ''' PurchasePriceColumn, SalePriceColumn, VatColumn and QuantityColumn hold the column indexes for purchase price, sale price, VAT and
        ''' quantity. A value of 0 or less means the column is absent, and ImportRows then keeps existing or
        ''' product values.
        ''' </summary>
        Public PurchasePriceColumn As Integer
        Public SalePriceColumn As Integer
        Public VatColumn As Integer
        Public QuantityColumn As Integer
        ''' <summary>
        ''' InsertedCount and UpdatedCount count rows that were added and rows that were updated.
        ''' </summary>
        Public InsertedCount As Integer
        Public UpdatedCount As Integer
        Public Target As ExcelImportTarget

        ''' <summary>
        ''' header must not be Nothing, because Equals is called on it.
        ''' </summary>
        Friend Function IsBarcodeHeader(header As String) As Boolean
            Return header.Equals(BarcodeHeader, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function IsPurchasePriceHeader(header As String) As Boolean
            Return header.Equals(PurchasePriceHeader, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function IsSalePriceHeader(header As String) As Boolean
            Return header.Equals(SalePriceHeader, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function IsVatHeader(header As String) As Boolean
            Return header.Equals(VatHeader, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>
        ''' ImportRows walks the row range and checks for cancellation before each row, so rows already
        ''' imported stay in the grid when the user cancels.
        ''' </summary>
        Friend Sub ImportRows(progressForm As ImportProgressAlisForm)
            For rowIndex As Integer = StartRow To EndRow
                If progressForm.Cancelled Then
                    Exit For
                End If

                ' The cell's displayed Text is used and trimmed, so a barcode formatted as a
                ' number is read exactly as the sheet shows it.
                Dim barcode As String = Convert.ToString(Target.Worksheet.Cells(rowIndex, BarcodeColumn).Text)?.Trim()

                If String.IsNullOrEmpty(barcode) Then
                    SkippedCount += 1
                    progressForm.StepLog(String.Format("Sətir {0}: boş barkod atlandı", rowIndex))
                    progressForm.SetProgress(rowIndex - StartRow + 1)
                Else
                    Dim purchasePrice As Decimal = 0D
                    Dim salePrice As Decimal = 0D
                    Dim vat As Decimal = 0D
                    ' The quantity defaults to SpinEdit5's value and is replaced only when the
                    ' quantity column exists.
                    Dim quantity As Decimal = Target.Invoice.ParseDecSafe(Target.Invoice.SpinEdit5.EditValue)

                    If PurchasePriceColumn > 0 Then purchasePrice = Target.Invoice.ParseDecSafe(Convert.ToString(Target.Worksheet.Cells(rowIndex, PurchasePriceColumn).Text))
                    If SalePriceColumn > 0 Then salePrice = Target.Invoice.ParseDecSafe(Convert.ToString(Target.Worksheet.Cells(rowIndex, SalePriceColumn).Text))
                    If VatColumn > 0 Then vat = Target.Invoice.ParseDecSafe(Convert.ToString(Target.Worksheet.Cells(rowIndex, VatColumn).Text))
                    If QuantityColumn > 0 Then quantity = Target.Invoice.ParseDecSafe(Convert.ToString(Target.Worksheet.Cells(rowIndex, QuantityColumn).Text))

                    ' FillBy reloads the product lookup for this barcode. A count of 0 skips the
                    ' row; otherwise the fields below are copied from
                    ' MehsulaxtarBindingSource.Current.
                    Dim foundCount As Integer = Target.Invoice.MehsulaxtarTableAdapter.FillBy(Target.Invoice.Setalis.mehsulaxtar, barcode)

                    If foundCount = 0 Then
                        SkippedCount += 1
                        progressForm.StepLog(String.Format("Sətir {0}: {1} tapılmadı → atlandı", rowIndex, barcode))
                        progressForm.SetProgress(rowIndex - StartRow + 1)
                    Else
                        ' Find returns the first invoice row with the same barcode, so a barcode
                        ' repeated in the sheet updates that row instead of adding a second one.
                        Dim existingIndex As Integer = Target.Invoice.MalhereketBindingSource.Find("barkod", barcode)

                        If existingIndex = -1 Then
                            ' A new row takes its price, sale price and VAT from the sheet when
                            ' those columns exist, and otherwise from the product record. Quantity
                            ' is always set.
                            Target.Invoice.GridView1.AddNewRow()
                            Target.Invoice.GridView1.GetFocusedRow()("idmal") = Target.Invoice.MehsulaxtarBindingSource.Current("id")
                            Target.Invoice.GridView1.GetFocusedRow()("idolcu") = Target.Invoice.MehsulaxtarBindingSource.Current("idolcu")
                            Target.Invoice.GridView1.GetFocusedRow()("mehsulad") = Target.Invoice.MehsulaxtarBindingSource.Current("mehsul")
                            Target.Invoice.GridView1.GetFocusedRow()("barkod") = Target.Invoice.MehsulaxtarBindingSource.Current("barkod")
                            Target.Invoice.GridView1.GetFocusedRow()("qiymet") = If(PurchasePriceColumn > 0, CObj(purchasePrice), Target.Invoice.MehsulaxtarBindingSource.Current("aqiymet"))
                            Target.Invoice.GridView1.GetFocusedRow()("satisqiymeti") = If(SalePriceColumn > 0, CObj(salePrice), Target.Invoice.MehsulaxtarBindingSource.Current("sqiymet"))
                            Target.Invoice.GridView1.GetFocusedRow()("edv") = If(VatColumn > 0, CObj(vat), Target.Invoice.MehsulaxtarBindingSource.Current("edv"))
                            Target.Invoice.GridView1.GetFocusedRow()("miqdar") = quantity
                            Target.Invoice.qaliqgoster(Nothing)
                            ' Committing here stores the row before the next iteration moves
                            ' focus.
                            Target.Invoice.GridView1.UpdateCurrentRow()
                            InsertedCount += 1
                            progressForm.StepLog(String.Format("Sətir {0}: {1} əlavə olundu", rowIndex, barcode))
                        Else
                            ' Setting Position moves the grid focus onto the matched row; only the
                            ' columns present in the sheet overwrite its values.
                            Target.Invoice.MalhereketBindingSource.Position = existingIndex
                            Target.Invoice.GridView1.GetFocusedRow()("idmal") = Target.Invoice.MehsulaxtarBindingSource.Current("id")
                            Target.Invoice.GridView1.GetFocusedRow()("idolcu") = Target.Invoice.MehsulaxtarBindingSource.Current("idolcu")
                            Target.Invoice.GridView1.GetFocusedRow()("mehsulad") = Target.Invoice.MehsulaxtarBindingSource.Current("mehsul")
                            If PurchasePriceColumn > 0 Then Target.Invoice.GridView1.GetFocusedRow()("qiymet") = purchasePrice
                            If SalePriceColumn > 0 Then Target.Invoice.GridView1.GetFocusedRow()("satisqiymeti") = salePrice
                            If VatColumn > 0 Then Target.Invoice.GridView1.GetFocusedRow()("edv") = vat
                            If QuantityColumn > 0 Then Target.Invoice.GridView1.GetFocusedRow()("miqdar") = quantity
                            Target.Invoice.qaliqgoster(Nothing)
                            Target.Invoice.GridView1.UpdateCurrentRow()
                            UpdatedCount += 1
                            progressForm.StepLog(String.Format("Sətir {0}: {1} yeniləndi", rowIndex, barcode))
                        End If

                        progressForm.SetProgress(rowIndex - StartRow + 1)
                        ' DoEvents lets the progress form repaint and register Cancel; it runs
                        ' only after matched rows, not after skipped ones.
                        Application.DoEvents()
                    End If
                End If
            Next

            ' The grid is refreshed once after the loop rather than after every row.
            Target.Invoice.GridView1.RefreshData()
        End Sub

    End Class

    ''' <summary>
    ''' The copy constructor copies only Worksheet; Invoice stays Nothing.
    ''' </summary>
    Friend NotInheritable Class ExcelImportTarget
        Public Worksheet As ExcelWorksheet
        Public Invoice As alisfaktura

        Public Sub New(other As ExcelImportTarget)
            If other IsNot Nothing Then Worksheet = other.Worksheet
        End Sub

    End Class

    Private Enum UnsavedInvoiceCloseAction
        StayOnInvoice
        DiscardAndClose
        SaveAndClose
    End Enum

End Class
