Imports WeldaRio
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace Global.SelviRo.Shared.QuickMenu

    ''' <summary>
    ''' DevExpress GridControl/GridView əsasında sürətli məhsul seçimi pəncərəsi.
    ''' </summary>
    Public NotInheritable Class QuickMenuProductPickerForm

        ''' <summary>
        ''' Minimum trimmed search length before filtering starts: typing "a" keeps the full list,
        ''' while "al" filters it.
        ''' </summary>
        Private Const MinimumSearchLength As Integer = 2

        ''' <summary>
        ''' Used only once, in LoadAllProducts when the form is first shown. Later filtering never
        ''' queries it again.
        ''' </summary>
        Private ReadOnly _service As QuickMenuDataService
        ''' <summary>
        ''' Trimmed current product name of the slot. In this class it only chooses between the two
        ''' window titles.
        ''' </summary>
        Private ReadOnly _initialSearchText As String
        ''' <summary>
        ''' In-memory cache of every product, which all filtering reads from. It starts as an empty
        ''' list, so binding before the load finishes shows no rows instead of failing on Nothing.
        ''' </summary>
        Private _allProducts As List(Of QuickMenuProduct)

        Public Sub New(service As QuickMenuDataService, slotId As Integer, currentProductName As String)
            If service Is Nothing Then
                Throw New ArgumentNullException(NameOf(service))
            End If

            _service = service
            ' A Nothing name becomes an empty string, so the slot is treated as empty and gets the
            ' "choose" title rather than the "change" title.
            _initialSearchText = If(currentProductName, String.Empty).Trim()
            _allProducts = New List(Of QuickMenuProduct)()

            Text = If(
                _initialSearchText.Length = 0,
                slotId.ToString() & "-ci xana üçün məhsul seçin",
                slotId.ToString() & "-ci xananın məhsulunu dəyişdirin")
            Name = "QuickMenuProductPickerForm"
            StartPosition = FormStartPosition.CenterParent
            MinimumSize = New Size(780, 520)
            Size = New Size(960, 640)
            ShowInTaskbar = False
            MinimizeBox = False
            MaximizeBox = False
            KeyPreview = True
            BackColor = Color.FromArgb(248, 250, 252)
            Font = New Font("Segoe UI", 9.0F)

            Dim headerPanel As New Panel With {
                .Dock = DockStyle.Top,
                .Height = 114,
                .Padding = New Padding(20, 14, 20, 14),
                .BackColor = Color.White
            }

            Dim titleLabel As New Label With {
                .Dock = DockStyle.Top,
                .Height = 28,
                .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold),
                .ForeColor = Color.FromArgb(15, 23, 42),
                .Text = "Məhsul adı, kodu və ya barkodunu yazın"
            }

            Dim hintLabel As New Label With {
                .Dock = DockStyle.Top,
                .Height = 24,
                .Font = New Font("Segoe UI", 8.8F),
                .ForeColor = Color.FromArgb(100, 116, 139),
                .Text = "Bütün məhsullar göstərilir; 2-ci simvoldan sonra siyahı avtomatik süzülür"
            }

            ' The control fields are ReadOnly fields declared in the partial class, and they can
            ' be assigned only here in the constructor.
            _searchEdit = New TextEdit With {
                .Dock = DockStyle.Bottom,
                .Height = 36
            }
            _searchEdit.Properties.Appearance.Font = New Font("Segoe UI", 10.5F)
            _searchEdit.Properties.Appearance.Options.UseFont = True
            _searchEdit.Properties.AutoHeight = False
            _searchEdit.Properties.NullValuePrompt = "Məsələn: alma, M-001 və ya 26000006"
            _searchEdit.Properties.NullValuePromptShowForEmptyValue = True

            ' Docking runs from the last-added control to the first, so titleLabel takes the top,
            ' hintLabel sits below it, and the search box is pinned to the panel's bottom.
            headerPanel.Controls.Add(_searchEdit)
            headerPanel.Controls.Add(hintLabel)
            headerPanel.Controls.Add(titleLabel)

            _productsGrid = New GridControl With {
                .Dock = DockStyle.Fill,
                .BackColor = Color.White
            }
            ' The view is created with the grid as its owner, then made the main view and
            ' registered in the grid's view collection so the grid renders it.
            _productsView = New GridView(_productsGrid)
            _productsGrid.MainView = _productsView
            _productsGrid.ViewCollection.Add(_productsView)
            ConfigureProductsView()

            Dim footerPanel As New TableLayoutPanel With {
                .Dock = DockStyle.Bottom,
                .Height = 66,
                .ColumnCount = 3,
                .RowCount = 1,
                .Padding = New Padding(18, 13, 18, 13),
                .BackColor = Color.White
            }
            ' The status column takes all the width left over after the two fixed button columns
            ' of 172 and 124 pixels.
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 172.0F))
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 124.0F))

            _statusLabel = New Label With {
                .Dock = DockStyle.Fill,
                .AutoEllipsis = True,
                .TextAlign = ContentAlignment.MiddleLeft,
                .ForeColor = Color.FromArgb(71, 85, 105)
            }

            _selectButton = QuickMenuUiFactory.CreateActionButton("Seçiləni əlavə et", Color.FromArgb(16, 185, 129), 160)
            _selectButton.Dock = DockStyle.Fill
            _selectButton.Margin = New Padding(8, 0, 0, 0)
            ' Stays disabled until BindProducts or a focus change finds a product row.
            _selectButton.Enabled = False

            _cancelButton = QuickMenuUiFactory.CreateActionButton("Ləğv et", Color.FromArgb(100, 116, 139), 112)
            _cancelButton.Dock = DockStyle.Fill
            _cancelButton.Margin = New Padding(8, 0, 0, 0)
            ' Closing through this button returns Cancel without any handler, so SelectedProduct
            ' stays Nothing.
            _cancelButton.DialogResult = DialogResult.Cancel

            footerPanel.Controls.Add(_statusLabel, 0, 0)
            footerPanel.Controls.Add(_selectButton, 1, 0)
            footerPanel.Controls.Add(_cancelButton, 2, 0)

            ' The grid is added first so it is docked last and its Fill takes only the space the
            ' header and footer leave.
            Controls.Add(_productsGrid)
            Controls.Add(footerPanel)
            Controls.Add(headerPanel)

            ' Debounce timer that runs on the UI thread. Each edit restarts it, so filtering runs
            ' once, 280 ms after the last keystroke.
            _searchTimer = New Timer With {
                .Interval = 280
            }

            AcceptButton = _selectButton
            CancelButton = _cancelButton

            AddHandler _searchEdit.EditValueChanged, AddressOf SearchValueChanged
            AddHandler _searchEdit.KeyDown, AddressOf SearchEditKeyDown
            AddHandler _searchTimer.Tick, AddressOf SearchTimerTick
            AddHandler _productsView.DoubleClick, AddressOf ProductsViewDoubleClick
            AddHandler _productsView.FocusedRowChanged, AddressOf ProductsViewFocusedRowChanged
            AddHandler _productsView.KeyDown, AddressOf ProductsViewKeyDown
            AddHandler _selectButton.Click, AddressOf SelectButtonClick
        End Sub

        ''' <summary>
        ''' Set only by AcceptSelectedProduct, through its backing field. It is Nothing whenever the
        ''' dialog did not end with OK.
        ''' </summary>
        Public ReadOnly Property SelectedProduct As QuickMenuProduct

        ''' <summary>
        ''' The load runs after the form is visible, so the wait cursor and the loading text can
        ''' show. The load is synchronous on the UI thread.
        ''' </summary>
        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            LoadAllProducts()
            _searchEdit.Focus()
        End Sub

        ''' <summary>
        ''' Makes the grid a read-only picker: cells can't be edited, columns can't be grouped or
        ''' moved, and only the focused row is highlighted.
        ''' </summary>
        Private Sub ConfigureProductsView()
            _productsView.OptionsBehavior.Editable = False
            _productsView.OptionsBehavior.ReadOnly = True
            _productsView.OptionsCustomization.AllowColumnMoving = False
            _productsView.OptionsCustomization.AllowGroup = False
            _productsView.OptionsSelection.EnableAppearanceFocusedCell = False
            _productsView.OptionsView.ShowGroupPanel = False
            _productsView.OptionsView.ShowIndicator = False
            _productsView.OptionsView.ColumnAutoWidth = True
            _productsView.RowHeight = 34

            _productsView.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
            _productsView.Appearance.HeaderPanel.Options.UseFont = True
            _productsView.Appearance.Row.Font = New Font("Segoe UI", 9.2F)
            _productsView.Appearance.Row.Options.UseFont = True
            _productsView.Appearance.FocusedRow.BackColor = Color.FromArgb(219, 234, 254)
            _productsView.Appearance.FocusedRow.ForeColor = Color.FromArgb(15, 23, 42)
            _productsView.Appearance.FocusedRow.Options.UseBackColor = True
            _productsView.Appearance.FocusedRow.Options.UseForeColor = True

            ' FieldName uses NameOf, so each column stays bound to the matching QuickMenuProduct
            ' property.
            Dim productNameColumn As New GridColumn With {
                .Caption = "Məhsul",
                .FieldName = NameOf(QuickMenuProduct.ProductName),
                .Visible = True,
                .VisibleIndex = 0,
                .MinWidth = 260
            }

            Dim productCodeColumn As New GridColumn With {
                .Caption = "Kod",
                .FieldName = NameOf(QuickMenuProduct.ProductCode),
                .Visible = True,
                .VisibleIndex = 1,
                .Width = 130
            }

            Dim barcodeColumn As New GridColumn With {
                .Caption = "Barkod",
                .FieldName = NameOf(QuickMenuProduct.Barcode),
                .Visible = True,
                .VisibleIndex = 2,
                .Width = 180
            }

            Dim priceColumn As New GridColumn With {
                .Caption = "Qiymət",
                .FieldName = NameOf(QuickMenuProduct.Price),
                .Visible = True,
                .VisibleIndex = 3,
                .Width = 110
            }
            priceColumn.DisplayFormat.FormatType = FormatType.Numeric
            ' A price of 3.5 is shown as "3.50 ₼", right-aligned.
            priceColumn.DisplayFormat.FormatString = "0.00 ₼"
            priceColumn.AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far

            _productsView.Columns.AddRange(New GridColumn() {
                productNameColumn,
                productCodeColumn,
                barcodeColumn,
                priceColumn
            })

            ' The name column's width is set after the columns are added to the view. With
            ' ColumnAutoWidth on, the widths are stretched to fill the grid.
            productNameColumn.Width = 430
        End Sub

        ''' <summary>
        ''' A short entry shows the full list right away: empty text shows the count message and a
        ''' single character shows the hint. Otherwise "searching" is shown and the debounce
        ''' restarts. For example, "al" then "alm" typed quickly filters only once, for "alm".
        ''' </summary>
        Private Sub SearchValueChanged(sender As Object, e As EventArgs)
            _searchTimer.Stop()
            Dim searchText As String = _searchEdit.Text.Trim()

            If searchText.Length < MinimumSearchLength Then
                ShowAllProducts(If(searchText.Length = 0, String.Empty, "Süzmək üçün ən azı 2 simvol yazın. Bütün məhsullar göstərilir."))
                Return
            End If

            _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
            _statusLabel.Text = "Axtarılır..."
            _searchTimer.Start()
        End Sub

        Private Sub SearchTimerTick(sender As Object, e As EventArgs)
            _searchTimer.Stop()
            SearchProductsNow()
        End Sub

        ''' <summary>
        ''' Enter skips the debounce and acts right away. SuppressKeyPress keeps the key from being
        ''' processed further.
        ''' </summary>
        Private Sub SearchEditKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode <> Keys.Enter Then
                Return
            End If

            _searchTimer.Stop()
            If _searchEdit.Text.Trim().Length >= MinimumSearchLength Then
                SearchProductsNow()
            Else
                ShowAllProducts()
            End If
            e.SuppressKeyPress = True
        End Sub

        ''' <summary>
        ''' On failure the cache is reset to empty and the grid is cleared with a red message. The
        ''' Finally block always restores the cursor. Only this first load best-fits the columns.
        ''' </summary>
        Private Sub LoadAllProducts()
            Try
                Cursor = Cursors.WaitCursor
                _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
                _statusLabel.Text = "Məhsullar yüklənir..."
                _statusLabel.Refresh()
                _allProducts = _service.LoadProducts()
                BindProducts(_allProducts, True)
                _statusLabel.Text = If(
                    _allProducts.Count = 0,
                    "Məhsul tapılmadı.",
                    _allProducts.Count.ToString() & " məhsul göstərilir. Yazaraq süzə bilərsiniz.")
            Catch ex As Exception
                _allProducts = New List(Of QuickMenuProduct)()
                ClearProducts("Məhsullar yüklənmədi: " & ex.Message, True)
            Finally
                Cursor = Cursors.Default
            End Try
        End Sub

        ''' <summary>
        ''' Rebinds the cached list without best-fit. A non-blank message replaces the default count
        ''' text, and the text colour is reset to neutral grey.
        ''' </summary>
        Private Sub ShowAllProducts(Optional message As String = Nothing)
            BindProducts(_allProducts, False)

            If String.IsNullOrWhiteSpace(message) Then
                _statusLabel.Text = If(
                    _allProducts.Count = 0,
                    "Məhsul tapılmadı.",
                    _allProducts.Count.ToString() & " məhsul göstərilir. Yazaraq süzə bilərsiniz.")
            Else
                _statusLabel.Text = message
            End If

            _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
        End Sub

        ''' <summary>
        ''' Repeats the length check, so the timer and Enter paths behave alike. FindAll builds a
        ''' new list each time, and the status shows filtered over total, such as "12 / 340". A
        ''' failure clears the grid but keeps the cache.
        ''' </summary>
        Private Sub SearchProductsNow()
            Dim searchText As String = _searchEdit.Text.Trim()
            If searchText.Length < MinimumSearchLength Then
                ShowAllProducts()
                Return
            End If

            Try
                Cursor = Cursors.WaitCursor

                Dim filteredProducts As List(Of QuickMenuProduct) =
                    _allProducts.FindAll(Function(product) ProductMatches(product, searchText))

                BindProducts(filteredProducts, False)

                _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
                _statusLabel.Text = If(
                    filteredProducts.Count = 0,
                    "Uyğun məhsul tapılmadı.",
                    filteredProducts.Count.ToString() & " / " & _allProducts.Count.ToString() & " məhsul göstərilir. İki dəfə klikləyərək seçə bilərsiniz.")
            Catch ex As Exception
                ClearProducts("Məhsullar süzülmədi: " & ex.Message, True)
            Finally
                Cursor = Cursors.Default
            End Try
        End Sub

        Private Sub BindProducts(products As List(Of QuickMenuProduct), bestFit As Boolean)
            ' Clearing first makes the grid rebind even when the same list instance is passed
            ' again, as ShowAllProducts does with the cache.
            _productsGrid.DataSource = Nothing
            _productsGrid.DataSource = products

            If bestFit Then
                _productsView.BestFitColumns()
                ' Looks the column up by the string that equals the ProductName field name. After
                ' best-fit it is widened to at least 300 pixels.
                Dim nameColumn As GridColumn = _productsView.Columns("ProductName")
                If nameColumn IsNot Nothing AndAlso nameColumn.Width < 300 Then
                    nameColumn.Width = 300
                End If
            End If

            ' The select button is enabled only when the bound list has at least one row.
            _selectButton.Enabled = products IsNot Nothing AndAlso products.Count > 0
        End Sub

        ''' <summary>
        ''' A product matches if any of name, code, barcode or id contains the text. A Nothing entry
        ''' never matches.
        ''' </summary>
        Private Shared Function ProductMatches(product As QuickMenuProduct, searchText As String) As Boolean
            If product Is Nothing Then
                Return False
            End If

            Return ContainsText(product.ProductName, searchText) OrElse
                   ContainsText(product.ProductCode, searchText) OrElse
                   ContainsText(product.Barcode, searchText) OrElse
                   ContainsText(product.ProductId, searchText)
        End Function

        Private Shared Function ContainsText(value As String, searchText As String) As Boolean
            ' A Nothing field counts as empty. The match is a culture-aware substring search that
            ' ignores case, so "m-0" matches "M-001".
            Return (If(value, String.Empty)).IndexOf(searchText, StringComparison.CurrentCultureIgnoreCase) >= 0
        End Function

        ''' <summary>
        ''' Leaves the cache untouched and disables selection. The text is red for errors and grey
        ''' otherwise.
        ''' </summary>
        Private Sub ClearProducts(message As String, Optional isError As Boolean = False)
            _productsGrid.DataSource = Nothing
            _selectButton.Enabled = False
            _statusLabel.ForeColor = If(isError, Color.FromArgb(220, 38, 38), Color.FromArgb(100, 116, 139))
            _statusLabel.Text = message
        End Sub

        Private Sub ProductsViewDoubleClick(sender As Object, e As EventArgs)
            AcceptSelectedProduct()
        End Sub

        Private Sub ProductsViewFocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
            ' If no row is focused, for example after an empty filter result, the button turns
            ' off.
            _selectButton.Enabled = TypeOf _productsView.GetFocusedRow() Is QuickMenuProduct
        End Sub

        ''' <summary>
        ''' Enter on the grid picks the focused product. SuppressKeyPress keeps the key from being
        ''' processed further.
        ''' </summary>
        Private Sub ProductsViewKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode <> Keys.Enter Then
                Return
            End If

            AcceptSelectedProduct()
            e.SuppressKeyPress = True
        End Sub

        Private Sub SelectButtonClick(sender As Object, e As EventArgs)
            AcceptSelectedProduct()
        End Sub

        ''' <summary>
        ''' Double-click, Enter and the button all end here. With no focused product, a red prompt
        ''' appears and the dialog stays open. Otherwise the product is stored and the dialog closes
        ''' with OK.
        ''' </summary>
        Private Sub AcceptSelectedProduct()
            Dim focusedProduct As QuickMenuProduct = TryCast(_productsView.GetFocusedRow(), QuickMenuProduct)
            If focusedProduct Is Nothing Then
                _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
                _statusLabel.Text = "Əvvəl siyahıdan məhsul seçin."
                Return
            End If

            _SelectedProduct = focusedProduct
            DialogResult = DialogResult.OK
            Close()
        End Sub

    End Class

End Namespace
