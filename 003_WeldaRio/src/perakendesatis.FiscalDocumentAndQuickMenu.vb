Imports System.Data.SqlClient
Imports QRCoder
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports System.Threading.Tasks
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Drawing
Imports System.IO.Ports

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    Private _embeddedQuickMenu As SelviRo.Shared.QuickMenu.QuickMenuGridControl

    ''' <summary>
    ''' Reads ip, port, user and pin from the current NbaayarBindingSource row only on the first
    ''' call. Later calls return the cached instance, so settings changed later are not picked up.
    ''' The port is passed on as a raw string and is not checked here.
    ''' </summary>
    Private Function GetOmnitechRegister() As OmnitechCashRegister
        If omnitechRegister IsNot Nothing Then
            Return omnitechRegister
        End If

        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As String = Convert.ToString(NbaayarBindingSource.Current("port"))
        Dim username As String = Convert.ToString(NbaayarBindingSource.Current("userad")).Trim()
        Dim password As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))

        omnitechRegister = New OmnitechCashRegister(ip, port, username, password)
        Return omnitechRegister
    End Function

    ''' <summary>
    ''' Builds a new client on every call, unlike the cached Omnitech register.
    ''' FiscalRegisterPortValue throws when no valid port is stored, so a bad port stops the sale
    ''' before any register call.
    ''' </summary>
    Private Function CreateNbaRegister() As NbaCashRegisterClient
        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()

        Return New NbaCashRegisterClient(ip, FiscalRegisterPortValue("NBA"))
    End Function

    ''' <summary>
    ''' Returns False when no NBA profile has been stored, so callers fall back to the non-legacy
    ''' payment fields.
    ''' </summary>
    Private Function NbaUsesLegacyPaymentFields() As Boolean
        Dim profile As FiscalRegisterProfile = FiscalRegisterProfileStore.Load(FiscalRegisterProvider.NBA)
        Return profile IsNot Nothing AndAlso profile.UseLegacyPaymentFields
    End Function

    ''' <summary>
    ''' Accepts only an integer from 1 to 65535 in the current settings row. For example, "5544"
    ''' returns 5544, while "", "0", "abc", "70000" or a missing row all throw, with the provider
    ''' name in the message.
    ''' </summary>
    Private Function FiscalRegisterPortValue(providerName As String) As Integer
        Dim port As Integer

        If NbaayarBindingSource.Current IsNot Nothing AndAlso
           Integer.TryParse(Convert.ToString(NbaayarBindingSource.Current("port")), port) AndAlso
           port > 0 AndAlso port <= 65535 Then
            Return port
        End If

        Throw New InvalidOperationException(providerName & " üçün port düzgün qeyd edilməyib.")
    End Function

    Private Function CreateDataPayRegister() As DataPayCashRegister
        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As Integer = DataPayPortValue()
        Dim username As String = Convert.ToString(NbaayarBindingSource.Current("userad")).Trim()
        Dim password As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))

        Return New DataPayCashRegister(ip, port, username, password)
    End Function

    ''' <summary>
    ''' Unlike FiscalRegisterPortValue, this never throws. A missing row, a non-numeric value or a
    ''' value of zero or less all fall back to 2222, and there is no upper bound check.
    ''' </summary>
    Private Function DataPayPortValue() As Integer
        Dim port As Integer

        If NbaayarBindingSource.Current IsNot Nothing AndAlso
           Integer.TryParse(Convert.ToString(NbaayarBindingSource.Current("port")), port) AndAlso
           port > 0 Then
            Return port
        End If

        Return 2222
    End Function

    ''' <summary>
    ''' Builds the register payload from the current sale. Totals are synced and read first, then
    ''' payment amounts come from the spin editors, and then one item is added for each valid grid
    ''' row. After the loop, Sum is recomputed from the rounded item sums. A non-empty
    ''' parentDocumentId also pulls the parent's number and short id from the database.
    ''' </summary>
    Private Function BuildFiscalSaleDocument(parentDocumentId As String) As FiscalSaleDocument
        ' Totals are synced before anything is read, so CalculateSaleTotals and the spin editors
        ' agree with the grid.
        SyncSaleTotals(True)

        Dim totals = CalculateSaleTotals()
        ' An empty grid is rejected here, before any payment values are read or any register is
        ' contacted.
        If totals.ProductCount = 0 Then
            Throw New InvalidOperationException("Fiskal satış üçün məhsul siyahısı boşdur.")
        End If

        Dim cashSum As Decimal = DecimalFromObject(nagdSpinEdit.EditValue)
        Dim bankSum As Decimal = DecimalFromObject(bankSpinEdit.EditValue)
        Dim bonusSum As Decimal = DecimalFromObject(bonusspinedit.EditValue)
        Dim paidSum As Decimal = DecimalFromObject(odenenSpinEdit.EditValue)
        Dim restSum As Decimal = DecimalFromObject(qaytarSpinEdit.EditValue)
        Dim postedSum As Decimal = cashSum + bankSum + bonusSum

        ' With a bank part, PaidSum is cash plus change: cash 20 and rest 5 give 25. Without one,
        ' PaidSum is raised to at least cash + bank + bonus: typed 0 with cash 10 and bonus 2
        ' gives 12, while typed 15 stays 15. It falls back to PayableTotal only when every field
        ' is zero.
        If bankSum > 0 Then
            paidSum = cashSum + restSum
        Else
            If paidSum <= 0 Then
                paidSum = postedSum
            End If
            If paidSum < postedSum Then
                paidSum = postedSum
            End If
            If paidSum <= 0 Then
                paidSum = totals.PayableTotal
            End If
        End If

        ' The bank amount goes into both CashlessSum and CardSum, and prepayment and credit are
        ' always zero. DiscountPercentage is derived from the totals: gross 200 and payable 180
        ' give 10.0000. A gross of zero gives 0 and avoids a division by zero.
        Dim document As New FiscalSaleDocument With {
            .ParentDocumentId = parentDocumentId,
            .CashierName = CurrentCashierName(),
            .Sum = totals.PayableTotal,
            .OriginalSum = totals.GrossTotal,
            .CashSum = cashSum,
            .CashlessSum = bankSum,
            .CardSum = bankSum,
            .PrepaymentSum = 0D,
            .BonusSum = bonusSum,
            .CreditSum = 0D,
            .PaidSum = paidSum,
            .RestSum = restSum,
            .Vat = totals.VatTotal,
            .DiscountPercentage = If(totals.GrossTotal > 0,
                                     Math.Round((totals.GrossTotal - totals.PayableTotal) * 100D / totals.GrossTotal, 4, MidpointRounding.AwayFromZero),
                                     0D)
        }
        ' Runs after the header is built because it fills fields on this same object. It does
        ' nothing when there is no parent id.
        PopulateParentFiscalDocumentReference(document)

        ' Rows with no product name, or with a quantity or payable total of zero or less, are
        ' skipped. Such rows never reach the register.
        For Each rowHandle As Integer In SaleRowHandles()
            Dim rowAmounts = CalculateSaleRowAmounts(rowHandle)
            Dim productName As String = SafeGridText(rowHandle, colMehsulad)
            Dim barcode As String = SafeGridText(rowHandle, colbarkod)

            If String.IsNullOrWhiteSpace(productName) OrElse rowAmounts.Quantity <= 0 OrElse rowAmounts.PayableTotal <= 0 Then
                Continue For
            End If

            Dim vatType As Integer = DetermineDataPayVatType(rowHandle, rowAmounts.VatPercent)
            ' Rounded to 2 places with midpoint away from zero, so 1.005 becomes 1.01. This
            ' rounded value feeds the item, the VAT split and the final Sum.
            Dim itemSum As Decimal = Math.Round(rowAmounts.PayableTotal, 2, MidpointRounding.AwayFromZero)

            Dim item As New FiscalSaleItem With {
                .Name = productName,
                .Code = If(String.IsNullOrWhiteSpace(barcode), "0", barcode),
                .Quantity = rowAmounts.Quantity,
                .SalePrice = rowAmounts.NetUnitPrice,
                .OriginalSalePrice = rowAmounts.UnitPrice,
                .PurchasePrice = Math.Max(0D, GridDecimal(rowHandle, colgirenqiymet)),
                .Sum = itemSum,
                .VatSum = If(vatType = 0, 0D, itemSum),
                .VatPercent = rowAmounts.VatPercent,
                .VatType = vatType,
                .UnitType = DetermineDataPayUnitType(rowHandle),
                .CodeType = DetermineDataPayCodeType(rowHandle, barcode),
                .DiscountPercentage = rowAmounts.DiscountPercent,
                .DiscountAmount = Math.Max(0D, GridDecimal(rowHandle, colendirimmebleg))
            }

            document.Items.Add(item)
            ' Splits the document total by VAT type: type 0 goes to VatFreeSum, and every other
            ' type goes to VatSum.
            If vatType = 0 Then
                document.VatFreeSum += item.Sum
            Else
                document.VatSum += item.Sum
            End If
        Next

        ' Reached when every row was skipped by the filter above, for example when all quantities
        ' are zero.
        If document.Items.Count = 0 Then
            Throw New InvalidOperationException("Fiskal satış üçün etibarlı məhsul sətri tapılmadı.")
        End If

        document.VatSum = Math.Round(document.VatSum, 2, MidpointRounding.AwayFromZero)
        document.VatFreeSum = Math.Round(document.VatFreeSum, 2, MidpointRounding.AwayFromZero)
        ' Replaces PayableTotal with the sum of the rounded items, so the header always matches
        ' its lines. Items of 1.01 and 2.00 give 3.01, even if the computed payable total was
        ' 3.005.
        document.Sum = Math.Round(document.Items.Sum(Function(item) item.Sum), 2, MidpointRounding.AwayFromZero)
        ' Falls back to the item total when the grid's gross total is zero or less.
        If document.OriginalSum <= 0 Then
            document.OriginalSum = document.Sum
        End If

        Return document
    End Function

    ''' <summary>
    ''' Looks up the parent sale in Qaimeler by documentid and takes the newest row by id. When no
    ''' row matches, both fields stay unset; NULL columns become empty strings. Each call opens its
    ''' own connection.
    ''' </summary>
    Private Sub PopulateParentFiscalDocumentReference(document As FiscalSaleDocument)
        If document Is Nothing OrElse String.IsNullOrWhiteSpace(document.ParentDocumentId) Then
            Return
        End If

        Using baglanti As New SqlConnection(My.Settings.datamagazaConnectionString)
            baglanti.Open()
            Using cmd As New SqlCommand("SELECT TOP (1) documentnumber, shortdocumentid FROM dbo.Qaimeler WHERE documentid = @documentid ORDER BY id DESC;", baglanti)
                cmd.Parameters.Add("@documentid", SqlDbType.NVarChar, 255).Value = document.ParentDocumentId
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then
                        Return
                    End If

                    document.ParentDocumentNumber = If(reader.IsDBNull(0), "", Convert.ToString(reader.GetValue(0)))
                    document.ParentShortDocumentId = If(reader.IsDBNull(1), "", Convert.ToString(reader.GetValue(1)))
                End Using
            End Using
        End Using
    End Sub

    Private Sub InitializeEmbeddedQuickMenu()
        ' Declared outside the Try so that Catch and Finally can restore the layout. A gridOrder
        ' of -1 means the child index was never captured.
        Dim gridParent As Control = Nothing
        Dim gridOrder As Integer = -1
        Try
            If _embeddedQuickMenuHost IsNot Nothing Then
                Return
            End If

            Dim dataService As New SelviRo.Shared.QuickMenu.QuickMenuDataService(My.Settings.datamagazaConnectionString)
            Dim settings As SelviRo.Shared.QuickMenu.QuickMenuSettings = dataService.LoadSettings()
            If Not settings.Enabled Then
                Return
            End If

            ' GridControl1's parent container.
            gridParent = GridControl1.Parent
            If gridParent Is Nothing Then
                Return
            End If

            ' The index is captured before removal so the host panel takes the grid's old slot in
            ' z-order and docking does not change for the other controls.
            gridOrder = gridParent.Controls.GetChildIndex(GridControl1)
            ' Only reached once gridParent is set, and Finally resumes layout only when gridParent is set, so
            ' Suspend and Resume stay paired on the early returns.
            gridParent.SuspendLayout()
            gridParent.Controls.Remove(GridControl1)
            _embeddedQuickMenuHost = New Panel With {
                .Name = "EmbeddedQuickMenuHost",
                .Dock = DockStyle.Fill,
                .BackColor = Color.White
            }
            gridParent.Controls.Add(_embeddedQuickMenuHost)
            gridParent.Controls.SetChildIndex(_embeddedQuickMenuHost, gridOrder)
            GridControl1.Dock = DockStyle.Fill
            _embeddedQuickMenuHost.Controls.Add(GridControl1)

            _embeddedQuickMenu = New SelviRo.Shared.QuickMenu.QuickMenuGridControl With {
                .Name = "EmbeddedQuickMenu",
                .Dock = If(settings.Position = "Sol", DockStyle.Left, DockStyle.Right),
                .Width = settings.PanelWidth,
                .PreviewMode = False,
                .SelectionEnabled = False,
                .ShowEmptySlots = True,
                .Padding = New Padding(0, 0, 1, 0)
            }
            AddHandler _embeddedQuickMenu.ItemActivated, AddressOf EmbeddedQuickMenuItemActivated
            _embeddedQuickMenu.ApplyData(settings, dataService.LoadSlots())
            _embeddedQuickMenuHost.Controls.Add(_embeddedQuickMenu)
            ' In WinForms docking, the front-most control is laid out last. Bringing the Fill grid
            ' to the front lets it take only the space left beside the menu.
            GridControl1.BringToFront()
            ' The old value is saved before it is forced to True so that the catch block can
            ' restore it. The flag on the next line records that it changed.
            _embeddedQuickMenuPreviousColumnAutoWidth = GridView1.OptionsView.ColumnAutoWidth
            GridView1.OptionsView.ColumnAutoWidth = True
            _embeddedQuickMenuChangedColumnAutoWidth = True
            GridView1.LayoutChanged()
            PerakendeSatisLogger.Info("QUICK_MENU_PANEL_ENABLED",
                                      "Position=" & settings.Position &
                                      "; Rows=" & settings.RowCount.ToString() &
                                      "; Columns=" & settings.ColumnCount.ToString() &
                                      "; Width=" & settings.PanelWidth.ToString())
        Catch ex As Exception
            ' Cleanup runs in its own Try so a failure here is logged separately and does not hide
            ' the original exception, which is logged afterwards.
            Try
                If _embeddedQuickMenuHost IsNot Nothing Then
                    ' If the failure came after the host was created, the container is recovered
                    ' from the host's parent.
                    If gridParent Is Nothing Then
                        gridParent = _embeddedQuickMenuHost.Parent
                    End If
                    If gridParent IsNot Nothing AndAlso gridOrder < 0 Then
                        gridOrder = gridParent.Controls.GetChildIndex(_embeddedQuickMenuHost)
                    End If

                    ' The grid is taken out of the host before the host is disposed. Otherwise
                    ' disposing the host would also dispose GridControl1 as its child.
                    If GridControl1.Parent Is _embeddedQuickMenuHost Then
                        _embeddedQuickMenuHost.Controls.Remove(GridControl1)
                    End If
                    If _embeddedQuickMenuHost.Parent IsNot Nothing Then
                        _embeddedQuickMenuHost.Parent.Controls.Remove(_embeddedQuickMenuHost)
                    End If
                    ' Disposing the host also disposes the quick menu control still inside it, so
                    ' both fields are cleared together.
                    _embeddedQuickMenuHost.Dispose()
                    _embeddedQuickMenuHost = Nothing
                    _embeddedQuickMenu = Nothing
                End If

                ' Puts the grid back under the container only if it is not already there. The
                ' saved index is checked against the current control count before it is used.
                If gridParent IsNot Nothing AndAlso GridControl1.Parent IsNot gridParent Then
                    gridParent.Controls.Add(GridControl1)
                    If gridOrder >= 0 AndAlso gridOrder < gridParent.Controls.Count Then
                        gridParent.Controls.SetChildIndex(GridControl1, gridOrder)
                    End If
                    GridControl1.Dock = DockStyle.Fill
                End If

                If _embeddedQuickMenuChangedColumnAutoWidth Then
                    GridView1.OptionsView.ColumnAutoWidth = _embeddedQuickMenuPreviousColumnAutoWidth
                    _embeddedQuickMenuChangedColumnAutoWidth = False
                    GridView1.LayoutChanged()
                End If
            Catch cleanupEx As Exception
                PerakendeSatisLogger.Write(cleanupEx, "Sürətli menyu panelindən sonra satış siyahısı bərpa edilmədi.")
            End Try

            ' The screen carries on without the menu, with the grid restored to its original
            ' place.
            PerakendeSatisLogger.Write(ex, "Sürətli menyu paneli yüklənmədi; satış ekranı köhnə qaydada davam edir.")
        Finally
            If gridParent IsNot Nothing Then
                gridParent.ResumeLayout(True)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' A menu tap acts like a scanned barcode: the item's barcode goes into TextEdit1 and axtaris
    ''' runs the normal lookup. Empty slots and missing items are ignored. Finally always clears the
    ''' box, resets its colour to black and refocuses it, even when axtaris throws.
    ''' </summary>
    Private Sub EmbeddedQuickMenuItemActivated(sender As Object, e As SelviRo.Shared.QuickMenu.QuickMenuItemEventArgs)
        Try
            If e Is Nothing OrElse e.Item Is Nothing Then
                Return
            End If

            If Not e.Item.IsAssigned Then
                Return
            End If

            TextEdit1.Text = String.Empty
            TextEdit1.Focus()

            TextEdit1.ForeColor = Color.White

            TextEdit1.Text = e.Item.Barcode
            axtaris()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Sürətli menyudan məhsul satışa əlavə edilmədi.")
        Finally
            TextEdit1.ForeColor = Color.Black
            TextEdit1.Text = String.Empty
            TextEdit1.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Tries the istifadeci field of the current user row, then giris.istifadeci, and then falls
    ''' back to "Admin". An exception or a blank value in one source moves on to the next.
    ''' </summary>
    Private Function CurrentCashierName() As String
        Try
            Dim userName As String = Convert.ToString(giris.IstifadecilerBindingSource.Current("istifadeci")).Trim()
            If userName <> "" Then
                Return userName
            End If
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "CurrentCashierName")
        End Try

        Try
            Dim userName As String = giris.istifadeci.Trim()
            If userName <> "" Then
                Return userName
            End If
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "CurrentCashierName")
        End Try

        Return "Admin"
    End Function

    ''' <summary>
    ''' A null cell becomes "" through Convert.ToString. Any exception also returns "", so callers
    ''' treat unreadable cells as blank.
    ''' </summary>
    Private Function SafeGridText(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn) As String
        Try
            Return Convert.ToString(GridView1.GetRowCellValue(rowHandle, column)).Trim()
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "SafeGridText")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Uses colvattype when it holds an integer from 0 to 3. Otherwise the rate decides: with an
    ''' empty cell, 18 percent gives 2 and 0 percent gives 0.
    ''' </summary>
    Private Function DetermineDataPayVatType(rowHandle As Integer, vatPercent As Decimal) As Integer
        Dim vatType As Integer = 0
        If TryGetDataPayEnumValue(rowHandle, colvattype, 0, 3, vatType) Then
            Return vatType
        End If

        Return If(vatPercent > 0, 2, 0)
    End Function

    ''' <summary>
    ''' Uses GridColumn19 when it holds an integer from 0 to 5, and 0 otherwise.
    ''' </summary>
    Private Function DetermineDataPayUnitType(rowHandle As Integer) As Integer
        Dim unitType As Integer = 0
        If TryGetDataPayEnumValue(rowHandle, GridColumn19, 0, 5, unitType) Then
            Return unitType
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Uses GridColumn11 when it holds an integer from 0 to 3. Otherwise the barcode decides: 8
    ''' digits give 1, 13 digits give 2, and anything else, including letters or a blank, gives 0.
    ''' </summary>
    Private Function DetermineDataPayCodeType(rowHandle As Integer, barcode As String) As Integer
        Dim codeType As Integer = 0
        If TryGetDataPayEnumValue(rowHandle, GridColumn11, 0, 3, codeType) Then
            Return codeType
        End If

        Dim value As String = If(barcode, "").Trim()
        If value.Length = 8 AndAlso value.All(AddressOf Char.IsDigit) Then
            Return 1
        End If
        If value.Length = 13 AndAlso value.All(AddressOf Char.IsDigit) Then
            Return 2
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Bounds are inclusive. On failure it returns False and leaves enumValue unchanged, so callers
    ''' set a default first. "3" with a maximum of 3 passes, "4" fails, and "2.0" fails because
    ''' Integer.TryParse rejects decimals.
    ''' </summary>
    Private Function TryGetDataPayEnumValue(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn, minValue As Integer, maxValue As Integer, ByRef enumValue As Integer) As Boolean
        Try
            Dim value = GridView1.GetRowCellValue(rowHandle, column)
            If value Is Nothing OrElse value Is DBNull.Value Then Return False

            Dim text As String = value.ToString().Trim()
            If text = "" Then Return False

            Dim parsed As Integer
            If Not Integer.TryParse(text, parsed) Then Return False

            If parsed < minValue OrElse parsed > maxValue Then Return False

            enumValue = parsed
            Return True
        Catch
            PerakendeSatisLogger.WriteHidden("Bare Catch", "TryGetDataPayEnumValue")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Saves a register response into the current Qaimeler row, then persists the row and the sale
    ''' lines in one transaction. It requires a DocumentId. Totals are synced and qebzno runs before
    ''' any field is written, because the amounts are read from label text and nomre from the
    ''' settings row.
    ''' </summary>
    Private Sub SaveFiscalDocumentResult(result As FiscalDocumentResult, paymentSource As String, isReturn As Boolean)
        If result Is Nothing OrElse String.IsNullOrWhiteSpace(result.DocumentId) Then
            Throw New InvalidOperationException(paymentSource & " cavabında documentId yoxdur.")
        End If

        SyncSaleTotals(True)
        qebzno()

        QaimelerBindingSource.Current("documentid") = result.DocumentId
        QaimelerBindingSource.Current("documentnumber") = result.DocumentNumber
        QaimelerBindingSource.Current("shiftdocumentnumber") = result.ShiftDocumentNumber
        QaimelerBindingSource.Current("shortdocumentid") = result.ShortDocumentId
        QaimelerBindingSource.Current("idodenistip") = idodeme
        QaimelerBindingSource.Current("tarix1") = Now
        QaimelerBindingSource.Current("tarix2") = Now
        ' The amounts are parsed from the on-screen totals labels, which is why totals are synced
        ' before this point.
        QaimelerBindingSource.Current("mebleg") = ConvertDecimal(LabelControl2.Text)
        QaimelerBindingSource.Current("edvtoplam") = ConvertDecimal(LabelControl7.Text)
        QaimelerBindingSource.Current("endirim") = ConvertDecimal(LabelControl4.Text)
        QaimelerBindingSource.Current("yekunmebleg") = ConvertDecimal(LabelControl5.Text)
        QaimelerBindingSource.Current("saat") = Now
        QaimelerBindingSource.Current("qeydler") = txtqeyd.Text
        QaimelerBindingSource.Current("nomre") = AyarBindingSource.Current("perakendeqebzno")

        ' If this save throws, nothing below runs, so the sale and the form state stay on screen.
        SaveCurrentQaimeAndSaleRowsInTransaction()
        ' The return report is sent only after the transaction has succeeded.
        If isReturn Then
            FireReturnReportEmail(paymentSource)
        End If

        qebznomre = False
        qebzcix()

        ' Clears the sale lines and the document header so yeni starts an empty sale.
        Setperakende.Perakendemalhereket.Clear()
        Setsatisqaime.Qaimeler.Clear()
        txtqeyd.Text = ""
        yeni()
        iademebleg = 0D
    End Sub

    ''' <summary>
    ''' The cancellation check runs before the code and overrides it, so code 500 with "A task was
    ''' canceled" in the message still gives the cancellation text. The check is case-sensitive, and
    ''' codes not listed give a generic message pointing to the log.
    ''' </summary>
    Private Function TranslateErrorCode(code As Integer, Optional customMessage As String = "") As String

        If Not String.IsNullOrEmpty(customMessage) AndAlso customMessage.Contains("A task was canceled") Then
            Return "Əməliyyat ləğv edildi"
        End If

        Select Case code
            Case 607 : Return "Ettibarsız ümumi məbləğ"
            Case 500 : Return "Bank ödənişi imtina edildi"
            Case 629 : Return "Ödənilən məbləğ düzgün deyil"
            Case 504 : Return "Növbə 24 saatı keçib, bağlanmadığı üçün əməliyyat mümkün deyil."
            Case Else : Return "Bilinməyən xəta baş verdi log faylına baxın"
        End Select

    End Function

End Class
