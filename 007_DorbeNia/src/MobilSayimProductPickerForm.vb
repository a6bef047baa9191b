Imports System.Windows.Forms
Imports DevExpress.XtraEditors

''' <summary>
''' Modal product picker: the constructor builds the layout and fills the grid, typing re-runs
''' the search after a pause, and a double-click or the button stores the chosen row as
''' SelectedProduct and closes with OK.
''' </summary>
Friend Class MobilSayimProductPickerForm
    Inherits XtraForm

    ''' <summary>
    ''' Runs the searches and turns a chosen grid row into a product object.
    ''' </summary>
    Private ReadOnly _repository As MobilSayimRepository
    ''' <summary>
    ''' Set only in SelectCurrent, so it stays Nothing when the dialog is closed without a
    ''' choice.
    ''' </summary>
    Public Property SelectedProduct As MobilSayimProduct

    Public Sub New(repository As MobilSayimRepository)
        _repository = repository
        Text = "Məhsul seç"
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Drawing.Size(760, 520)
        MinimumSize = New Drawing.Size(620, 420)

        _search.Dock = DockStyle.Top
        _search.Properties.NullValuePrompt = "Ad, barkod və ya kod yazın"
        _search.Properties.NullValuePromptShowForEmptyValue = True
        _search.Height = 34
        AddHandler _search.EditValueChanged, AddressOf SearchChanged

        _grid.Dock = DockStyle.Fill
        _grid.ReadOnly = True
        _grid.AllowUserToAddRows = False
        _grid.AllowUserToDeleteRows = False
        _grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        _grid.MultiSelect = False
        _grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        _grid.RowHeadersVisible = False
        AddHandler _grid.CellDoubleClick, AddressOf GridDoubleClick

        Dim added = New SimpleButton With {.Text = "Seçiləni əlavə et", .Dock = DockStyle.Bottom, .Height = 42}
        AddHandler added.Click, AddressOf SelectCurrent
        ' The Fill grid is added first so that it is docked last and takes only the space left
        ' by the search box and the button.
        Controls.Add(_grid)
        Controls.Add(added)
        Controls.Add(_search)

        ' Debounce: SearchChanged restarts this timer on every edit, so typing five characters
        ' quickly runs one search, 350 ms after the last key.
        _timer.Interval = 350
        AddHandler _timer.Tick, AddressOf SearchTimerTick
        ' Fills the grid before the form is shown, using the still empty search text.
        LoadProducts()
    End Sub

    Private Sub SearchChanged(sender As Object, e As EventArgs)
        _timer.Stop()
        _timer.Start()
    End Sub

    Private Sub SearchTimerTick(sender As Object, e As EventArgs)
        ' Stopping first makes each pause in typing cause exactly one search.
        _timer.Stop()
        LoadProducts()
    End Sub

    Private Sub LoadProducts()
        Try
            Dim table = _repository.SearchProducts(_search.Text)
            ' Rebinding rebuilds the columns, so hiding the id column and setting the captions
            ' must be repeated after every search; any column the query does not return is
            ' skipped.
            _grid.DataSource = table
            If _grid.Columns.Contains("id") Then _grid.Columns("id").Visible = False
            SetHeader("mehsul", "Məhsul")
            SetHeader("barkod", "Barkod")
            SetHeader("kod", "Kod")
            SetHeader("qaliq", "Qalıq")
            SetHeader("qiymet", "Maya qiyməti")
            SetHeader("satisqiymeti", "Satış qiyməti")
        Catch ex As Exception
            ' On failure the grid keeps the previous results.
            MessageBox.Show(ex.Message, "Məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SetHeader(name As String, caption As String)
        If _grid.Columns.Contains(name) Then _grid.Columns(name).HeaderText = caption
    End Sub

    Private Sub GridDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        ' Row index -1 is the header row, so header double-clicks are ignored.
        If e.RowIndex >= 0 Then SelectCurrent(sender, EventArgs.Empty)
    End Sub

    Private Sub SelectCurrent(sender As Object, e As EventArgs)
        If _grid.CurrentRow Is Nothing Then Return
        ' The row is a DataRowView only when the grid is bound to a DataTable; otherwise
        ' nothing is selected.
        Dim rowView = TryCast(_grid.CurrentRow.DataBoundItem, DataRowView)
        If rowView Is Nothing Then Return
        SelectedProduct = _repository.ProductFromRow(rowView.Row)
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
