Imports DevExpress.Utils
Imports DevExpress.XtraEditors

''' <summary>
''' Edits one count identified by id, with every load, save, delete and completion going through
''' MobilSayimRepository. A scan or pick writes its row, saves at once and reloads. Edits typed into
''' the grid or the note only mark the form dirty until the user saves.
''' </summary>
Public Class sayimfakturam

    ''' <summary>
    ''' Created in the parameterless constructor, so every instance has one before Load runs.
    ''' </summary>
    Private ReadOnly _repository As MobilSayimRepository
    ''' <summary>
    ''' Assigned only by the Long constructor; an instance built with New() alone keeps 0, which the
    ''' Load handler rejects.
    ''' </summary>
    Private ReadOnly _countId As Long
    ''' <summary>
    ''' Stays Nothing until LoadCount succeeds. IsDraft decides whether anything can be edited, and
    ''' a non-draft header turns SaveInternal into a no-op that returns True.
    ''' </summary>
    Private _header As MobilSayimHeader
    ''' <summary>
    ''' Replaced on every LoadCount and bound straight to the grid, so FindLine, RefreshTotals and
    ''' SaveCount all work on the rows the user sees.
    ''' </summary>
    Private _lines As DataTable

    ''' <summary>
    ''' True while LoadCount fills the controls, so the change handlers ignore those writes and do
    ''' not mark the form dirty.
    ''' </summary>
    Private _loading As Boolean
    ''' <summary>
    ''' Set by grid edits, note edits and product adds; cleared by a successful save and by
    ''' LoadCount. The refresh and closing prompts read it.
    ''' </summary>
    Private _dirty As Boolean
    ''' <summary>
    ''' Lets FormClosing skip the unsaved-changes prompt, both after a load failure and after
    ''' save-and-exit.
    ''' </summary>
    Private _allowClose As Boolean

    ''' <summary>
    ''' Built in code rather than in the designer; ConfigureForm places these on the bottom and
    ''' barcode panels and wires their handlers.
    ''' </summary>
    Private ReadOnly _completeButton As New DevExpress.XtraEditors.SimpleButton()
    Private ReadOnly _refreshButton As New DevExpress.XtraEditors.SimpleButton()
    ''' <summary>
    ''' Mirrors My.Settings.sayimMiqdarMayaSor. AddOrEditProduct reads the setting, not this box, so
    ''' the CheckedChanged handler must keep the two in step.
    ''' </summary>
    Private ReadOnly _askQuantityPriceCheck As New DevExpress.XtraEditors.CheckEdit()

    ''' <summary>
    ''' Leaves _countId at 0, so a form opened through this constructor alone shows an error on Load
    ''' and closes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        _repository = New MobilSayimRepository()
    End Sub

    Public Sub New(ByVal countId As Long)
        ' Me.New() runs InitializeComponent and creates the repository first; _countId is
        ' ReadOnly, so it can only be assigned here.
        Me.New()
        _countId = countId
    End Sub

    Private Sub sayimfakturam_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' A missing id, a schema failure or a missing header all end in the same catch. It
            ' shows the message and closes the form without the dirty prompt.
            If _countId <= 0 Then Throw New InvalidOperationException("Sayım seçilməyib.")

            _repository.EnsureSchema(False)
            ' ConfigureForm has to run before LoadCount, because LoadCount's ApplyReadOnlyState
            ' enables the complete button and columns that are set up here.
            ConfigureForm()
            LoadCount()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayım", MessageBoxButtons.OK, MessageBoxIcon.Error)
            _allowClose = True
            Close()
        End Try
    End Sub

    Private Sub ConfigureForm()
        Text = "Vahid sayım"
        LabelControl6.Text = "Sayım"
        LabelControl2.Text = "Yaradılıb"
        LabelControl3.Text = "Son yenilənmə"
        LabelControl5.Text = "Artıq miqdar"
        LabelControl7.Text = "Əskik miqdar"

        TextEdit3.Properties.ReadOnly = True
        DateEdit1.Properties.ReadOnly = True
        DateEdit2.Properties.ReadOnly = True

        ' The designer bound these editors to QaimelerBindingSource. Clearing the bindings lets
        ' LoadCount and RefreshTotals write values directly without a binding overwriting them.
        TextEdit3.DataBindings.Clear()
        DateEdit1.DataBindings.Clear()
        DateEdit2.DataBindings.Clear()
        SpinEdit1.DataBindings.Clear()
        SpinEdit4.DataBindings.Clear()
        TextEdit2.DataBindings.Clear()

        LinkLabel6.Visible = False

        _completeButton.Text = "Sayımı tamamla"
        _completeButton.Size = New Size(132, 27)
        _completeButton.Location = New Point(400, 100)
        _completeButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        AddHandler _completeButton.Click, AddressOf CompleteButton_Click
        PanelControl3.Controls.Add(_completeButton)

        _refreshButton.Text = "Yenilə"
        _refreshButton.Size = New Size(82, 27)
        _refreshButton.Location = New Point(538, 100)
        _refreshButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        AddHandler _refreshButton.Click, AddressOf RefreshButton_Click
        PanelControl3.Controls.Add(_refreshButton)

        _askQuantityPriceCheck.Text = "Əlavə edəndə miqdar və maya soruşulsun"
        _askQuantityPriceCheck.ToolTip = "Söndürüləndə hər barkod oxunuşu sayılan miqdarı 1 artırır."
        _askQuantityPriceCheck.Location = New Point(320, 5)
        _askQuantityPriceCheck.Size = New Size(300, 24)
        _askQuantityPriceCheck.Checked = My.Settings.sayimMiqdarMayaSor
        AddHandler _askQuantityPriceCheck.CheckedChanged, AddressOf AskQuantityPriceCheck_CheckedChanged
        PanelControl2.Controls.Add(_askQuantityPriceCheck)

        GridView1.OptionsBehavior.Editable = True
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowFooter = True
        GridView1.OptionsCustomization.AllowSort = True
        GridView1.OptionsCustomization.AllowFilter = True

        ' Hides every designer column and makes each read-only first. Only the ten configured
        ' below become visible; columns 10–13, 15 and 16 stay hidden.
        For Each column In GridView1.Columns
            column.Visible = False
            column.OptionsColumn.AllowEdit = False
        Next

        ConfigureColumn(GridColumn1, "mehsulad", "Məhsul", 0, 190)
        ConfigureColumn(GridColumn2, "barkod", "Barkod", 1, 115)
        ConfigureColumn(GridColumn3, "kod", "Kod", 2, 85)
        ConfigureColumn(GridColumn6, "evvelkiqaliq", "Sistem qalığı", 3, 90, "n3")
        ConfigureColumn(GridColumn7, "sayimqaliq", "Sayılan miqdar", 4, 100, "n3", True)
        ConfigureColumn(GridColumn4, "giren", "Artıq", 5, 75, "n3")
        ConfigureColumn(GridColumn5, "cixan", "Əskik", 6, 75, "n3")
        ConfigureColumn(GridColumn8, "girenqiymet", "Maya qiyməti", 7, 90, "n4", True)
        ConfigureColumn(GridColumn9, "satisqiymeti", "Satış qiyməti", 8, 90, "n4")
        ' GridColumn14 is reused. ConfigureColumn clears its designer expression and points it at
        ' ferqmebleg, which RecalculateRow fills as the signed difference times cost.
        ConfigureColumn(GridColumn14, "ferqmebleg", "Fərq məbləği", 9, 105, "n2")
    End Sub

    ''' <summary>
    ''' Saves the choice at once, so it outlives the session and is what the next scan reads.
    ''' </summary>
    Private Sub AskQuantityPriceCheck_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        My.Settings.sayimMiqdarMayaSor = _askQuantityPriceCheck.Checked
        My.Settings.Save()
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Asks only when there are unsaved edits. Reloading replaces _lines, so answering Yes
        ' drops those edits.
        If _dirty AndAlso MessageBox.Show("Saxlanılmamış dəyişikliklər silinəcək. Yeniləmək istəyirsiniz?", "Sayımı yenilə", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then
            Exit Sub
        End If

        Try
            LoadCount()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayımı yenilə", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the column at the given position, bound by field name, and editable only when asked.
    ''' The numeric format changes only when a format string is given; otherwise the designer's
    ''' format stays.
    ''' </summary>
    Private Shared Sub ConfigureColumn(ByVal column As DevExpress.XtraGrid.Columns.GridColumn, ByVal fieldName As String, ByVal caption As String, ByVal visibleIndex As Integer, ByVal width As Integer, Optional ByVal formatString As String = Nothing, Optional ByVal editable As Boolean = False)
        column.UnboundExpression = String.Empty
        column.FieldName = fieldName
        column.Caption = caption
        column.Visible = True
        column.VisibleIndex = visibleIndex
        column.Width = width
        column.OptionsColumn.AllowEdit = editable
        If Not String.IsNullOrWhiteSpace(formatString) Then
            column.DisplayFormat.FormatType = FormatType.Numeric
            column.DisplayFormat.FormatString = formatString
        End If
    End Sub

    ''' <summary>
    ''' Throws when the header is missing, and its callers catch that. The Finally clears _loading
    ''' even after an exception, so later edits still count as changes.
    ''' </summary>
    Private Sub LoadCount()
        _loading = True
        Try
            _header = _repository.LoadHeader(_countId)
            If _header Is Nothing Then Throw New InvalidOperationException("Sayım tapılmadı.")

            _lines = _repository.LoadLines(_countId)
            ' Binds the table directly in place of the designer's MalhereketBindingSource.
            GridControl1.DataSource = _lines

            TextEdit3.Text = _header.Name
            DateEdit1.EditValue = _header.CreatedAt
            DateEdit2.EditValue = _header.UpdatedAt
            TextEdit2.Text = _header.Note

            ' Runs after the header and lines are set, because both it and RefreshTotals base
            ' button states on IsDraft and on the row count.
            ApplyReadOnlyState()
            RefreshTotals()
            GridView1.BestFitColumns()
            _dirty = False
        Finally
            _loading = False
        End Try
    End Sub

    ''' <summary>
    ''' With no header, draft is False and everything locks. Only counted quantity and cost are
    ''' editable. Print and export depend only on the row count, so they also work for finished
    ''' counts.
    ''' </summary>
    Private Sub ApplyReadOnlyState()
        Dim draft = _header IsNot Nothing AndAlso _header.IsDraft
        GridColumn7.OptionsColumn.AllowEdit = draft
        GridColumn8.OptionsColumn.AllowEdit = draft

        TextEdit1.Enabled = draft
        TextEdit2.Properties.ReadOnly = Not draft
        LinkLabel1.Visible = draft
        LinkLabel5.Visible = draft
        LinkLabel3.Visible = draft
        SimpleButton1.Enabled = draft
        SimpleButton2.Enabled = draft
        _completeButton.Enabled = draft AndAlso _lines IsNot Nothing AndAlso _lines.Rows.Count > 0
        _completeButton.Visible = draft
        SimpleButton3.Enabled = _lines IsNot Nothing AndAlso _lines.Rows.Count > 0
        SimpleButton4.Enabled = _lines IsNot Nothing AndAlso _lines.Rows.Count > 0
    End Sub

    ''' <summary>
    ''' A scanner ending its input with Enter starts the lookup; SuppressKeyPress keeps that Enter
    ''' from reaching the editor.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        e.SuppressKeyPress = True
        axtaris()
    End Sub

    ''' <summary>
    ''' Blank or whitespace-only input does nothing. The Finally clears and refocuses the box even
    ''' when the product is not found or an error occurs, so the next scan starts empty.
    ''' </summary>
    Public Sub axtaris()
        Dim barcode = TextEdit1.Text.Trim()
        If barcode.Length = 0 Then Exit Sub

        Try
            Dim product = _repository.FindProduct(barcode)
            If product Is Nothing Then
                MessageBox.Show(barcode & " barkodlu məhsul tapılmadı.", "Barkod", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            AddOrEditProduct(product)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Barkod", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            TextEdit1.Clear()
            TextEdit1.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' The picker calls AddProductFromPicker whenever it reports a choice, so picked products go
    ''' through the same barcode path as scans.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            TextEdit1.Clear()
            TextEdit1.Focus()
            Using productForm As New stoksecim()
                productForm.ProductSelectedAction = AddressOf AddProductFromPicker
                productForm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Məhsul seçimi", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the barcode into the scan box and reuses axtaris, which clears the box again
    ''' afterwards.
    ''' </summary>
    Private Sub AddProductFromPicker(ByVal barcode As String)
        TextEdit1.Text = barcode
        axtaris()
    End Sub

    ''' <summary>
    ''' Does nothing on a finished count. An existing line supplies its counted quantity and cost as
    ''' starting values; a new product starts at 0 with product.Price. With asking turned off, a
    ''' line counted at 4 becomes 5 and a new product becomes 1.
    ''' </summary>
    Private Sub AddOrEditProduct(ByVal product As MobilSayimProduct)
        If _header Is Nothing OrElse Not _header.IsDraft Then Exit Sub

        Dim existing = FindLine(product.Id)
        Dim currentQuantity = If(existing Is Nothing, Decimal.Zero, MobilSayimRepository.ToDecimal(existing("sayimqaliq")))
        Dim currentPrice = If(existing Is Nothing, product.Price, MobilSayimRepository.ToDecimal(existing("girenqiymet")))

        If Not My.Settings.sayimMiqdarMayaSor Then
            ApplyProductValues(product, existing, currentQuantity + 1D, currentPrice)
            Exit Sub
        End If

        ' Cancelling the dialog leaves the row untouched and saves nothing.
        Using quantityForm As New MobilSayimQuantityForm(product, currentQuantity, currentPrice)
            If quantityForm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ApplyProductValues(product, existing, quantityForm.CountedQuantity, quantityForm.Price)
        End Using
    End Sub

    ''' <summary>
    ''' New rows get id 0, which marks them as not yet stored; row deletion relies on this.
    ''' evvelkiqaliq captures the product's quantity at the moment the row is added.
    ''' </summary>
    Private Sub ApplyProductValues(ByVal product As MobilSayimProduct, ByVal existing As DataRow, ByVal countedQuantity As Decimal, ByVal price As Decimal)
        If existing Is Nothing Then
            existing = _lines.NewRow()
            existing("id") = 0L
            existing("idmal") = product.Id
            existing("mehsulad") = product.Name
            existing("barkod") = product.Barcode
            existing("kod") = product.Code
            existing("evvelkiqaliq") = product.Quantity
            existing("satisqiymeti") = product.SalePrice
            existing("yenilendi") = DateTime.Now
            _lines.Rows.Add(existing)
        End If

        existing("sayimqaliq") = countedQuantity
        existing("girenqiymet") = price
        RecalculateRow(existing)
        _dirty = True

        ' On success the reload pulls stored ids, the totals and the button states. If the save
        ' fails, the row stays in _lines with _dirty set, so the user can save again.
        If SaveInternal(False) Then LoadCount()
    End Sub

    ''' <summary>
    ''' Scans the rows linearly and returns the first one whose idmal matches, or Nothing when none
    ''' match or the lines are not loaded yet.
    ''' </summary>
    Private Function FindLine(ByVal productId As Integer) As DataRow
        If _lines Is Nothing Then Return Nothing

        For Each row As DataRow In _lines.Rows
            If Convert.ToInt32(row("idmal")) = productId Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Reacts only to user edits of counted quantity or cost. A negative value shows a message and
    ''' reloads, which throws away every unsaved edit, not just this one.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If _loading OrElse e.RowHandle < 0 Then Exit Sub
        If e.Column.FieldName <> "sayimqaliq" AndAlso e.Column.FieldName <> "girenqiymet" Then Exit Sub

        Dim row = GridView1.GetDataRow(e.RowHandle)
        If row Is Nothing Then Exit Sub

        Dim countedQuantity = MobilSayimRepository.ToDecimal(row("sayimqaliq"))
        Dim price = MobilSayimRepository.ToDecimal(row("girenqiymet"))
        If countedQuantity < 0 OrElse price < 0 Then
            MessageBox.Show("Miqdar və maya qiyməti mənfi ola bilməz.")
            LoadCount()
            Exit Sub
        End If

        RecalculateRow(row)
        _dirty = True
        RefreshTotals()
    End Sub

    ''' <summary>
    ''' For example, with system quantity 10 and cost 2.5, a count of 7 gives giren 0, cixan 3 and
    ''' ferqmebleg -7.5. A count of 12 gives giren 2, cixan 0 and ferqmebleg 5. At most one of giren
    ''' and cixan is non-zero.
    ''' </summary>
    Private Shared Sub RecalculateRow(ByVal row As DataRow)
        Dim systemQuantity = MobilSayimRepository.ToDecimal(row("evvelkiqaliq"))
        Dim countedQuantity = MobilSayimRepository.ToDecimal(row("sayimqaliq"))
        Dim price = MobilSayimRepository.ToDecimal(row("girenqiymet"))

        row("giren") = If(countedQuantity > systemQuantity, countedQuantity - systemQuantity, Decimal.Zero)
        row("cixan") = If(countedQuantity < systemQuantity, systemQuantity - countedQuantity, Decimal.Zero)
        row("ferqmebleg") = (countedQuantity - systemQuantity) * price
    End Sub

    ''' <summary>
    ''' Sums quantities, not money, over every row of the table. The grid's find filter does not
    ''' affect these totals.
    ''' </summary>
    Private Sub RefreshTotals()
        If _lines Is Nothing Then Exit Sub

        Dim increaseTotal As Decimal = 0D
        Dim decreaseTotal As Decimal = 0D
        For Each row As DataRow In _lines.Rows
            increaseTotal += MobilSayimRepository.ToDecimal(row("giren"))
            decreaseTotal += MobilSayimRepository.ToDecimal(row("cixan"))
        Next

        SpinEdit1.EditValue = increaseTotal
        SpinEdit4.EditValue = decreaseTotal
        _completeButton.Enabled = _header IsNot Nothing AndAlso _header.IsDraft AndAlso _lines.Rows.Count > 0
        SimpleButton3.Enabled = _lines.Rows.Count > 0
        SimpleButton4.Enabled = _lines.Rows.Count > 0
    End Sub

    ''' <summary>
    ''' Returns True without saving when the count is not a draft, so callers go on as after a save.
    ''' A save error is shown here; callers only look at the result.
    ''' </summary>
    Private Function SaveInternal(ByVal showMessage As Boolean) As Boolean
        If _header Is Nothing OrElse Not _header.IsDraft Then Return True

        Try
            ' Pushes the cell being edited into _lines first; without this, the last value typed
            ' would not be saved.
            GridView1.PostEditor()
            GridView1.UpdateCurrentRow()
            _repository.SaveCount(_countId, TextEdit2.Text, CurrentUserId(), _lines)
            _dirty = False
            If showMessage Then MessageBox.Show("Sayım saxlanıldı.", "Sayım", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayımı saxla", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reloads after saving to pick up stored ids and the new update time.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton1.Click
        If SaveInternal(True) Then LoadCount()
    End Sub

    ''' <summary>
    ''' Closes only when the save succeeds; _allowClose skips the dirty prompt.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton2.Click
        If SaveInternal(False) Then
            _allowClose = True
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves before asking, so completion applies exactly what is on screen. A failed save stops
    ''' here, and answering No still leaves the count saved.
    ''' </summary>
    Private Sub CompleteButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        If _header Is Nothing OrElse Not _header.IsDraft Then Exit Sub
        If Not SaveInternal(False) Then Exit Sub

        If MessageBox.Show("Sayımı tamamlamaq istəyirsiniz? Stok fərqləri anbara tətbiq ediləcək.", "Sayımı tamamla", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then
            Exit Sub
        End If

        Try
            Dim result As MobilSayimCompletionResult = _repository.Complete(_countId, CurrentUserId())
            ' {0} is a line break; the other placeholders show the product, extra and short counts
            ' with their amounts from the completion result.
            MessageBox.Show(String.Format("Sayım tamamlandı.{0}Məhsul: {1}{0}Artıq: {2} ({3:n2} ₼){0}Əskik: {4} ({5:n2} ₼)", Environment.NewLine, result.ProductCount, result.ExtraCount, result.ExtraAmount, result.ShortCount, result.ShortAmount), "Sayım nəticəsi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reloads so the header state and lines match the repository after completion.
            LoadCount()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sayımı tamamla", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rows with id 0 were never stored, so only stored lines go to DeleteLine. The reload then
    ''' drops unsaved rows, and every other unsaved edit, too.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        If GridView1.FocusedRowHandle < 0 OrElse _header Is Nothing OrElse Not _header.IsDraft Then Exit Sub
        If MessageBox.Show("Seçilmiş məhsulu sayımdan silmək istəyirsiniz?", "Sətir sil", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub

        Try
            Dim row = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            Dim lineId = Convert.ToInt64(row("id"))
            If lineId > 0 Then _repository.DeleteLine(_countId, lineId)
            LoadCount()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sətir sil", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds a product from the row so AddOrEditProduct finds the same line by idmal. With
    ''' asking turned off, a double-click adds 1 to the count.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.DoubleClick
        If _header Is Nothing OrElse Not _header.IsDraft OrElse GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim row = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim product As New MobilSayimProduct() With {
            .Id = Convert.ToInt32(row("idmal")),
            .Name = Convert.ToString(row("mehsulad")),
            .Barcode = Convert.ToString(row("barkod")),
            .Code = Convert.ToString(row("kod")),
            .Quantity = MobilSayimRepository.ToDecimal(row("evvelkiqaliq")),
            .Price = MobilSayimRepository.ToDecimal(row("girenqiymet")),
            .SalePrice = MobilSayimRepository.ToDecimal(row("satisqiymeti"))
        }
        AddOrEditProduct(product)
    End Sub

    ''' <summary>
    ''' Filters only what the grid shows; totals and exports of the table are unaffected.
    ''' </summary>
    Private Sub TextEdit4_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextEdit4.EditValueChanged
        GridView1.FindFilterText = TextEdit4.Text
    End Sub

    ''' <summary>
    ''' Ignores writes made by LoadCount, so loading a note does not mark the form dirty.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextEdit2.EditValueChanged
        If Not _loading Then _dirty = True
    End Sub

    ''' <summary>
    ''' Works on the form's default instance, passing the product id as a string, and disposes it
    ''' after the modal dialog closes. It is also available on finished counts.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        Try
            Dim row = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            malhereketler.idmal = CStr(Convert.ToInt32(row("idmal")))
            malhereketler.LabelControl4.Text = Convert.ToString(row("mehsulad"))
            malhereketler.filtir()
            malhereketler.ShowDialog()
            malhereketler.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the default stock form with a new product row dated today. The new product is not
    ''' added to this count.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            yenistok.SimpleButton12.Visible = True
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Previews the grid as displayed, so it uses the visible columns and any active find filter.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton3.Click
        If _lines Is Nothing OrElse _lines.Rows.Count = 0 Then Exit Sub
        GridControl1.ShowPrintPreview()
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton4.Click
        ExportExcel()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ExportExcel()
    End Sub

    ''' <summary>
    ''' Does nothing when there are no lines. The suggested name combines the count id and the
    ''' current time, as in SAYIM-42-yyyyMMdd-HHmm.xlsx.
    ''' </summary>
    Private Sub ExportExcel()
        If _lines Is Nothing OrElse _lines.Rows.Count = 0 Then Exit Sub

        Using dialog As New SaveFileDialog() With {
            .Filter = "Excel faylı (*.xlsx)|*.xlsx",
            .FileName = "SAYIM-" & _countId.ToString() & "-" & DateTime.Now.ToString("yyyyMMdd-HHmm") & ".xlsx"
        }
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

            ' With AutoWidth off, the export keeps each column's own width instead of squeezing
            ' columns to the page.
            GridView1.OptionsPrint.AutoWidth = False
            GridView1.ExportToXlsx(dialog.FileName)
            If MessageBox.Show("Excel yaradıldı. Faylı açmaq istəyirsiniz?", "Excel", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                Process.Start(dialog.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Asks only when there are unsaved edits and closing was not explicitly allowed; any answer
    ''' but Yes cancels the close.
    ''' </summary>
    Private Sub sayimfakturam_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        If _allowClose OrElse Not _dirty Then Exit Sub
        Dim answer = MessageBox.Show("Saxlanılmamış dəyişikliklər var. Çıxmaq istəyirsiniz?", "Sayım", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If answer <> DialogResult.Yes Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Reads the user id from the login form's lookup; Nothing gives 0, and any conversion failure
    ''' also returns 0.
    ''' </summary>
    Private Shared Function CurrentUserId() As Integer
        Try
            Return Convert.ToInt32(giris.LookUpEdit1.EditValue)
        Catch
            Return 0
        End Try
    End Function

End Class
