Imports DorbeNia
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Loads the full product list once in OnShown and keeps it in _allProducts. Typing then filters
''' that in-memory list. The chosen row ends up in SelectedProduct, and the form closes with
''' DialogResult OK.
''' </summary>
Public NotInheritable Class QuickMenuProductPickerForm

    ''' <summary>
    ''' A trimmed search shorter than this shows the whole list instead of filtering. Typing, the
    ''' timer and Enter all follow this rule.
    ''' </summary>
    Private Const MinimumSearchLength As Integer = 2

    Private ReadOnly _service As QuickMenuDataService
    Private ReadOnly _initialSearchText As String
    ''' <summary>
    ''' The complete list from the service, and the only source that filtering reads. If loading
    ''' fails it is replaced by an empty list, so it is never Nothing.
    ''' </summary>
    Private _allProducts As List(Of QuickMenuProduct)

    ''' <summary>
    ''' Stays Nothing unless AcceptSelectedProduct ran with a focused product; it is set through the
    ''' backing field _SelectedProduct.
    ''' </summary>
    Public ReadOnly Property SelectedProduct As QuickMenuProduct

    ''' <summary>
    ''' Only the form and its controls are built here; no data is loaded until OnShown. slotId is
    ''' used only in the title.
    ''' </summary>
    Public Sub New(service As QuickMenuDataService, slotId As Integer, currentProductName As String)
        If service Is Nothing Then Throw New ArgumentNullException(NameOf(service))

        _service = service
        ' A null name becomes empty; an empty trimmed name picks the first title wording, and any
        ' other name picks the second.
        _initialSearchText = (If(currentProductName, String.Empty)).Trim()
        _allProducts = New List(Of QuickMenuProduct)()

        Me.Text = If(_initialSearchText.Length = 0, slotId.ToString() & "-ci xana üçün məhsul seçin", slotId.ToString() & "-ci xananın məhsulunu dəyişdirin")
        Me.Name = "QuickMenuProductPickerForm"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimumSize = New Size(780, 520)
        Me.Size = New Size(960, 640)
        Me.ShowInTaskbar = False
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.KeyPreview = True
        Me.BackColor = Color.FromArgb(248, 250, 252)
        Me.Font = New Font("Segoe UI", 9.0F)

        Dim rootPanel As New Panel() With {
            .Dock = DockStyle.Top,
            .Height = 114,
            .Padding = New Padding(20, 14, 20, 14),
            .BackColor = Color.White
        }

        Dim lblTitle As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 28,
            .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Text = "Məhsul adı, kodu və ya barkodunu yazın"
        }

        Dim lblHint As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 24,
            .Font = New Font("Segoe UI", 8.8F),
            .ForeColor = Color.FromArgb(100, 116, 139),
            .Text = "Bütün məhsullar göstərilir; 2-ci simvoldan sonra siyahı avtomatik süzülür"
        }

        _searchEdit = New TextEdit() With {
            .Dock = DockStyle.Bottom,
            .Height = 36
        }
        _searchEdit.Properties.Appearance.Font = New Font("Segoe UI", 10.5F)
        _searchEdit.Properties.Appearance.Options.UseFont = True
        _searchEdit.Properties.AutoHeight = False
        _searchEdit.Properties.NullValuePrompt = "Məsələn: alma, M-001 və ya 26000006"
        _searchEdit.Properties.NullValuePromptShowForEmptyValue = True

        ' Docked controls are laid out from the last one added: the title takes the top edge
        ' first, the hint sits under it, and the search box takes the bottom.
        rootPanel.Controls.Add(_searchEdit)
        rootPanel.Controls.Add(lblHint)
        rootPanel.Controls.Add(lblTitle)

        _productsGrid = New GridControl() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White
        }
        _productsView = New GridView(_productsGrid)
        _productsGrid.MainView = _productsView
        _productsGrid.ViewCollection.Add(_productsView)
        ConfigureProductsView()


        Dim footerPanel As New TableLayoutPanel() With {
            .Dock = DockStyle.Bottom,
            .Height = 66,
            .ColumnCount = 3,
            .RowCount = 1,
            .Padding = New Padding(18, 13, 18, 13),
            .BackColor = Color.White
        }
        footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 172.0F))
        footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 124.0F))

        _statusLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .AutoEllipsis = True,
            .TextAlign = ContentAlignment.MiddleLeft,
            .ForeColor = Color.FromArgb(71, 85, 105)
        }

        _selectButton = QuickMenuUiFactory.CreateActionButton("Seçiləni əlavə et", Color.FromArgb(16, 185, 129), 160)
        _selectButton.Dock = DockStyle.Fill
        _selectButton.Margin = New Padding(8, 0, 0, 0)
        ' Starts disabled; BindProducts and the focused-row handler turn it on once a row can be
        ' picked.
        _selectButton.Enabled = False

        _cancelButton = QuickMenuUiFactory.CreateActionButton("Ləğv et", Color.FromArgb(100, 116, 139), 112)
        _cancelButton.Dock = DockStyle.Fill
        _cancelButton.Margin = New Padding(8, 0, 0, 0)
        _cancelButton.DialogResult = DialogResult.Cancel

        footerPanel.Controls.Add(_statusLabel, 0, 0)
        footerPanel.Controls.Add(_selectButton, 1, 0)
        footerPanel.Controls.Add(_cancelButton, 2, 0)

        ' The Fill grid is added first so the footer and header panels claim their edges before it
        ' takes the remaining space.
        Me.Controls.Add(_productsGrid)
        Me.Controls.Add(footerPanel)
        Me.Controls.Add(rootPanel)

        ' Each edit restarts this timer, so filtering runs once, 280 ms after the last change.
        _searchTimer = New Timer() With {
            .Interval = 280
        }

        ' Escape closes with Cancel through _cancelButton; an unhandled Enter clicks the select
        ' button, which makes the same focused-row check as double-click.
        Me.AcceptButton = _selectButton
        Me.CancelButton = _cancelButton

        AddHandler _searchEdit.EditValueChanged, AddressOf SearchValueChanged
        AddHandler _searchEdit.KeyDown, AddressOf SearchEditKeyDown
        AddHandler _searchTimer.Tick, AddressOf SearchTimerTick
        AddHandler _productsView.DoubleClick, AddressOf ProductsViewDoubleClick
        AddHandler _productsView.FocusedRowChanged, AddressOf ProductsViewFocusedRowChanged
        AddHandler _productsView.KeyDown, AddressOf ProductsViewKeyDown
        AddHandler _selectButton.Click, AddressOf SelectButtonClick
    End Sub

    ''' <summary>
    ''' Loading waits until the form is on screen so the wait cursor and status text show during the
    ''' synchronous load; focus then goes to the search box.
    ''' </summary>
    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        LoadAllProducts()
        _searchEdit.Focus()
    End Sub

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

        Dim colName As New GridColumn() With {
            .Caption = "Məhsul",
            .FieldName = "ProductName",
            .Visible = True,
            .VisibleIndex = 0,
            .MinWidth = 260
        }
        Dim colCode As New GridColumn() With {
            .Caption = "Kod",
            .FieldName = "ProductCode",
            .Visible = True,
            .VisibleIndex = 1,
            .Width = 130
        }
        Dim colBarcode As New GridColumn() With {
            .Caption = "Barkod",
            .FieldName = "Barcode",
            .Visible = True,
            .VisibleIndex = 2,
            .Width = 180
        }
        Dim colPrice As New GridColumn() With {
            .Caption = "Qiymət",
            .FieldName = "Price",
            .Visible = True,
            .VisibleIndex = 3,
            .Width = 110
        }
        colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' Two decimals followed by the currency sign, so a price of 12.5 shows as 12.50 ₼.
        colPrice.DisplayFormat.FormatString = "0.00 ₼"
        colPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far

        _productsView.Columns.AddRange(New GridColumn() {colName, colCode, colBarcode, colPrice})
        ' Set after the columns join the view; the best-fit in BindProducts may resize it later.
        colName.Width = 430
    End Sub

    '--------------------------------------------------------------------
    ' Axtarış
    '--------------------------------------------------------------------
    Private Sub SearchValueChanged(sender As Object, e As EventArgs)
        ' Every edit cancels a pending search first, so the delay restarts from this keystroke.
        _searchTimer.Stop()

        Dim searchText As String = _searchEdit.Text.Trim()
        ' Short input skips the timer: clearing the box shows everything with the count text, and
        ' one character shows everything with a hint. Typing "a" shows the full list with the
        ' hint; typing "al" starts the 280 ms wait.
        If searchText.Length < MinimumSearchLength Then
            ShowAllProducts(If(searchText.Length = 0, String.Empty, "Süzmək üçün ən azı 2 simvol yazın. Bütün məhsullar göstərilir."))
            Return
        End If

        _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
        _statusLabel.Text = "Axtarılır..."
        _searchTimer.Start()
    End Sub

    Private Sub SearchTimerTick(sender As Object, e As EventArgs)
        ' Stopped first so the tick fires once per pause, not every 280 ms.
        _searchTimer.Stop()
        SearchProductsNow()
    End Sub

    ''' <summary>
    ''' Enter skips the delay: any pending tick is cancelled and the search runs at once, or the
    ''' full list returns for short input.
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

        ' Marks the Enter as handled, so no KeyPress follows for the editor.
        e.SuppressKeyPress = True
    End Sub

    '--------------------------------------------------------------------
    ' Məhsul yükləmə / filter
    '--------------------------------------------------------------------
    Private Sub LoadAllProducts()
        Try
            Cursor = Cursors.WaitCursor
            _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
            _statusLabel.Text = "Məhsullar yüklənir..."
            _statusLabel.Refresh()

            ' Runs on the UI thread, so the form does not respond until it returns. Columns are
            ' best-fitted only here, on the first full bind.
            _allProducts = _service.LoadProducts()
            BindProducts(_allProducts, True)

            _statusLabel.Text = If(_allProducts.Count = 0, "Məhsul tapılmadı.", _allProducts.Count.ToString() & " məhsul göstərilir. Yazaraq süzə bilərsiniz.")
        Catch ex As Exception
            ' On failure the list becomes empty rather than stale or Nothing. Later filtering and
            ' ShowAllProducts then show zero rows, and the exception text appears in red.
            _allProducts = New List(Of QuickMenuProduct)()
            ClearProducts("Məhsullar yüklənmədi: " & ex.Message, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds the cached full list without querying the service again. A null or blank message
    ''' gets the standard count text built from _allProducts.Count.
    ''' </summary>
    Private Sub ShowAllProducts(Optional message As String = Nothing)
        BindProducts(_allProducts, False)

        If String.IsNullOrWhiteSpace(message) Then
            _statusLabel.Text = If(_allProducts.Count = 0, "Məhsul tapılmadı.", _allProducts.Count.ToString() & " məhsul göstərilir. Yazaraq süzə bilərsiniz.")
        Else
            _statusLabel.Text = message
        End If

        _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
    End Sub

    Private Sub SearchProductsNow()
        Dim searchText As String = _searchEdit.Text.Trim()
        ' Rechecked so that both callers, the timer and Enter, follow the same short-input rule.
        If searchText.Length < MinimumSearchLength Then
            ShowAllProducts()
            Return
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' Filters only the cached list, with no new service call. FindAll keeps the original
            ' order and returns a new list, so _allProducts itself is untouched.
            Dim filteredProducts = _allProducts.FindAll(Function(product As QuickMenuProduct) ProductMatches(product, searchText))
            BindProducts(filteredProducts, False)

            _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
            ' The status shows matches over the total: 3 matches among 120 products gives "3 /
            ' 120" at the start of the message.
            _statusLabel.Text = If(filteredProducts.Count = 0, "Uyğun məhsul tapılmadı.", filteredProducts.Count.ToString() & " / " & _allProducts.Count.ToString() & " məhsul göstərilir. İki dəfə klikləyərək seçə bilərsiniz.")
        Catch ex As Exception
            ClearProducts("Məhsullar süzülmədi: " & ex.Message, True)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BindProducts(products As List(Of QuickMenuProduct), bestFit As Boolean)
        ' Clearing first makes the assignment a real change even when the same list instance is
        ' bound again, as ShowAllProducts does.
        _productsGrid.DataSource = Nothing
        _productsGrid.DataSource = products

        If bestFit Then
            ' Best-fit can leave the name column narrow when names are short, so it is widened
            ' back to at least 300 pixels.
            _productsView.BestFitColumns()
            Dim nameColumn As GridColumn = _productsView.Columns("ProductName")
            If nameColumn IsNot Nothing AndAlso nameColumn.Width < 300 Then nameColumn.Width = 300
        End If

        ' Enabled whenever any row is bound; FocusedRowChanged refines this, and
        ' AcceptSelectedProduct still rejects a missing row.
        _selectButton.Enabled = products IsNot Nothing AndAlso products.Count > 0
    End Sub

    ''' <summary>
    ''' A product matches if its name, code, barcode or id contains the text, so "m-0" matches code
    ''' "M-001" regardless of case.
    ''' </summary>
    Private Shared Function ProductMatches(product As QuickMenuProduct, searchText As String) As Boolean
        If product Is Nothing Then Return False

        Return ContainsText(product.ProductName, searchText) _
            OrElse ContainsText(product.ProductCode, searchText) _
            OrElse ContainsText(product.Barcode, searchText) _
            OrElse ContainsText(product.ProductId, searchText)
    End Function

    Private Shared Function ContainsText(value As String, searchText As String) As Boolean
        ' A culture-aware, case-insensitive substring test. A Nothing field counts as empty and so
        ' never matches the non-empty search text used here.
        Return (If(value, String.Empty)).IndexOf(searchText, StringComparison.CurrentCultureIgnoreCase) >= 0
    End Function

    ''' <summary>
    ''' Unbinds the grid and disables selection; the message is red for errors and grey otherwise.
    ''' </summary>
    Private Sub ClearProducts(message As String, Optional isError As Boolean = False)
        _productsGrid.DataSource = Nothing
        _selectButton.Enabled = False
        _statusLabel.ForeColor = If(isError, Color.FromArgb(220, 38, 38), Color.FromArgb(100, 116, 139))
        _statusLabel.Text = message
    End Sub

    '--------------------------------------------------------------------
    ' Seçim
    '--------------------------------------------------------------------
    Private Sub ProductsViewDoubleClick(sender As Object, e As EventArgs)
        AcceptSelectedProduct()
    End Sub

    Private Sub ProductsViewFocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        ' The button follows the focused row: it is enabled only while that row is a
        ' QuickMenuProduct, and disabled when no data row has focus.
        _selectButton.Enabled = TypeOf _productsView.GetFocusedRow() Is QuickMenuProduct
    End Sub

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

    Private Sub AcceptSelectedProduct()
        ' Double-click, Enter in the grid and the select button all act on the focused row.
        ' Without one the form stays open and shows a red prompt.
        Dim product = TryCast(_productsView.GetFocusedRow(), QuickMenuProduct)
        If product Is Nothing Then
            _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
            _statusLabel.Text = "Əvvəl siyahıdan məhsul seçin."
            Return
        End If

        ' The result is set before DialogResult, so a caller reading SelectedProduct after
        ' ShowDialog returns OK always finds a product.
        _SelectedProduct = product
        Me.DialogResult = DialogResult.OK
        Close()
    End Sub

End Class
End Namespace
