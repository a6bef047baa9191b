Imports System
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public NotInheritable Class SatisKampaniyaHedefSecimiControl

    ''' <summary>
    ''' Caps how many rows the available grid builds at once. RebuildAvailableGrid reads one extra
    ''' item to tell whether more matches exist, and the select-all button acts on the same first
    ''' rows.
    ''' </summary>
    Private Const MaxVisibleOptionCount As Integer = 500
    ''' <summary>
    ''' Holds options in load order, with the first one kept for each key. This order is the row
    ''' order of the available grid and the order that searches walk.
    ''' </summary>
    Private ReadOnly _options As New List(Of SatisKampaniyaHedefOptionu)()
    ''' <summary>
    ''' Looks up an option by its Acar key, ignoring case. The available grid's checkbox handler
    ''' uses it to turn a row's hidden key back into an option. It always holds the same items as
    ''' _options.
    ''' </summary>
    Private ReadOnly _optionsByKey As New Dictionary(Of String, SatisKampaniyaHedefOptionu)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Holds the current selection under the same case-insensitive keys. Every path that adds to it
    ''' takes the option from _options or _optionsByKey, so it only ever holds loaded options.
    ''' </summary>
    Private ReadOnly _selected As New Dictionary(Of String, SatisKampaniyaHedefOptionu)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Is true while code changes the grids or the search box, so that cell-value and search events
    ''' are ignored during programmatic updates. The rebuild and refresh methods set it and then
    ''' restore it.
    ''' </summary>
    Private _isUpdating As Boolean

    ''' <summary>
    ''' Is raised after every change attempt, even when nothing actually changed. This includes
    ''' LoadOptions, ClearOptions and a clear with an empty selection.
    ''' </summary>
    Public Event SelectionChanged As EventHandler

    Public Sub New()
        BackColor = SatisKampaniyaUiStyle.CardBackground

        Dim root As New System.Windows.Forms.TableLayoutPanel With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 3,
            .BackColor = SatisKampaniyaUiStyle.CardBackground,
            .Padding = New System.Windows.Forms.Padding(0)
        }

        ' The rows are a fixed 48 px search bar, the two grids filling the remaining height, and a
        ' fixed 34 px footer for the count and status labels.
        root.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0F))
        root.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0F))
        root.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0F))

        Dim searchBar As New System.Windows.Forms.TableLayoutPanel With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .ColumnCount = 4,
            .Padding = New System.Windows.Forms.Padding(0, 4, 0, 6)
        }
        ' The search box takes all width not used by the two fixed button columns and a 1 px
        ' trailing column.
        searchBar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0F))
        searchBar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 132.0F))
        searchBar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0F))
        searchBar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0F))

        _searchEdit = New DevExpress.XtraEditors.TextEdit With {
            .Dock = System.Windows.Forms.DockStyle.Fill
        }
        _searchEdit.Properties.NullValuePrompt = "Siyahıda axtar..."
        _searchEdit.Properties.NullValuePromptShowForEmptyValue = True
        _searchEdit.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0F)
        AddHandler _searchEdit.EditValueChanged, AddressOf SearchChanged

        ' Debounces typing: each edit restarts this 250 ms timer, so the available grid is rebuilt
        ' once the user pauses rather than on every keystroke.
        _searchTimer = New System.Windows.Forms.Timer With {.Interval = 250}
        AddHandler _searchTimer.Tick, AddressOf SearchTimerTick

        _selectAllButton = SatisKampaniyaUiStyle.CreateButton("Görünənləri seç", 124, Nothing)
        _selectAllButton.Dock = System.Windows.Forms.DockStyle.Fill
        AddHandler _selectAllButton.Click, AddressOf SelectAllClick

        _clearButton = SatisKampaniyaUiStyle.CreateButton("Seçimi təmizlə", 134, Nothing)
        _clearButton.Dock = System.Windows.Forms.DockStyle.Fill
        AddHandler _clearButton.Click, AddressOf ClearClick

        searchBar.Controls.Add(_searchEdit, 0, 0)
        searchBar.Controls.Add(_selectAllButton, 1, 0)
        searchBar.Controls.Add(_clearButton, 2, 0)

        Dim pickerLayout As New System.Windows.Forms.SplitContainer With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .Orientation = System.Windows.Forms.Orientation.Vertical,
            .SplitterWidth = 7,
            .BackColor = SatisKampaniyaUiStyle.PageBackground
        }
        ' Gives the available-options card the wider left pane. The selected list sits to the
        ' right of the 7 px splitter.
        pickerLayout.SplitterDistance = 535
        pickerLayout.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 4, 0)
        pickerLayout.Panel2.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)

        _availableGrid = CreateAvailableGrid()
        _selectedGrid = CreateSelectedGrid()
        Dim availablePanel As System.Windows.Forms.Panel = CreateGridCard("Mövcud seçimlər", _availableGrid)
        Dim selectedPanel As System.Windows.Forms.Panel = CreateGridCard("Seçilənlər", _selectedGrid)
        pickerLayout.Panel1.Controls.Add(availablePanel)
        pickerLayout.Panel2.Controls.Add(selectedPanel)

        _countLabel = New System.Windows.Forms.Label With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .TextAlign = System.Drawing.ContentAlignment.MiddleLeft,
            .Font = New System.Drawing.Font("Segoe UI", 9.5F, System.Drawing.FontStyle.Bold),
            .ForeColor = SatisKampaniyaUiStyle.PrimaryColor,
            .Text = "0 seçim"
        }
        _emptyLabel = New System.Windows.Forms.Label With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .TextAlign = System.Drawing.ContentAlignment.MiddleRight,
            .Font = New System.Drawing.Font("Segoe UI", 9.0F),
            .ForeColor = SatisKampaniyaUiStyle.MutedTextColor,
            .Text = String.Empty
        }

        Dim footer As New System.Windows.Forms.TableLayoutPanel With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .ColumnCount = 2
        }
        footer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0F))
        footer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0F))
        footer.Controls.Add(_countLabel, 0, 0)
        footer.Controls.Add(_emptyLabel, 1, 0)

        root.Controls.Add(searchBar, 0, 0)
        root.Controls.Add(pickerLayout, 0, 1)
        root.Controls.Add(footer, 0, 2)
        Controls.Add(root)
    End Sub

    ''' <summary>
    ''' Returns a new list on each call. Unlike SelectedOptions, it is not sorted by Ad.
    ''' </summary>
    Public ReadOnly Property SelectedKeys As List(Of String)
        Get
            Return _selected.Keys.ToList()
        End Get
    End Property

    Public ReadOnly Property SelectedOptions As List(Of SatisKampaniyaHedefOptionu)
        Get
            ' Sorts by Ad with the default string comparer, the same order the selected grid
            ' shows.
            Return _selected.Values.OrderBy(Function(item) item.Ad).ToList()
        End Get
    End Property

    ''' <summary>
    ''' Disabling the control also blocks its child editors and grids while data loads. The next
    ''' rebuild overwrites the loading text in the status label.
    ''' </summary>
    Public Sub SetLoading(isLoading As Boolean)
        Enabled = Not isLoading
        Cursor = If(isLoading, System.Windows.Forms.Cursors.WaitCursor, System.Windows.Forms.Cursors.Default)
        _emptyLabel.Text = If(isLoading, "Məlumatlar yüklənir...", String.Empty)
    End Sub

    Public Sub LoadOptions(options As IEnumerable(Of SatisKampaniyaHedefOptionu), selectedKeys As IEnumerable(Of String))
        ' Keeps handlers quiet while the search box and both grids are reset, so clearing the
        ' search text does not start the timer.
        _isUpdating = True
        Try
            _searchTimer.Stop()
            _searchEdit.EditValue = Nothing
            _options.Clear()
            _optionsByKey.Clear()
            _selected.Clear()

            If options IsNot Nothing Then
                ' Skips null options and blank keys. A later option whose key matches an earlier
                ' one, ignoring case, is dropped. For example, keys "A1", "a1", "B2" keep only the
                ' first "A1" and "B2".
                For Each [option] In options.Where(Function(value) value IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(value.Acar))
                    If _optionsByKey.ContainsKey([option].Acar) Then Continue For
                    _options.Add([option])
                    _optionsByKey.Add([option].Acar, [option])
                Next
            End If

            ' Requested keys that match no loaded option are dropped silently. With the example
            ' options, selectedKeys {"b2", "X"} selects only B2.
            Dim desiredKeys As New HashSet(Of String)(If(selectedKeys, Enumerable.Empty(Of String)()), StringComparer.OrdinalIgnoreCase)
            For Each [option] In _options
                If desiredKeys.Contains([option].Acar) Then _selected([option].Acar) = [option]
            Next

            RebuildAvailableGrid()
            RebuildSelectedGrid()
        Finally
            _isUpdating = False
        End Try
        ' Raised after the flag is reset, so listeners see the finished state even when the load
        ' cleared everything.
        RaiseEvent SelectionChanged(Me, EventArgs.Empty)
    End Sub

    Public Sub ClearOptions()
        ' Passing Nothing for both arguments empties the options and the selection, clears the
        ' search, and still raises SelectionChanged.
        LoadOptions(Nothing, Nothing)
    End Sub

    Private Function CreateAvailableGrid() As System.Windows.Forms.DataGridView
        Dim grid As New System.Windows.Forms.DataGridView With {
            .Dock = System.Windows.Forms.DockStyle.Fill
        }
        SatisKampaniyaUiStyle.StyleGrid(grid)
        ' The column order here (Secildi, Acar, Ad, Detal) must match the positional values passed
        ' to Rows.Add in RebuildAvailableGrid.
        grid.Columns.Add(New System.Windows.Forms.DataGridViewCheckBoxColumn With {
            .Name = "Secildi",
            .HeaderText = "Seç",
            .Width = 48,
            .SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        })
        grid.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn With {.Name = "Acar", .Visible = False})
        grid.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn With {
            .Name = "Ad",
            .HeaderText = "Ad",
            .AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill,
            .MinimumWidth = 180,
            .ReadOnly = True
        })
        grid.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn With {
            .Name = "Detal",
            .HeaderText = "Əlavə məlumat",
            .Width = 210,
            .ReadOnly = True
        })
        ' These three handlers work together. The dirty handler commits each checkbox click at
        ' once, the value-changed handler then updates _selected, and a double-click sets the
        ' checkbox value, which goes through the same value-changed path.
        AddHandler grid.CurrentCellDirtyStateChanged, AddressOf AvailableGridDirty
        AddHandler grid.CellValueChanged, AddressOf AvailableGridValueChanged
        AddHandler grid.CellDoubleClick, AddressOf AvailableGridDoubleClick
        Return grid
    End Function

    Private Function CreateSelectedGrid() As System.Windows.Forms.DataGridView
        Dim grid As New System.Windows.Forms.DataGridView With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .ReadOnly = True
        }
        SatisKampaniyaUiStyle.StyleGrid(grid)
        grid.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn With {.Name = "Acar", .Visible = False})
        grid.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn With {
            .Name = "Ad",
            .HeaderText = "Seçilən",
            .AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill,
            .MinimumWidth = 150
        })
        ' The button column still raises CellContentClick although the grid is read-only.
        ' UseColumnTextForButtonValue shows the column's Text on every row, so Rows.Add in
        ' RebuildSelectedGrid supplies only the key and the name.
        grid.Columns.Add(New System.Windows.Forms.DataGridViewButtonColumn With {
            .Name = "Sil",
            .HeaderText = "",
            .Text = "Çıxar",
            .UseColumnTextForButtonValue = True,
            .Width = 72
        })
        AddHandler grid.CellContentClick, AddressOf SelectedGridContentClick
        Return grid
    End Function

    Private Shared Function CreateGridCard(title As String, grid As System.Windows.Forms.DataGridView) As System.Windows.Forms.Panel
        Dim panel As New System.Windows.Forms.Panel With {
            .Dock = System.Windows.Forms.DockStyle.Fill,
            .BackColor = SatisKampaniyaUiStyle.CardBackground,
            .Padding = New System.Windows.Forms.Padding(0)
        }
        Dim titleLabel As New System.Windows.Forms.Label With {
            .Dock = System.Windows.Forms.DockStyle.Top,
            .Height = 34,
            .TextAlign = System.Drawing.ContentAlignment.MiddleLeft,
            .Text = title,
            .Font = New System.Drawing.Font("Segoe UI", 10.0F, System.Drawing.FontStyle.Bold),
            .ForeColor = SatisKampaniyaUiStyle.TextColor
        }
        ' The grid is added before the title because docking runs from the last-added control. The
        ' top-docked label is placed first and the grid fills what is left.
        panel.Controls.Add(grid)
        panel.Controls.Add(titleLabel)
        Return panel
    End Function

    Private Sub SearchChanged(sender As Object, e As EventArgs)
        If _isUpdating Then Return
        _searchTimer.Stop()
        _searchTimer.Start()
    End Sub

    Private Sub SearchTimerTick(sender As Object, e As EventArgs)
        ' Stops itself so that each pause in typing causes a single rebuild.
        _searchTimer.Stop()
        RebuildAvailableGrid()
    End Sub

    Private Sub SelectAllClick(sender As Object, e As EventArgs)
        ' Adds only the first MaxVisibleOptionCount matches of the current search. Selected
        ' options outside the search stay selected.
        For Each [option] In VisibleFilteredOptions()
            _selected([option].Acar) = [option]
        Next
        RefreshSelectionViews()
    End Sub

    Private Sub ClearClick(sender As Object, e As EventArgs)
        _selected.Clear()
        RefreshSelectionViews()
    End Sub

    Private Sub AvailableGridDirty(sender As Object, e As EventArgs)
        ' Without this commit, a checkbox change stays uncommitted until the cell loses focus, so
        ' CellValueChanged and the selection update would lag behind the click.
        If _availableGrid.IsCurrentCellDirty Then _availableGrid.CommitEdit(System.Windows.Forms.DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub AvailableGridValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Reacts only to user edits of the checkbox column. Programmatic rebuilds run with
        ' _isUpdating set, and header events have a negative row index.
        If _isUpdating OrElse e.RowIndex < 0 OrElse e.ColumnIndex <> _availableGrid.Columns("Secildi").Index Then Return
        Dim row = _availableGrid.Rows(e.RowIndex)
        ' A missing key becomes an empty string, which finds no option and leaves the selection
        ' unchanged.
        Dim key = Convert.ToString(row.Cells("Acar").Value)
        Dim [option] As SatisKampaniyaHedefOptionu = Nothing
        If Not _optionsByKey.TryGetValue(key, [option]) Then Return
        If Convert.ToBoolean(row.Cells("Secildi").Value) Then
            _selected(key) = [option]
        Else
            _selected.Remove(key)
        End If
        ' Only the selected grid is rebuilt here. Clearing the available grid's rows in the middle
        ' of its own cell event would discard the row being edited.
        RebuildSelectedGrid()
        OnSelectionChanged()
    End Sub

    Private Sub AvailableGridDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        If e.RowIndex < 0 Then Return
        Dim cell = _availableGrid.Rows(e.RowIndex).Cells("Secildi")
        ' Setting the cell's Value raises CellValueChanged, so the selection update happens in
        ' AvailableGridValueChanged.
        cell.Value = Not Convert.ToBoolean(cell.Value)
    End Sub

    Private Sub SelectedGridContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        If e.RowIndex < 0 OrElse e.ColumnIndex <> _selectedGrid.Columns("Sil").Index Then Return
        Dim key = Convert.ToString(_selectedGrid.Rows(e.RowIndex).Cells("Acar").Value)
        ' The full refresh below also unchecks the matching row in the available grid if that row
        ' is currently shown.
        _selected.Remove(key)
        RefreshSelectionViews()
    End Sub

    Private Sub RefreshSelectionViews()
        ' Both grids are rebuilt under the flag so that setting the checkbox values cannot
        ' re-enter AvailableGridValueChanged. The event is raised only after the flag is cleared.
        _isUpdating = True
        Try
            RebuildAvailableGrid()
            RebuildSelectedGrid()
        Finally
            _isUpdating = False
        End Try
        OnSelectionChanged()
    End Sub

    Private Sub RebuildAvailableGrid()
        ' Saves the caller's flag so that nested calls from LoadOptions or RefreshSelectionViews
        ' still leave it set on return, while a call from the timer clears it again.
        Dim oldSuppressEvents = _isUpdating
        _isUpdating = True
        ' Reading one item past the cap shows whether there are more matches without counting them
        ' all. For example, 800 matches give 501 items, hasExtraItems is true, item 500 is
        ' removed, and 500 rows are shown.
        Dim visibleItems = FilteredOptions().Take(MaxVisibleOptionCount + 1).ToList()
        Dim hasExtraItems = visibleItems.Count > MaxVisibleOptionCount
        If hasExtraItems Then visibleItems.RemoveAt(MaxVisibleOptionCount)
        _availableGrid.SuspendLayout()
        Try
            _availableGrid.Rows.Clear()
            For Each [option] In visibleItems
                ' Each row's checkbox reflects whether its key is in _selected, so checks persist
                ' across searches and rebuilds.
                _availableGrid.Rows.Add(_selected.ContainsKey([option].Acar), [option].Acar, [option].Ad, [option].Detal)
            Next
            ' Checks are made in order of precedence: no options loaded at all, then no matches
            ' for the search, then results cut at the cap.
            If _options.Count = 0 Then
                _emptyLabel.Text = "Bu bölmə üçün məlumat tapılmadı."
            ElseIf _availableGrid.Rows.Count = 0 Then
                _emptyLabel.Text = "Axtarışa uyğun məlumat yoxdur."
            ElseIf hasExtraItems Then
                _emptyLabel.Text = "İlk 500 nəticə göstərilir. Daha dəqiq axtarış yazın."
            Else
                _emptyLabel.Text = String.Empty
            End If
        Finally
            _availableGrid.ResumeLayout()
            _isUpdating = oldSuppressEvents
        End Try
    End Sub

    Private Sub RebuildSelectedGrid()
        _selectedGrid.SuspendLayout()
        Try
            _selectedGrid.Rows.Clear()
            ' The footer count is updated here, so every path that changes the selection and
            ' rebuilds this grid keeps the count in step.
            For Each [option] In _selected.Values.OrderBy(Function(value) value.Ad)
                _selectedGrid.Rows.Add([option].Acar, [option].Ad)
            Next
            _countLabel.Text = $"{_selected.Count} seçim"
        Finally
            _selectedGrid.ResumeLayout()
        End Try
    End Sub

    Private Function FilteredOptions() As IEnumerable(Of SatisKampaniyaHedefOptionu)
        ' The text is trimmed, so a search of only spaces shows every option.
        Dim term = (If(_searchEdit.Text, String.Empty)).Trim()
        If term.Length = 0 Then Return _options
        ' Matches the term as a case-insensitive substring, using the current culture, in either
        ' Ad or Detal, with null fields treated as empty. For example, " ab " matches an Ad of
        ' "Kabab". The query is lazy and is evaluated again each time it is enumerated.
        Return _options.Where(Function(item) (If(item.Ad, String.Empty)).IndexOf(term, StringComparison.CurrentCultureIgnoreCase) >= 0 OrElse (If(item.Detal, String.Empty)).IndexOf(term, StringComparison.CurrentCultureIgnoreCase) >= 0)
    End Function

    Private Function VisibleFilteredOptions() As IEnumerable(Of SatisKampaniyaHedefOptionu)
        ' Uses the same cap and order as RebuildAvailableGrid, so select-all covers the rows that
        ' the grid would show for the current search text.
        Return FilteredOptions().Take(MaxVisibleOptionCount)
    End Function

    Private Sub OnSelectionChanged()
        RaiseEvent SelectionChanged(Me, EventArgs.Empty)
    End Sub
End Class
