Partial Public Class yenistok
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Called with True on load. The AppearanceReadOnly colours apply only while ReadOnly is set,
    ''' so unlocking returns the editor to its normal look. The tooltip text is set only when locked
    ''' and cleared otherwise.
    ''' </summary>
    Private Sub SetIcSayLocked(ByVal locked As Boolean)
        ' Readonly property - klaviatura yazmağı blok edir
        SpinEdit1.Properties.ReadOnly = locked
        ' Koyu gri rəng göstərir
        SpinEdit1.Properties.AppearanceReadOnly.BackColor = Color.FromArgb(242, 242, 242)
        SpinEdit1.Properties.AppearanceReadOnly.ForeColor = Color.FromArgb(90, 90, 90)
        ' Without these Use flags DevExpress ignores the BackColor and ForeColor set above.
        SpinEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        SpinEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        ' Tooltip - kilidin olduğunu göstərir, redaktə üçün məlumat verir
        SpinEdit1.ToolTip = If(locked, "Düzəliş üçün iki dəfə klikləyin", "")
    End Sub

    ''' <summary>
    ''' Reads the permission from the main form's permission binding source. Load calls this first,
    ''' so the price editors are masked before any data is filled in.
    ''' </summary>
    Private Sub ApplyProductPricePermission()
        ApplyProductPricePermission(PermissionAccess.CanViewAndEditProductPrices(Esasform.SelahiyetyukleBindingSource))
    End Sub

    ''' <summary>
    ''' Stores the flag in _canViewAndEditProductPrices, which RefreshProductPriceWarning checks.
    ''' The warning can therefore never show prices to a user who may not see them.
    ''' </summary>
    Private Sub ApplyProductPricePermission(ByVal canViewAndEdit As Boolean)
        _canViewAndEditProductPrices = canViewAndEdit

        ' The four price editors stay visible but become disabled, read-only and skipped by Tab.
        ' Their values are masked rather than hidden, so the layout keeps the same shape for every
        ' user.
        For Each priceEdit As DevExpress.XtraEditors.BaseEdit In New DevExpress.XtraEditors.BaseEdit() {AqiymetSpinEdit, SqiymetSpinEdit, SpinEdit2, FaizSpinEdit}
            priceEdit.Enabled = canViewAndEdit
            priceEdit.Properties.ReadOnly = Not canViewAndEdit
            priceEdit.TabStop = canViewAndEdit
            priceEdit.Visible = True
            ' PasswordChar lives on RepositoryItemTextEdit. The TryCast skips any editor whose
            ' properties do not derive from it instead of throwing.
            Dim priceEditText = TryCast(priceEdit.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)
            If priceEditText IsNot Nothing Then
                priceEditText.UseSystemPasswordChar = False
                ' UseSystemPasswordChar is turned off so this custom char takes effect. NullChar
                ' shows plain text; '*' masks every character.
                priceEditText.PasswordChar = If(canViewAndEdit, ControlChars.NullChar, "*"c)
            End If
        Next

        ' These layout items are forced to Always for both permission states, so the rows holding
        ' the masked fields never collapse.
        LayoutControlItem10.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControlItem11.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControlItem12.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControlItem20.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        LayoutControlItem21.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        SimpleButton9.Enabled = canViewAndEdit
        SimpleButton9.Visible = True
        ' Without permission the label is cleared and hidden directly. With permission it is
        ' recomputed from the current prices.
        If Not canViewAndEdit Then
            priceWarningLabel.Text = ""
            priceWarningLabel.Visible = False
        Else
            RefreshProductPriceWarning()
        End If
    End Sub

    ''' <summary>
    ''' Places the three action buttons on one row at y=520 and disables the picture editor with its
    ''' context menu items. It then derives the enabled state of the saved-product buttons from the
    ''' current id.
    ''' </summary>
    Private Sub ConfigureProductActionButtons()
        SimpleButton14.Location = New Point(12, 520)
        SimpleButton14.Size = New Size(121, 23)
        SimpleButton15.Location = New Point(151, 520)
        SimpleButton15.Size = New Size(144, 23)
        SimpleButton13.Text = "Stok hərəkətini izlə"
        SimpleButton13.Location = New Point(301, 520)
        SimpleButton13.Size = New Size(161, 23)
        PictureEdit1.Visible = False
        PictureEdit1.Enabled = False
        ContextMenuStrip1.Enabled = False
        ToolStripMenuItem1.Enabled = False
        ToolStripMenuItem2.Enabled = False
        ŞəkiliSilToolStripMenuItem.Enabled = False
        UpdateSavedProductActionButtons()
    End Sub

    ''' <summary>
    ''' Returns early while _suppressSavedProductActionButtonUpdates is set, leaving every button as
    ''' it was. Otherwise SimpleButton13 and SimpleButton15 are enabled only when the current
    ''' product has a positive id.
    ''' </summary>
    Private Sub UpdateSavedProductActionButtons()
        If _suppressSavedProductActionButtonUpdates Then
            Return
        End If

        Dim productId As Integer
        Dim canNavigateSavedProduct = TryGetCurrentProductId(productId)
        SimpleButton13.Enabled = canNavigateSavedProduct
        SimpleButton15.Enabled = canNavigateSavedProduct
        UpdateProductNavigationButtons(canNavigateSavedProduct, productId)
    End Sub

    ''' <summary>
    ''' Both buttons are off for an unsaved product. They are also off when there is no id list and
    ''' database navigation is not allowed. Otherwise the adjacency result is cached per product id.
    ''' </summary>
    Private Sub UpdateProductNavigationButtons(ByVal canNavigateSavedProduct As Boolean, ByVal productId As Integer)
        If Not canNavigateSavedProduct Then
            SetProductNavigationButtons(False, False)
            Return
        End If

        If _navigationProductIds.Count = 0 AndAlso Not _allowDatabaseProductNavigation Then
            SetProductNavigationButtons(False, False)
            Return
        End If

        ' HasAdjacentProduct runs only when the product differs from the one the cache was
        ' computed for. Moving between buttons on the same product reuses the cached flags.
        If _navigationStateProductId <> productId Then
            _canMoveToPreviousProduct = HasAdjacentProduct(productId, ProductNavigationDirection.PreviousProduct)
            _canMoveToNextProduct = HasAdjacentProduct(productId, ProductNavigationDirection.NextProduct)
            _navigationStateProductId = productId
        End If

        SetProductNavigationButtons(_canMoveToPreviousProduct, _canMoveToNextProduct)
    End Sub

    Private Sub SetProductNavigationButtons(ByVal canMovePrevious As Boolean, ByVal canMoveNext As Boolean)
        SimpleButton16.Enabled = canMovePrevious
        SimpleButton17.Enabled = canMoveNext
    End Sub

    ''' <summary>
    ''' -1 can never equal a real id, because TryGetCurrentProductId succeeds only for ids above
    ''' zero. The next UpdateProductNavigationButtons call therefore always recomputes.
    ''' </summary>
    Private Sub InvalidateProductNavigationState()
        _navigationStateProductId = -1
        _canMoveToPreviousProduct = False
        _canMoveToNextProduct = False
    End Sub

    ''' <summary>
    ''' Ids of zero or below are ignored. If the id is already in the loaded list, nothing is
    ''' reloaded. Otherwise the list is rebuilt from the stock list and the product is focused
    ''' there.
    ''' </summary>
    Private Sub EnsureProductNavigationContext(ByVal productId As Integer)
        If productId <= 0 Then
            Return
        End If

        If _navigationProductIds.Count > 0 AndAlso _navigationProductIds.Contains(productId) Then
            Return
        End If

        RefreshProductNavigationContext(productId)
    End Sub

    ''' <summary>
    ''' A disposed source is dropped and searched for again. If a stock list is found, its visible
    ''' ids replace the current list. The navigation cache is always invalidated at the end, because
    ''' the list may have changed.
    ''' </summary>
    Private Sub RefreshProductNavigationContext(Optional ByVal focusProductId As Integer = 0)
        If _navigationSource IsNot Nothing AndAlso _navigationSource.IsDisposed Then
            _navigationSource = Nothing
        End If

        If _navigationSource Is Nothing Then
            _navigationSource = FindOpenStockList()
        End If

        If _navigationSource IsNot Nothing Then
            SetProductNavigationIds(_navigationSource.GetVisibleProductIds())
        ElseIf _navigationProductIds.Count = 0 Then
            SetProductNavigationIds(Nothing)
        End If

        If focusProductId > 0 Then
            FocusProductInStockList(focusProductId)
        End If

        InvalidateProductNavigationState()
    End Sub

    ''' <summary>
    ''' Clears the list first, then copies only positive ids and skips repeats. For example {5, 0,
    ''' 3, 5} leaves 5 and 3.
    ''' </summary>
    Private Sub SetProductNavigationIds(ByVal productIds As IEnumerable(Of Integer))
        _navigationProductIds.Clear()
        If productIds Is Nothing Then
            Return
        End If

        For Each productId In productIds
            If productId > 0 AndAlso Not _navigationProductIds.Contains(productId) Then
                _navigationProductIds.Add(productId)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Searches each open form's control tree and returns the first stock list found. Any exception
    ''' during the search is swallowed and treated as not found.
    ''' </summary>
    Private Function FindOpenStockList() As stoklarcontrol
        Try
            For Each openForm As Form In Application.OpenForms
                Dim stockList As stoklarcontrol = FindStockListInControlTree(openForm)
                If stockList IsNot Nothing Then
                    Return stockList
                End If
            Next
        Catch ex As Exception
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Depth-first: the control itself is checked before its children, and the first match at any
    ''' depth wins.
    ''' </summary>
    Private Function FindStockListInControlTree(ByVal control As Control) As stoklarcontrol
        If TypeOf control Is stoklarcontrol Then
            Return DirectCast(control, stoklarcontrol)
        End If

        For Each child As Control In control.Controls
            Dim stockList As stoklarcontrol = FindStockListInControlTree(child)
            If stockList IsNot Nothing Then
                Return stockList
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Re-finds the source if it was never found or has been disposed. Errors are swallowed, so a
    ''' failure to focus in the list never interrupts the card form.
    ''' </summary>
    Private Sub FocusProductInStockList(ByVal productId As Integer)
        Try
            If _navigationSource Is Nothing OrElse _navigationSource.IsDisposed Then
                _navigationSource = FindOpenStockList()
            End If

            If _navigationSource IsNot Nothing Then
                _navigationSource.FocusProduct(productId)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prefers the id of the binding source's current row. It falls back to IdSpinEdit when there
    ''' is no row, no "id" column, or a null id. The out value is 0 unless parsing succeeds.
    ''' </summary>
    Private Function TryGetCurrentProductId(ByRef productId As Integer) As Boolean
        productId = 0
        Try
            Dim currentIdValue As Object = IdSpinEdit.EditValue
            Dim currentRow = TryCast(MehsulBindingSource.Current, DataRowView)
            If currentRow IsNot Nothing AndAlso currentRow.Row.Table.Columns.Contains("id") AndAlso Not currentRow.Row.IsNull("id") Then
                currentIdValue = currentRow("id")
            End If

            ' A product that has not been saved yet has no id, so it counts as not saved.
            If currentIdValue Is Nothing OrElse Convert.IsDBNull(currentIdValue) Then
                Return False
            End If

            Dim rawProductId As Decimal
            ' Parsing through Decimal accepts both "42" and "42.0"; either gives productId 42 and
            ' True. Decimal.TryParse uses the current culture.
            If Decimal.TryParse(Convert.ToString(currentIdValue), rawProductId) Then
                ' Convert.ToInt32 rounds a Decimal to the nearest even integer. A value outside
                ' the Int32 range throws, and the Catch below turns that into False.
                productId = Convert.ToInt32(rawProductId)
                Return productId > 0
            End If
        Catch ex As Exception
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Requires a saved product. It passes the id and name to the malhereketler default instance
    ''' before filtir, so the filter runs for this product. Dispose after the modal dialog makes the
    ''' next access create a fresh instance.
    ''' </summary>
    Private Sub OpenCurrentProductMovements()
        Dim productId As Integer
        If Not TryGetCurrentProductId(productId) Then
            ShowFormMessage("Stok hərəkətinə baxmaq üçün məhsul əvvəlcə yadda saxlanmalıdır.")
            Return
        End If

        Try
            malhereketler.idmal = productId.ToString()
            malhereketler.qaliqSpinEdit2.EditValue = 0D
            malhereketler.LabelControl4.Text = MehsulTextEdit.Text
            malhereketler.filtir()
            malhereketler.ShowDialog(Me)
            malhereketler.Dispose()
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validate commits the focused editor's value, and EndEdit commits the current row to the
    ''' dataset. Both must come before UpdateAll, or the pending edits would not be written. The
    ''' button updates are deferred around the whole sequence.
    ''' </summary>
    Private Sub MehsulBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        RunWithSavedProductActionButtonUpdatesDeferred(Sub()
                                                           Me.Validate()
                                                           ilkherifboyuk()
                                                           Me.MehsulBindingSource.EndEdit()
                                                           RunWithMehsulAuditSession(Sub()
                                                                                         Me.TableAdapterManager.UpdateAll(Me.Setmehsul)
                                                                                     End Sub)
                                                       End Sub)
    End Sub

    ''' <summary>
    ''' Permission is applied before any fill. Ayar is filled before the barcode generators read
    ''' AyarBindingSource.Current. A failure in any step shows its message and skips the remaining
    ''' steps.
    ''' </summary>
    Private Sub yenistok_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ApplyProductPricePermission()
            Me.AyarTableAdapter.Fill(Me.Setmehsul.Ayar)
            Me.MehsulolcuTableAdapter.Fill(Me.Setmehsul.mehsulolcu)
            Me.MehsulqrubTableAdapter.Fill(Me.Setmehsul.mehsulqrub)
            Me.MehsulkateqroiyaTableAdapter.Fill(Me.Setmehsul.mehsulkateqroiya)
            SetIcSayLocked(True)
            UpdateSavedProductActionButtons()
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Enables SimpleButton10 only when the permission column "depomiqdarduzelis" is True. If the
    ''' value is missing or cannot be compared, the exception is swallowed and the button keeps its
    ''' previous state.
    ''' </summary>
    Sub miqdarselahiyet()
        Try
            If Esasform.SelahiyetyukleBindingSource.Current("depomiqdarduzelis") = True Then
                SimpleButton10.Enabled = True
            Else
                SimpleButton10.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub



    ''' <summary>
    ''' Works only on an empty barcode field, so an existing barcode is never overwritten. The next
    ''' value is the stored ean13 counter plus one; for example 1000 becomes "1001". It is written
    ''' back to the Ayar row and to the barcode field, and the PLU is cleared.
    ''' </summary>
    Sub barkodean13()
        Try

            If BarkodTextEdit.Text = "" Then
                barkod = 2
                Dim ean13 As String
                ' If the adapter call fails or returns a value that cannot be added, the Catch
                ' below shows the message and nothing on the form is changed.
                ean13 = AyarTableAdapter.ean13() + 1
                AyarBindingSource.Current("ean13") = ean13
                BarkodTextEdit.Text = ean13
                IdolcuSpinEdit.EditValue = 1
                PluSpinEdit.Text = ""
            Else
                ShowFormMessage("Barkod xanasını silin")
            End If
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as barkodean13, but it uses the ean8 counter and sets barkod to 1 instead of 2.
    ''' </summary>
    Sub barkodean8()
        Try

            If BarkodTextEdit.Text = "" Then
                barkod = 1
                Dim ean8 As String
                ean8 = AyarTableAdapter.ean8() + 1
                AyarBindingSource.Current("ean8") = ean8
                BarkodTextEdit.Text = ean8
                IdolcuSpinEdit.EditValue = 1
                PluSpinEdit.Text = ""
            Else
                ShowFormMessage("Barkod xanasını silin")
            End If
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only this generator also treats a whitespace-only field as empty. It builds the barcode from
    ''' the "kgdepartament" prefix plus a five-digit PLU taken from the terezikg counter plus one.
    ''' The new counter value is stored in the Ayar "plu" column.
    ''' </summary>
    Sub barkodterezi()
        Try
            If String.IsNullOrWhiteSpace(BarkodTextEdit.Text) Then
                Dim kg_prefix As String = AyarBindingSource.Current("kgdepartament")
                Dim terezi As Integer = AyarTableAdapter.terezikg() + 1

                AyarBindingSource.Current("plu") = terezi
                ' Pads to at least five digits, then keeps only the last five. 42 gives "00042"
                ' (start index Max(0, 2-5)=0), and 123456 gives "23456" (start index 6-5=1).
                Dim terezisix = terezi.ToString("00000").Substring(Math.Max(0, terezi.ToString().Length - 5))

                BarkodTextEdit.Text = kg_prefix & terezisix
                IdolcuSpinEdit.EditValue = 2
                PluSpinEdit.EditValue = terezisix
            Else
                ShowFormMessage("Barkod xanasını silin")
            End If
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same terezikg counter as barkodterezi, so both kinds of scale barcode draw from one
    ''' PLU sequence. Only the prefix ("eddepartament") and IdolcuSpinEdit (1 instead of 2) differ.
    ''' </summary>
    Sub barkodterezieded()
        Try
            If BarkodTextEdit.Text = "" Then
                Dim ed_prefix As String = AyarBindingSource.Current("eddepartament")
                Dim terezi As String = AyarTableAdapter.terezikg() + 1

                AyarBindingSource.Current("plu") = terezi
                Dim paddedterezi = "00000"
                ' Prefixing "00000" and taking the rightmost five characters gives the same PLU as
                ' the kg variant. For example "42" gives "0000042" and then "00042".
                Dim terezisix As String = Strings.Right(paddedterezi & terezi, 5).ToString() ' plu sahesi

                BarkodTextEdit.Text = ed_prefix & terezisix
                IdolcuSpinEdit.EditValue = 1
                Dim eded As String = BarkodTextEdit.EditValue.ToString()
                Dim plu As String = Strings.Right(eded, 5).ToString()
                PluSpinEdit.EditValue = terezisix
            Else
                ShowFormMessage("Barkod xanasını silin")
            End If
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Re-fills only the category lookup table. Errors are shown instead of thrown.
    ''' </summary>
    Public Sub kateqoryayukle()
        Try
            Me.MehsulkateqroiyaTableAdapter.Fill(Me.Setmehsul.mehsulkateqroiya)
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    Public Sub qrubyukle()
        Try
            Me.MehsulqrubTableAdapter.Fill(Me.Setmehsul.mehsulqrub)
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the group dialog modally. Dispose afterwards makes the next use start from a new
    ''' instance.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Try
            stokqrub.ShowDialog()
            stokqrub.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Try
            stokkateqorya1.ShowDialog()
            stokkateqorya1.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Boolean result is ignored here, because SaveProductCore already reports its own errors.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        Try
            saxla()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves and keeps the form open. It returns False when validation fails or saving throws.
    ''' </summary>
    Public Function saxla() As Boolean
        Return SaveProductCore(False)
    End Function

    ''' <summary>
    ''' Runs validation, then the price warning, persisting, button enabling, yukle and the
    ''' navigation refresh, in that order. Any exception goes to ShowSaveError and returns False.
    ''' When closeAfterSave is True, the navigation cache is only invalidated and not rebuilt.
    ''' </summary>
    Private Function SaveProductCore(ByVal closeAfterSave As Boolean) As Boolean
        Try
            If Not ValidateProductForSave() Then
                Return False
            End If

            ' The warning is informational only: a sale price at or below the purchase price still
            ' saves.
            RefreshProductPriceWarning()
            PersistProduct()
            SimpleButton6.Enabled = True
            SimpleButton7.Enabled = True
            SimpleButton4.Enabled = True
            SimpleButton15.Enabled = Not closeAfterSave
            SimpleButton10.Enabled = True
            yukle()
            If closeAfterSave Then
                InvalidateProductNavigationState()
            Else
                Dim savedProductId As Integer
                ' After persisting, a new product has its id, so the navigation list is rebuilt
                ' around it and it is focused in the stock list.
                If TryGetCurrentProductId(savedProductId) Then
                    RefreshProductNavigationContext(savedProductId)
                Else
                    InvalidateProductNavigationState()
                End If
            End If
            ' Runs last so all saved-product buttons reflect the saved id. Unless updates are
            ' suppressed, it also overrides the SimpleButton15 state set above.
            UpdateSavedProductActionButtons()
            Return True
        Catch ex As Exception
            ShowSaveError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The productPriceWarningConfigured guard makes this run once, so the three handlers are never
    ''' attached twice. RefreshProductPriceWarning does nothing until this has run.
    ''' </summary>
    Private Sub ConfigureInlinePriceWarning()
        If productPriceWarningConfigured Then
            Return
        End If

        productPriceWarningConfigured = True
        priceWarningLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        priceWarningLabel.Location = New Point(12, LayoutControl1.Bottom + 8)
        ' The container width minus 24 px gives a 12 px margin on each side, matching x=12. The
        ' width never drops below 360.
        priceWarningLabel.Size = New Size(Math.Max(360, FluentDesignFormContainer1.ClientSize.Width - 24), 38)
        priceWarningLabel.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        priceWarningLabel.Appearance.Font = New Font("Tahoma", 9.75!, FontStyle.Bold)
        priceWarningLabel.Appearance.ForeColor = Color.FromArgb(190, 0, 0)
        priceWarningLabel.Appearance.BackColor = Color.FromArgb(255, 242, 242)
        priceWarningLabel.Appearance.Options.UseFont = True
        priceWarningLabel.Appearance.Options.UseForeColor = True
        priceWarningLabel.Appearance.Options.UseBackColor = True
        priceWarningLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        priceWarningLabel.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        priceWarningLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        priceWarningLabel.Padding = New Padding(8, 4, 8, 4)
        priceWarningLabel.Text = ""
        priceWarningLabel.Visible = False
        FluentDesignFormContainer1.Controls.Add(priceWarningLabel)
        priceWarningLabel.BringToFront()

        AddHandler AqiymetSpinEdit.EditValueChanged, AddressOf ProductPriceFields_EditValueChanged
        AddHandler SqiymetSpinEdit.EditValueChanged, AddressOf ProductPriceFields_EditValueChanged
        ' Changing the current row re-checks the warning, so stepping to another product does not
        ' leave the previous product's warning on screen.
        AddHandler MehsulBindingSource.CurrentChanged, AddressOf ProductPriceFields_EditValueChanged
    End Sub

    Private Sub ProductPriceFields_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        RefreshProductPriceWarning()
    End Sub

    ''' <summary>
    ''' The label stays hidden when the label is not configured, when the user lacks price
    ''' permission, or when there is no warning to show.
    ''' </summary>
    Private Sub RefreshProductPriceWarning()
        If Not productPriceWarningConfigured Then
            Return
        End If

        If Not _canViewAndEditProductPrices Then
            priceWarningLabel.Text = ""
            priceWarningLabel.Visible = False
            Return
        End If

        Dim warnings = GetProductBelowPurchasePriceWarnings()
        If warnings.Count = 0 Then
            priceWarningLabel.Text = ""
            priceWarningLabel.Visible = False
            Return
        End If

        ' The width is recomputed on every refresh, so it follows any resize since the label was
        ' last shown.
        priceWarningLabel.Width = Math.Max(360, FluentDesignFormContainer1.ClientSize.Width - 24)
        priceWarningLabel.Text = BuildSingleProductPriceWarningText(warnings)
        priceWarningLabel.Visible = True
        priceWarningLabel.BringToFront()
    End Sub

    ''' <summary>
    ''' Yields at most one item. A purchase price of zero or less never warns. Otherwise a sale
    ''' price at or below purchase warns. For example purchase 10 with sale 8 or 10 warns, and sale
    ''' 12 does not.
    ''' </summary>
    Private Function GetProductBelowPurchasePriceWarnings() As List(Of PriceBelowPurchaseWarningItem)
        Dim warnings As New List(Of PriceBelowPurchaseWarningItem)()
        Dim purchasePrice = PriceBelowPurchaseWarningDialog.ToDecimal(AqiymetSpinEdit.EditValue)
        If purchasePrice <= 0D Then
            Return warnings
        End If

        ' Falls back to the placeholder name "Məhsul" when the name field is blank.
        Dim productName = If(String.IsNullOrWhiteSpace(MehsulTextEdit.Text), "Məhsul", MehsulTextEdit.Text.Trim())
        Dim barcodeText = If(String.IsNullOrWhiteSpace(BarkodTextEdit.Text), "", BarkodTextEdit.Text.Trim())
        Dim salePrice = PriceBelowPurchaseWarningDialog.ToDecimal(SqiymetSpinEdit.EditValue)
        If salePrice <= purchasePrice Then
            warnings.Add(New PriceBelowPurchaseWarningItem() With {
                .RowNumber = 1,
                .ProductName = productName,
                .Barcode = barcodeText,
                .PurchasePrice = purchasePrice,
                .SalePrice = salePrice
            })
        End If

        Return warnings
    End Function

    ''' <summary>
    ''' Only the first item is used. Equal prices get their own message; with purchase 10.5 and sale
    ''' 10.5 it shows 10.50, with the separator following the current culture.
    ''' </summary>
    Private Function BuildSingleProductPriceWarningText(ByVal warnings As List(Of PriceBelowPurchaseWarningItem)) As String
        If warnings Is Nothing OrElse warnings.Count = 0 Then
            Return ""
        End If

        Dim item = warnings(0)
        If item.SalePrice = item.PurchasePrice Then
            Return "Diqqət: satış qiyməti alış qiyməti ilə eynidir: " & item.SalePrice.ToString("n2") & "."
        End If

        Return "Diqqət: satış qiyməti alışdan aşağıdır: alış " & item.PurchasePrice.ToString("n2") & " / satış " & item.SalePrice.ToString("n2") & "."
    End Function

    ''' <summary>
    ''' A duplicate barcode gets a specific message, with the owning product's name when one is
    ''' found, and focus returns to the barcode field. Any other error shows the innermost
    ''' exception's message.
    ''' </summary>
    Private Sub ShowSaveError(ByVal ex As Exception)
        If IsDuplicateBarcodeException(ex) Then
            Dim productName = FindProductNameByBarcode(BarkodTextEdit.Text)
            Dim warningText = "Bu barkod artıq qeyd olunub: " & BarkodTextEdit.Text
            If productName.Length > 0 Then
                warningText &= vbCrLf & "Aid olduğu məhsul: " & productName
            End If
            warningText &= vbCrLf & "Lütfən barkodu dəyişdirin."
            CustomMessageError.Show(warningText)
            BarkodTextEdit.Focus()
            BarkodTextEdit.SelectAll()
        Else
            Dim errorText = If(ex.GetBaseException()?.Message, ex.Message)
            ShowFormMessage("Məhsul yadda saxlanarkən xəta baş verdi:" & vbCrLf & errorText)
        End If
    End Sub

    ''' <summary>
    ''' Normalizes the barcode, and an empty result returns "" at once. Otherwise it searches the
    ''' open binding sources first, then the table adapter's connection, then the settings
    ''' connection string. The first non-empty name wins, and "" means no match anywhere.
    ''' </summary>
    Private Function FindProductNameByBarcode(ByVal barkodValue As String) As String
        Dim barcode = NormalizeBarcode(barkodValue)
        If barcode.Length = 0 Then
            Return ""
        End If

        Dim productName = FindProductNameInOpenBindingSources(barcode)
        If productName.Length > 0 Then
            Return productName
        End If

        productName = FindProductNameInDatabase(barcode, MehsulTableAdapter.Connection.ConnectionString)
        If productName.Length > 0 Then
            Return productName
        End If

        ' The settings connection string is queried only when the adapter's connection found
        ' nothing.
        productName = FindProductNameInDatabase(barcode, My.Settings.datamagazaConnectionString)
        If productName.Length > 0 Then
            Return productName
        End If

        Return ""
    End Function
End Class
