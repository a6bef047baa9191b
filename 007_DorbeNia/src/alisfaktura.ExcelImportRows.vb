Imports OfficeOpenXml
Imports System.Net.Http
Imports System.Windows.Forms

Partial Public Class alisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    Partial Friend NotInheritable Class u

        ''' <summary>
        ''' yu, yv, yw and yx compare a header against ye, yf, yg and yh without regard to case.
        ''' </summary>
        Public ye As String
        Public yf As String
        Public yg As String
        Public yh As String
        ''' <summary>
        ''' yi and yj bound the inclusive range of worksheet rows read by yy. Progress is reported
        ''' as rowIndex − yi + 1, so the first row reports 1.
        ''' </summary>
        Public yi As Integer
        Public yj As Integer
        ''' <summary>
        ''' yk is the worksheet column that holds the barcode.
        ''' </summary>
        Public yk As Integer
        ''' <summary>
        ''' yl counts skipped rows: those with a blank barcode or one that matches no product.
        ''' </summary>
        Public yl As Integer
        ''' <summary>
        ''' ym, yn, yo and yp hold the column indexes for purchase price, sale price, VAT and
        ''' quantity. A value of 0 or less means the column is absent, and yy then keeps existing or
        ''' product values.
        ''' </summary>
        Public ym As Integer
        Public yn As Integer
        Public yo As Integer
        Public yp As Integer
        ''' <summary>
        ''' yq and yr count rows that were added and rows that were updated.
        ''' </summary>
        Public yq As Integer
        Public yr As Integer
        Public ys As z

        ''' <summary>
        ''' header must not be Nothing, because Equals is called on it.
        ''' </summary>
        Friend Function yu(header As String) As Boolean
            Return header.Equals(ye, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function yv(header As String) As Boolean
            Return header.Equals(yf, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function yw(header As String) As Boolean
            Return header.Equals(yg, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function yx(header As String) As Boolean
            Return header.Equals(yh, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>
        ''' yy walks the row range and checks for cancellation before each row, so rows already
        ''' imported stay in the grid when the user cancels.
        ''' </summary>
        Friend Sub yy(progressForm As ImportProgressAlisForm)
            Dim firstRow As Integer = yi
            Dim lastRow As Integer = yj
            For rowIndex As Integer = firstRow To lastRow
                If progressForm.Cancelled Then
                    Exit For
                End If

                ' The cell's displayed Text is used and trimmed, so a barcode formatted as a
                ' number is read exactly as the sheet shows it.
                Dim barcode As String = Convert.ToString(ys.yz.Cells(rowIndex, yk).Text)?.Trim()

                If String.IsNullOrEmpty(barcode) Then
                    yl += 1
                    progressForm.StepLog(String.Format("Sətir {0}: boş barkod atlandı", rowIndex))
                    progressForm.SetProgress(rowIndex - yi + 1)
                Else
                    Dim purchasePrice As Decimal = 0D
                    Dim salePrice As Decimal = 0D
                    Dim vat As Decimal = 0D
                    ' The quantity defaults to SpinEdit5's value and is replaced only when the
                    ' quantity column exists.
                    Dim quantity As Decimal = ys.za.ParseDecSafe(ys.za.SpinEdit5.EditValue)

                    If ym > 0 Then purchasePrice = ys.za.ParseDecSafe(Convert.ToString(ys.yz.Cells(rowIndex, ym).Text))
                    If yn > 0 Then salePrice = ys.za.ParseDecSafe(Convert.ToString(ys.yz.Cells(rowIndex, yn).Text))
                    If yo > 0 Then vat = ys.za.ParseDecSafe(Convert.ToString(ys.yz.Cells(rowIndex, yo).Text))
                    If yp > 0 Then quantity = ys.za.ParseDecSafe(Convert.ToString(ys.yz.Cells(rowIndex, yp).Text))

                    ' FillBy reloads the product lookup for this barcode. A count of 0 skips the
                    ' row; otherwise the fields below are copied from
                    ' MehsulaxtarBindingSource.Current.
                    Dim foundCount As Integer = ys.za.MehsulaxtarTableAdapter.FillBy(ys.za.Setalis.mehsulaxtar, barcode)

                    If foundCount = 0 Then
                        yl += 1
                        progressForm.StepLog(String.Format("Sətir {0}: {1} tapılmadı → atlandı", rowIndex, barcode))
                        progressForm.SetProgress(rowIndex - yi + 1)
                    Else
                        ' Find returns the first invoice row with the same barcode, so a barcode
                        ' repeated in the sheet updates that row instead of adding a second one.
                        Dim existingIndex As Integer = ys.za.MalhereketBindingSource.Find("barkod", barcode)

                        If existingIndex = -1 Then
                            ' A new row takes its price, sale price and VAT from the sheet when
                            ' those columns exist, and otherwise from the product record. Quantity
                            ' is always set.
                            ys.za.GridView1.AddNewRow()
                            ys.za.GridView1.GetFocusedRow()("idmal") = ys.za.MehsulaxtarBindingSource.Current("id")
                            ys.za.GridView1.GetFocusedRow()("idolcu") = ys.za.MehsulaxtarBindingSource.Current("idolcu")
                            ys.za.GridView1.GetFocusedRow()("mehsulad") = ys.za.MehsulaxtarBindingSource.Current("mehsul")
                            ys.za.GridView1.GetFocusedRow()("barkod") = ys.za.MehsulaxtarBindingSource.Current("barkod")
                            ys.za.GridView1.GetFocusedRow()("qiymet") = If(ym > 0, CObj(purchasePrice), ys.za.MehsulaxtarBindingSource.Current("aqiymet"))
                            ys.za.GridView1.GetFocusedRow()("satisqiymeti") = If(yn > 0, CObj(salePrice), ys.za.MehsulaxtarBindingSource.Current("sqiymet"))
                            ys.za.GridView1.GetFocusedRow()("edv") = If(yo > 0, CObj(vat), ys.za.MehsulaxtarBindingSource.Current("edv"))
                            ys.za.GridView1.GetFocusedRow()("miqdar") = quantity
                            ys.za.qaliqgoster(Nothing)
                            ' Committing here stores the row before the next iteration moves
                            ' focus.
                            ys.za.GridView1.UpdateCurrentRow()
                            yq += 1
                            progressForm.StepLog(String.Format("Sətir {0}: {1} əlavə olundu", rowIndex, barcode))
                        Else
                            ' Setting Position moves the grid focus onto the matched row; only the
                            ' columns present in the sheet overwrite its values.
                            ys.za.MalhereketBindingSource.Position = existingIndex
                            ys.za.GridView1.GetFocusedRow()("idmal") = ys.za.MehsulaxtarBindingSource.Current("id")
                            ys.za.GridView1.GetFocusedRow()("idolcu") = ys.za.MehsulaxtarBindingSource.Current("idolcu")
                            ys.za.GridView1.GetFocusedRow()("mehsulad") = ys.za.MehsulaxtarBindingSource.Current("mehsul")
                            If ym > 0 Then ys.za.GridView1.GetFocusedRow()("qiymet") = purchasePrice
                            If yn > 0 Then ys.za.GridView1.GetFocusedRow()("satisqiymeti") = salePrice
                            If yo > 0 Then ys.za.GridView1.GetFocusedRow()("edv") = vat
                            If yp > 0 Then ys.za.GridView1.GetFocusedRow()("miqdar") = quantity
                            ys.za.qaliqgoster(Nothing)
                            ys.za.GridView1.UpdateCurrentRow()
                            yr += 1
                            progressForm.StepLog(String.Format("Sətir {0}: {1} yeniləndi", rowIndex, barcode))
                        End If

                        progressForm.SetProgress(rowIndex - yi + 1)
                        ' DoEvents lets the progress form repaint and register Cancel; it runs
                        ' only after matched rows, not after skipped ones.
                        Application.DoEvents()
                    End If
                End If
            Next

            ' The grid is refreshed once after the loop rather than after every row.
            ys.za.GridView1.RefreshData()
        End Sub

    End Class

    ''' <summary>
    ''' The copy constructor copies only yz; za stays Nothing.
    ''' </summary>
    Friend NotInheritable Class z
        Public yz As ExcelWorksheet
        Public za As alisfaktura

        Public Sub New(other As z)
            If other IsNot Nothing Then yz = other.yz
        End Sub

    End Class

    Private Enum UnsavedInvoiceCloseAction
        StayOnInvoice
        DiscardAndClose
        SaveAndClose
    End Enum

End Class
