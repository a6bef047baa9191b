' Stand-in for the DevExpress XtraGrid library (not the vendor's code): draws a GridControl's main view with a
' System.Windows.Forms.DataGridView in virtual mode (rows = the view's row handles), a footer strip for the summaries
' and a find box, and turns the DataGridView's mouse, key and edit events into the view's events.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid

    ''' <summary>The DataGridView the grid draws with: Enter does not jump a row unless the view asks for it.</summary>
    Friend Class GridTable
        Inherits DataGridView

        Public Property EnterMovesNextColumn As Boolean

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.Enter AndAlso Not e.Handled Then
                If IsCurrentCellInEditMode Then EndEdit()
                If EnterMovesNextColumn AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.ColumnIndex < ColumnCount - 1 Then
                    CurrentCell = Rows(CurrentCell.RowIndex).Cells(CurrentCell.ColumnIndex + 1)
                End If
                Return True
            End If
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Escape AndAlso TypeOf EditingControl Is RepositoryEditorHost Then DirectCast(EditingControl, RepositoryEditorHost).Cancelled = True
            If (keyData And Keys.KeyCode) = Keys.Enter Then
                ' Enter reaches the KeyDown handlers (the grid does not treat it as a dialog key)
                OnKeyDown(New KeyEventArgs(keyData))
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>Makes a cell the current one without scrolling to it: Mono's CurrentCell scrolls a row below the first shown
        ''' one into view from the row before it, which a grid that shows no whole row has not (row -1, "Index was out of range").</summary>
        Public Sub SetCurrentCellUnscrolled(cell As DataGridViewCell)
            SetCurrentCellAddressCore(cell.ColumnIndex, cell.RowIndex, True, False, False)
        End Sub
    End Class

    Friend Class GridPresenter
        Private ReadOnly _grid As GridControl
        Private _view As ColumnView
        Private _syncing As Boolean
        Private ReadOnly _footer As New Panel()
        Private ReadOnly _findBox As New TextBox()
        Private ReadOnly _filterRow As New Panel()
        Private ReadOnly _filterTexts As New Dictionary(Of GridColumn, String)
        Private ReadOnly _columns As New List(Of GridColumn)
        Private _checkSelect As Boolean

        Public ReadOnly Property Table As New GridTable()

        Public Sub New(grid As GridControl)
            _grid = grid
            With Table
                .Dock = DockStyle.Fill
                .VirtualMode = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AutoGenerateColumns = False
                .RowHeadersWidth = 24
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .BackgroundColor = SystemColors.Window
                .BorderStyle = BorderStyle.None
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            End With
            _footer.Dock = DockStyle.Bottom
            _footer.Height = 22
            _footer.Visible = False
            _footer.BackColor = SystemColors.Control
            _findBox.Dock = DockStyle.Top
            _findBox.Visible = False
            _filterRow.Dock = DockStyle.Top
            _filterRow.Height = 22
            _filterRow.Visible = False
            grid.Controls.Add(Table)
            grid.Controls.Add(_footer)
            grid.Controls.Add(_filterRow)
            grid.Controls.Add(_findBox)
            AddHandler Table.CellValueNeeded, AddressOf OnCellValueNeeded
            AddHandler Table.CellValuePushed, AddressOf OnCellValuePushed
            AddHandler Table.CellFormatting, AddressOf OnCellFormatting
            AddHandler Table.CellParsing, AddressOf OnCellParsing
            AddHandler Table.CellEndEdit, Sub(s, e) _view?.RaiseHiddenEditor()
            AddHandler Table.CellValidating, AddressOf OnCellValidating
            AddHandler Table.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler Table.SelectionChanged, AddressOf OnSelectionChanged
            AddHandler Table.CellMouseClick, AddressOf OnCellMouseClick
            AddHandler Table.CellClick, AddressOf OnCellClick
            AddHandler Table.ColumnHeaderMouseClick, AddressOf OnColumnHeaderMouseClick
            AddHandler Table.ColumnWidthChanged, AddressOf OnColumnWidthChanged
            AddHandler Table.ColumnDisplayIndexChanged, AddressOf OnColumnDisplayIndexChanged
            AddHandler Table.RowPostPaint, AddressOf OnRowPostPaint
            AddHandler Table.RowPrePaint, AddressOf OnRowPrePaint
            AddHandler Table.CellBeginEdit, Sub(s, e) e.Cancel = HandleAt(e.RowIndex) < 0
            AddHandler Table.Paint, AddressOf OnTablePaint
            AddHandler Table.Scroll, Sub(s, e)
                                         _footer.Invalidate()
                                         PlaceFilterBoxes()
                                     End Sub
            AddHandler Table.Resize, Sub(s, e) PlaceFilterBoxes()
            AddHandler Table.HandleCreated, Sub(s, e) RowsChanged()
            AddHandler Table.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Table.CurrentCellDirtyStateChanged, AddressOf OnDirtyStateChanged
            AddHandler Table.DoubleClick, Sub(s, e)
                                              _view?.RaiseDoubleClick(e)
                                              _grid.ForwardDoubleClick(e)
                                          End Sub
            AddHandler Table.Click, Sub(s, e)
                                        _view?.RaiseClick(e)
                                        _grid.ForwardClick(e)
                                    End Sub
            AddHandler Table.MouseClick, Sub(s, e) _grid.ForwardMouseClick(e)
            AddHandler Table.KeyDown, Sub(s, e)
                                          _view?.RaiseKeyDown(e)
                                          If Not e.Handled Then _grid.ForwardKeyDown(e)
                                      End Sub
            AddHandler _footer.Paint, AddressOf OnFooterPaint
            AddHandler _findBox.TextChanged, Sub(s, e)
                                                 ' The find text is applied on every keystroke here;
                                                 ' DevExpress's find panel has Find and Clear buttons
                                                 ' and, depending on OptionsFind.FindMode, searches
                                                 ' only after its FindDelay or when Find is clicked.
                                                 If _view IsNot Nothing AndAlso _view.FindFilterText <> _findBox.Text Then _view.FindFilterText = _findBox.Text
                                             End Sub
        End Sub

        Private ReadOnly Property GridView As GridView
            Get
                Return TryCast(_view, GridView)
            End Get
        End Property

        Public Sub Attach(view As ColumnView)
            _view = view
            ApplyLayout()
        End Sub

        ' ---------------- layout ----------------
        Public Sub ApplyLayout()
            If _view Is Nothing OrElse _view.IsInitializing OrElse _view._updateLock > 0 Then Return
            _syncing = True
            Try
                If Table.IsCurrentCellInEditMode Then Table.CancelEdit()
                Table.RowCount = 0
                Table.Columns.Clear()
                _columns.Clear()
                Dim gv = GridView
                _checkSelect = gv IsNot Nothing AndAlso gv.OptionsSelection.MultiSelect AndAlso gv.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                If _checkSelect Then
                    ' CheckBoxRowSelect: a first column of check boxes shows and sets the selected rows
                    _columns.Add(Nothing)
                    ' The check column's header here is blank, with no select-all check box such
                    ' as the DevExpress check column shows in its header.
                    Table.Columns.Add(New DataGridViewCheckBoxColumn() With {.Name = "", .HeaderText = "", .Width = 30, .ReadOnly = True,
                                                                             .AutoSizeMode = DataGridViewAutoSizeColumnMode.None, .Frozen = True})
                End If
                For Each c In _view.VisibleColumnList()
                    If c.GroupIndex >= 0 AndAlso gv IsNot Nothing AndAlso Not gv.OptionsView.ShowGroupedColumns Then Continue For
                    Dim col = CreateTableColumn(c)
                    _columns.Add(c)
                    Table.Columns.Add(col)
                Next
                If gv IsNot Nothing Then ApplyViewOptions(gv)
                Dim tiles = TryCast(_view, Views.Tile.TileView)
                If tiles IsNot Nothing Then ApplyTileOptions(tiles)
                _findBox.Visible = _view.OptionsFind.AlwaysVisible
                BuildFilterRow(gv)
                RowsChangedCore()
            Finally
                _syncing = False
            End Try
        End Sub

        Private Function CreateTableColumn(c As GridColumn) As DataGridViewColumn
            Dim type = _view.GetColumnType(c)
            Dim edit = c.ColumnEdit
            Dim col As DataGridViewColumn
            If EditorSupport.IsCheck(edit) OrElse (edit Is Nothing AndAlso type Is GetType(Boolean)) Then
                col = New DataGridViewCheckBoxColumn()
            ElseIf EditorSupport.IsPicture(edit) OrElse type Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(type) Then
                col = New DataGridViewImageColumn() With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
            ElseIf edit IsNot Nothing Then
                col = New DataGridViewTextBoxColumn() With {.CellTemplate = New RepositoryEditorCell()}
            Else
                col = New DataGridViewTextBoxColumn()
            End If
            col.Name = If(String.IsNullOrEmpty(c.Name), c.FieldName, c.Name)
            col.HeaderText = c.GetCaption
            col.Tag = c
            col.SortMode = DataGridViewColumnSortMode.Programmatic
            col.MinimumWidth = Math.Max(2, c.MinWidth)
            col.Width = Math.Max(col.MinimumWidth, c.Width)
            col.Frozen = c.Fixed = FixedStyle.Left
            col.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse Not String.IsNullOrEmpty(c.UnboundExpression)
            Dim align = HAlign(c.AppearanceCell)
            If align = HorzAlignment.Default AndAlso IsNumeric(type) AndAlso TypeOf col Is DataGridViewTextBoxColumn AndAlso Not EditorSupport.IsLookUp(c.ColumnEdit) Then align = HorzAlignment.Far
            If align <> HorzAlignment.Default Then col.DefaultCellStyle.Alignment = ToContent(align)
            Dim hAlignHeader = HAlign(c.AppearanceHeader)
            If hAlignHeader <> HorzAlignment.Default Then col.HeaderCell.Style.Alignment = ToContent(hAlignHeader)
            ApplyAppearance(col.DefaultCellStyle, c.AppearanceCell)
            ApplyAppearance(col.HeaderCell.Style, c.AppearanceHeader)
            If c.SortOrder <> DevExpress.Data.ColumnSortOrder.None Then
                col.HeaderCell.SortGlyphDirection = If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.Ascending)
            End If
            Return col
        End Function

        Private Sub ApplyViewOptions(gv As GridView)
            Dim editable = gv.OptionsBehavior.Editable AndAlso Not gv.OptionsBehavior.ReadOnly
            Table.ReadOnly = Not editable
            Table.RowHeadersVisible = gv.OptionsView.ShowIndicator
            If gv.IndicatorWidth > 0 Then Table.RowHeadersWidth = Math.Max(4, gv.IndicatorWidth)
            Table.ColumnHeadersVisible = gv.OptionsView.ShowColumnHeaders
            Table.MultiSelect = gv.OptionsSelection.MultiSelect AndAlso Not _checkSelect
            Table.AllowUserToResizeRows = gv.OptionsCustomization.AllowRowSizing
            Table.AllowUserToOrderColumns = gv.OptionsCustomization.AllowColumnMoving
            Table.AllowUserToResizeColumns = gv.OptionsCustomization.AllowColumnResizing
            Table.AutoSizeColumnsMode = If(gv.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If gv.OptionsView.ColumnAutoWidth Then
                For i = 0 To Table.Columns.Count - 1
                    If _columns(i) IsNot Nothing Then Table.Columns(i).FillWeight = Math.Max(1, _columns(i).Width)
                Next
            End If
            Table.AutoSizeRowsMode = If(gv.OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
            ' a data row is one line of its font high (with the cell's padding, as a DataGridView row is); RowHeight only makes it higher
            Table.RowTemplate.Height = Math.Max(gv.RowHeight, If(UsesFont(gv.Appearance.Row), gv.Appearance.Row.Font, Table.Font).Height + 9)
            ' the header row likewise is one line of its font high; ColumnPanelRowHeight sets it where given
            Table.ColumnHeadersHeight = If(UsesFont(gv.Appearance.HeaderPanel), gv.Appearance.HeaderPanel.Font, Table.Font).Height + 9
            If gv.ColumnPanelRowHeight > 0 Then
                Table.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                Table.ColumnHeadersHeight = gv.ColumnPanelRowHeight
            End If
            Table.CellBorderStyle = If(gv.OptionsView.ShowVerticalLines = DefaultBoolean.False,
                                       If(gv.OptionsView.ShowHorizontalLines = DefaultBoolean.False, DataGridViewCellBorderStyle.None, DataGridViewCellBorderStyle.SingleHorizontal),
                                       If(gv.OptionsView.ShowHorizontalLines = DefaultBoolean.False, DataGridViewCellBorderStyle.SingleVertical, DataGridViewCellBorderStyle.Single))
            Table.EnterMovesNextColumn = gv.OptionsNavigation.EnterMoveNextColumn
            Table.EditMode = If(editable, DataGridViewEditMode.EditOnKeystrokeOrF2, DataGridViewEditMode.EditProgrammatically)
            Dim ap = gv.Appearance
            ApplyAppearance(Table.DefaultCellStyle, ap.Row)
            ApplyAppearance(Table.ColumnHeadersDefaultCellStyle, ap.HeaderPanel)
            If HAlign(ap.HeaderPanel) <> HorzAlignment.Default Then Table.ColumnHeadersDefaultCellStyle.Alignment = ToContent(HAlign(ap.HeaderPanel))
            If ap.HeaderPanel IsNot Nothing AndAlso UsesBack(ap.HeaderPanel) Then Table.EnableHeadersVisualStyles = False
            Dim focus = If(UsesBack(ap.FocusedRow), ap.FocusedRow, If(UsesBack(ap.HideSelectionRow), ap.HideSelectionRow, Nothing))
            If focus IsNot Nothing Then
                Table.DefaultCellStyle.SelectionBackColor = focus.BackColor
                If UsesFore(focus) Then Table.DefaultCellStyle.SelectionForeColor = focus.ForeColor
            End If
            If gv.OptionsView.EnableAppearanceEvenRow AndAlso UsesBack(ap.EvenRow) Then
                Table.AlternatingRowsDefaultCellStyle.BackColor = ap.EvenRow.BackColor
            End If
            If UsesBack(ap.Empty) Then Table.BackgroundColor = ap.Empty.BackColor
            _footer.Visible = gv.OptionsView.ShowFooter
            If gv.FooterPanelHeight > 0 Then _footer.Height = gv.FooterPanelHeight
            If ap.FooterPanel IsNot Nothing AndAlso UsesBack(ap.FooterPanel) Then _footer.BackColor = ap.FooterPanel.BackColor
            If ap.FooterPanel IsNot Nothing AndAlso UsesFont(ap.FooterPanel) Then _footer.Font = ap.FooterPanel.Font
        End Sub

        ''' <summary>A tile view is shown as one read-only row per tile, in the tiles' colours and height.</summary>
        Private Sub ApplyTileOptions(tiles As Views.Tile.TileView)
            Table.ReadOnly = True
            Table.RowHeadersVisible = False
            Table.ColumnHeadersVisible = False
            Table.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            If tiles.OptionsTiles.ItemSize.Height > 0 Then Table.RowTemplate.Height = tiles.OptionsTiles.ItemSize.Height
            ApplyAppearance(Table.DefaultCellStyle, tiles.Appearance.ItemNormal)
            If HAlign(tiles.Appearance.ItemNormal) <> HorzAlignment.Default Then Table.DefaultCellStyle.Alignment = ToContent(HAlign(tiles.Appearance.ItemNormal))
            Table.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End Sub

        ' ---- auto filter row: one box per column; typing filters the column ----
        Private Sub BuildFilterRow(gv As GridView)
            For Each c As Control In _filterRow.Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            _filterRow.Controls.Clear()
            _filterRow.Visible = gv IsNot Nothing AndAlso gv.OptionsView.ShowAutoFilterRow
            If Not _filterRow.Visible Then Return
            For i = 0 To _columns.Count - 1
                Dim c = _columns(i)
                If c Is Nothing Then
                    _filterRow.Controls.Add(New Label())
                    Continue For
                End If
                Dim box As New TextBox() With {.Tag = c, .BorderStyle = BorderStyle.FixedSingle,
                    .Enabled = c.OptionsFilter.AllowFilter AndAlso c.OptionsFilter.AllowAutoFilter}
                Dim kept As String = Nothing
                If _filterTexts.TryGetValue(c, kept) Then box.Text = kept
                AddHandler box.TextChanged, Sub(s, e)
                                                _filterTexts(c) = box.Text
                                                _view.SetColumnFilterInfo(c, New ColumnFilterInfo(AutoFilterCriteria(c, box.Text)))
                                            End Sub
                _filterRow.Controls.Add(box)
            Next
            PlaceFilterBoxes()
        End Sub

        Public Sub ClearFilterTexts()
            _filterTexts.Clear()
            For Each box As Control In _filterRow.Controls
                box.Text = ""
            Next
        End Sub

        Private Shared Function AutoFilterCriteria(c As GridColumn, text As String) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Dim field = "[" & c.FieldName & "]"
            Dim literal = "'" & text.Replace("'", "''") & "'"
            Select Case c.OptionsFilter.AutoFilterCondition
                Case AutoFilterCondition.Contains : Return "Contains(" & field & ", " & literal & ")"
                Case AutoFilterCondition.Equals : Return field & " = " & literal
                ' Any condition other than Contains and Equals filters as StartsWith in this stub,
                ' including conditions such as EndsWith, Like or Greater, which DevExpress applies
                ' as their own operators.
                Case Else : Return "StartsWith(" & field & ", " & literal & ")"
            End Select
        End Function

        Private Sub PlaceFilterBoxes()
            If Not _filterRow.Visible Then Return
            Dim offset = Table.Left
            For i = 0 To Math.Min(_filterRow.Controls.Count, Table.ColumnCount) - 1
                Dim r = Table.GetColumnDisplayRectangle(i, False)
                Dim box = _filterRow.Controls(i)
                box.Visible = r.Width > 0
                box.SetBounds(offset + r.X, 0, r.Width, _filterRow.Height)
            Next
        End Sub

        ' ---- appearance helpers (AppearanceObject from the DevExpress stand-in) ----
        Private Shared Function UsesBack(a As AppearanceObject) As Boolean
            Return a IsNot Nothing AndAlso (a.Options.UseBackColor OrElse Not a.BackColor.IsEmpty) AndAlso Not a.BackColor.IsEmpty
        End Function

        Private Shared Function UsesFore(a As AppearanceObject) As Boolean
            Return a IsNot Nothing AndAlso Not a.ForeColor.IsEmpty
        End Function

        Private Shared Function UsesFont(a As AppearanceObject) As Boolean
            Return a IsNot Nothing AndAlso a.Options.UseFont AndAlso a.Font IsNot Nothing
        End Function

        Private Shared Function HAlign(a As AppearanceObject) As HorzAlignment
            If a Is Nothing OrElse Not a.Options.UseTextOptions Then Return HorzAlignment.Default
            Return a.TextOptions.HAlignment
        End Function

        Private Shared Function ToContent(h As HorzAlignment) As DataGridViewContentAlignment
            Select Case h
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case Else : Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        Friend Shared Sub ApplyAppearance(style As DataGridViewCellStyle, a As AppearanceObject)
            If a Is Nothing Then Return
            If UsesBack(a) Then style.BackColor = a.BackColor
            If UsesFore(a) Then style.ForeColor = a.ForeColor
            If UsesFont(a) Then style.Font = a.Font
        End Sub

        Private Shared Function IsNumeric(t As Type) As Boolean
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single,
                     TypeCode.UInt16, TypeCode.UInt32, TypeCode.UInt64
                    Return True
            End Select
            Return False
        End Function

        ' ---------------- rows ----------------
        Public Sub RowsChanged()
            If _view Is Nothing OrElse _view.IsInitializing Then Return
            Dim wasSyncing = _syncing
            _syncing = True
            Try
                RowsChangedCore()
            Finally
                _syncing = wasSyncing
            End Try
        End Sub

        Private Sub RowsChangedCore()
            If _view Is Nothing Then Return
            BuildDisplay()
            Dim n = If(Table.Columns.Count = 0, 0, If(_grouped, _display.Count, _view.RowCount))
            If Table.RowCount <> n Then
                If Table.IsCurrentCellInEditMode Then Table.CancelEdit()
                Table.RowCount = n
            End If
            SyncCurrentCell()
            SyncSelection()
            Table.Invalidate()
            _footer.Invalidate()
        End Sub

        Public Sub FocusChanged()
            Dim wasSyncing = _syncing
            _syncing = True
            Try
                SyncCurrentCell()
                SyncSelection()
            Finally
                _syncing = wasSyncing
            End Try
        End Sub

        Private Sub SyncCurrentCell()
            ' a grid not yet on screen takes the focused cell when its handle is made (HandleCreated)
            If Not Table.IsHandleCreated Then Return
            ' no focused row, no current cell: a click on any row then moves the focus to it
            If _view.FocusedRowHandle = GridControl.InvalidRowHandle AndAlso Table.CurrentCell IsNot Nothing Then Table.CurrentCell = Nothing
            Dim h = RowOf(_view.FocusedRowHandle)
            If h < 0 OrElse h >= Table.RowCount OrElse Table.ColumnCount = 0 Then Return
            Dim ci = Math.Max(0, _columns.IndexOf(_view.FocusedColumn))
            If ci >= Table.ColumnCount Then ci = 0
            If Not Table.Columns(ci).Visible Then Return
            Try
                If Table.CurrentCell Is Nothing OrElse Table.CurrentCell.RowIndex <> h OrElse Table.CurrentCell.ColumnIndex <> ci Then
                    If Table.DisplayedRowCount(False) = 0 Then Table.SetCurrentCellUnscrolled(Table.Rows(h).Cells(ci)) Else Table.CurrentCell = Table.Rows(h).Cells(ci)
                End If
            Catch ex As InvalidOperationException
            End Try
        End Sub

        Private Sub SyncSelection()
            If _view Is Nothing Then Return
            If _checkSelect Then
                Table.InvalidateColumn(0)
                Return
            End If
            Dim sel = _view.GetSelectedRows()
            For Each r As DataGridViewRow In Table.SelectedRows
                If Not sel.Contains(HandleAt(r.Index)) Then r.Selected = False
            Next
            For Each handle In sel
                Dim h = RowOf(handle)
                If h >= 0 AndAlso h < Table.RowCount AndAlso Not Table.Rows(h).Selected Then Table.Rows(h).Selected = True
            Next
        End Sub

        Public Sub Redraw()
            Table.Invalidate()
            _footer.Invalidate()
        End Sub

        ''' <summary>The visible index (table row, group rows counted) shown at the top.</summary>
        Public ReadOnly Property TopRow As Integer
            Get
                Return Math.Max(0, Table.FirstDisplayedScrollingRowIndex)
            End Get
        End Property

        Public Sub ScrollTo(rowHandle As Integer)
            ScrollToRow(RowOf(rowHandle))
        End Sub

        Public Sub ScrollToRow(row As Integer)
            If row >= 0 AndAlso row < Table.RowCount Then
                Try
                    Table.FirstDisplayedScrollingRowIndex = row
                Catch ex As InvalidOperationException
                End Try
            End If
        End Sub

        Public Sub BestFit(column As GridColumn)
            For i = 0 To _columns.Count - 1
                If _columns(i) IsNot Nothing AndAlso (column Is Nothing OrElse _columns(i) Is column) Then
                    Table.AutoResizeColumn(i, DataGridViewAutoSizeColumnMode.AllCells)
                    _columns(i).SetWidthSilently(Table.Columns(i).Width)
                End If
            Next
        End Sub

        ' ---------------- group rows ----------------
        ' The table shows data rows and, when columns are grouped, a header row before each group. _display maps a
        ' table row to a row handle (>= 0) or to a group header (-1 - index into _groups).
        Private Class GroupRow
            Public Level As Integer
            Public Column As GridColumn
            Public Value As Object
            Public Key As String
            Public Count As Integer
        End Class

        Private ReadOnly _display As New List(Of Integer)
        Private ReadOnly _groups As New List(Of GroupRow)
        Private ReadOnly _expanded As New HashSet(Of String)
        Private _grouped As Boolean

        ''' <summary>The row handle a table row shows, or -1 for a group header.</summary>
        Friend Function HandleAt(tableRow As Integer) As Integer
            If Not _grouped Then Return tableRow
            If tableRow < 0 OrElse tableRow >= _display.Count Then Return -1
            Return Math.Max(-1, _display(tableRow))
        End Function

        ''' <summary>The table row that shows a row handle, -1 when it is hidden in a collapsed group.</summary>
        Friend Function RowOf(handle As Integer) As Integer
            If Not _grouped Then Return handle
            Return _display.IndexOf(handle)
        End Function

        Private Function GroupAt(tableRow As Integer) As GroupRow
            If Not _grouped OrElse tableRow < 0 OrElse tableRow >= _display.Count OrElse _display(tableRow) >= 0 Then Return Nothing
            Return _groups(-1 - _display(tableRow))
        End Function

        Private Sub BuildDisplay()
            _display.Clear()
            _groups.Clear()
            Dim gv = GridView
            Dim levels = If(gv Is Nothing, New List(Of GridColumn), _view.Columns.Cast(Of GridColumn)().Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList())
            _grouped = levels.Count > 0
            If Not _grouped Then Return
            Dim open(levels.Count - 1) As GroupRow
            Dim prevKeys(levels.Count - 1) As String
            For h = 0 To _view.RowCount - 1
                Dim path = ""
                Dim changed = False
                For l = 0 To levels.Count - 1
                    Dim value = _view.GetRowCellValue(h, levels(l))
                    path &= "/" & Convert.ToString(value)
                    If changed OrElse path <> prevKeys(l) Then
                        changed = True
                        prevKeys(l) = path
                        open(l) = New GroupRow With {.Level = l, .Column = levels(l), .Value = value, .Key = path}
                        _groups.Add(open(l))
                        If AllOpen(open, l - 1, gv) Then _display.Add(-_groups.Count)
                    End If
                    open(l).Count += 1
                Next
                If AllOpen(open, levels.Count - 1, gv) Then _display.Add(h)
            Next
        End Sub

        Private Function AllOpen(open As GroupRow(), upToLevel As Integer, gv As GridView) As Boolean
            For l = 0 To upToLevel
                If Not IsExpanded(open(l), gv) Then Return False
            Next
            Return True
        End Function

        Private Function IsExpanded(g As GroupRow, gv As GridView) As Boolean
            Return _expanded.Contains(g.Key) Xor gv.OptionsBehavior.AutoExpandAllGroups
        End Function

        ''' <summary>Opens or closes every group (ExpandAllGroups / CollapseAllGroups).</summary>
        Public Sub SetAllGroupsExpanded(expanded As Boolean)
            Dim gv = GridView
            If gv Is Nothing Then Return
            _expanded.Clear()
            If expanded <> gv.OptionsBehavior.AutoExpandAllGroups Then
                BuildDisplay()
                For Each g In _groups
                    _expanded.Add(g.Key)
                Next
            End If
            RowsChanged()
        End Sub

        Private Sub ToggleGroup(g As GroupRow)
            If Not _expanded.Remove(g.Key) Then _expanded.Add(g.Key)
            RowsChanged()
        End Sub

        Private Sub OnRowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs)
            Dim g = GroupAt(e.RowIndex)
            If g Is Nothing Then Return
            Dim gv = GridView
            Dim bounds = e.RowBounds
            Dim look = gv.Appearance.GroupRow
            Using back As New SolidBrush(If(UsesBack(look), look.BackColor, SystemColors.Control))
                e.Graphics.FillRectangle(back, bounds)
            End Using
            Dim sign = If(IsExpanded(g, gv), "▾ ", "▸ ")
            Dim text = sign & g.Column.GetCaption & ": " & ColumnView.FormatValue(g.Value, g.Column) & " (" & g.Count & ")"
            Dim left = bounds.Left + If(Table.RowHeadersVisible, Table.RowHeadersWidth, 0) + 4 + g.Level * 16
            TextRenderer.DrawText(e.Graphics, text, If(UsesFont(look), look.Font, New Font(Table.Font, FontStyle.Bold)),
                                  New Rectangle(left, bounds.Top, Math.Max(0, bounds.Right - left), bounds.Height),
                                  If(UsesFore(look), look.ForeColor, SystemColors.ControlText), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            e.Handled = True
        End Sub

        ' ---------------- cells ----------------
        Private Function ColumnAt(index As Integer) As GridColumn
            Return If(index >= 0 AndAlso index < _columns.Count, _columns(index), Nothing)
        End Function

        Private Sub OnCellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            Dim h = HandleAt(e.RowIndex)
            If _view Is Nothing OrElse h < 0 Then Return
            If c Is Nothing Then
                If _checkSelect AndAlso e.ColumnIndex = 0 Then e.Value = _view.IsRowSelected(h)
                Return
            End If
            Dim v = _view.GetRowCellValue(h, c)
            Dim col = Table.Columns(e.ColumnIndex)
            If TypeOf col Is DataGridViewCheckBoxColumn Then
                e.Value = EditorSupport.ToChecked(c.ColumnEdit, v)
            ElseIf TypeOf col Is DataGridViewImageColumn Then
                e.Value = EditorSupport.ToImage(v)
            Else
                e.Value = v
            End If
        End Sub

        Private Sub OnCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse _view Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim handle = HandleAt(e.RowIndex)
            Dim li = _view.GetDataSourceRowIndex(handle)
            If li < 0 Then Return
            Dim col = Table.Columns(e.ColumnIndex)
            If TypeOf col Is DataGridViewTextBoxColumn Then
                e.Value = _view.GetListSourceDisplayText(li, c)
                e.FormattingApplied = True
            End If
            Dim gv = GridView
            If gv Is Nothing Then Return
            Dim value = _view.GetRowCellValue(handle, c)
            Dim look As New AppearanceObject()
            For i = 0 To gv.FormatRules.Count - 1
                Dim rule = gv.FormatRules(i)
                If rule.Rule Is Nothing OrElse (rule.Column IsNot Nothing AndAlso rule.Column IsNot c) Then Continue For
                If rule.Rule.IsFit(value) Then MergeAppearance(look, rule.Rule.Appearance)
            Next
            If gv.HasRowStyle() Then gv.RaiseRowStyle(New RowStyleEventArgs(handle, look))
            If gv.HasRowCellStyle() Then gv.RaiseRowCellStyle(New RowCellStyleEventArgs(handle, c, look))
            If UsesBack(look) Then e.CellStyle.BackColor = look.BackColor
            If UsesFore(look) Then e.CellStyle.ForeColor = look.ForeColor
            If look.Font IsNot Nothing AndAlso look.Options.UseFont Then e.CellStyle.Font = look.Font
        End Sub

        Private Shared Sub MergeAppearance(target As AppearanceObject, source As AppearanceObject)
            If UsesBack(source) Then target.BackColor = source.BackColor : target.Options.UseBackColor = True
            If UsesFore(source) Then target.ForeColor = source.ForeColor : target.Options.UseForeColor = True
            If UsesFont(source) Then target.Font = source.Font : target.Options.UseFont = True
        End Sub

        Private Sub OnCellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            If TypeOf Table.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                e.ParsingApplied = True
            End If
        End Sub

        Private Sub OnCellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse _view Is Nothing Then Return
            Dim v = e.Value
            Dim host = TryCast(Table.EditingControl, RepositoryEditorHost)
            If host IsNot Nothing Then
                ' the grid commits the editor's value itself on some runtimes; post it once, and only when it changed
                If Not host.EditingControlValueChanged OrElse host.Cancelled Then Return
                host.EditingControlValueChanged = False
            End If
            If TypeOf Table.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then v = EditorSupport.FromChecked(c.ColumnEdit, CBool(If(v, False)), _view.GetColumnType(c))
            _view.SetRowCellValue(HandleAt(e.RowIndex), c, v)
        End Sub


        Private Sub OnDirtyStateChanged(sender As Object, e As EventArgs)
            If _view Is Nothing OrElse Table.CurrentCell Is Nothing OrElse Not Table.IsCurrentCellDirty Then Return
            Dim c = ColumnAt(Table.CurrentCell.ColumnIndex)
            _view.RaiseCellValueChanging(HandleAt(Table.CurrentCell.RowIndex), c)
            If TypeOf Table.CurrentCell Is DataGridViewCheckBoxCell OrElse TypeOf Table.CurrentCell Is DataGridViewComboBoxCell Then
                Table.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub OnCellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If _view Is Nothing OrElse Not Table.IsCurrentCellInEditMode OrElse Not Table.IsCurrentCellDirty Then Return
            Dim args As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(e.FormattedValue)
            If Not _view.RaiseValidatingEditor(args) Then e.Cancel = True
        End Sub

        Public ReadOnly Property IsEditing As Boolean
            Get
                Return Table.IsCurrentCellInEditMode
            End Get
        End Property

        Public ReadOnly Property EditingControl As Control
            Get
                If Not Table.IsCurrentCellInEditMode Then Return Nothing
                Dim host = TryCast(Table.EditingControl, RepositoryEditorHost)
                Return If(host IsNot Nothing, host.Editor, Table.EditingControl)
            End Get
        End Property

        Public Function PostEditor() As Boolean
            If Not Table.IsCurrentCellInEditMode Then Return True
            Dim host = TryCast(Table.EditingControl, RepositoryEditorHost)
            Dim c = If(Table.CurrentCell Is Nothing, Nothing, ColumnAt(Table.CurrentCell.ColumnIndex))
            If host IsNot Nothing AndAlso c IsNot Nothing AndAlso host.EditingControlValueChanged Then
                host.EditingControlValueChanged = False
                _view.SetRowCellValue(HandleAt(Table.CurrentCell.RowIndex), c, host.Editor.EditValue)
                Return True
            End If
            Return Table.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function

        Public Sub CloseEditor()
            PostEditor()
            If Table.IsCurrentCellInEditMode Then Table.EndEdit()
        End Sub

        Public Sub CancelEditor()
            Dim host = TryCast(Table.EditingControl, RepositoryEditorHost)
            If host IsNot Nothing Then host.Cancelled = True
            If Table.IsCurrentCellInEditMode Then Table.CancelEdit() : Table.EndEdit()
        End Sub

        ' ---------------- focus and selection from the user ----------------
        Private Sub OnCurrentCellChanged(sender As Object, e As EventArgs)
            If _syncing OrElse _view Is Nothing OrElse Table.CurrentCell Is Nothing Then Return
            _syncing = True
            Try
                _view.SetFocusedColumnFromUi(ColumnAt(Table.CurrentCell.ColumnIndex))
                Dim h = HandleAt(Table.CurrentCell.RowIndex)
                If h >= 0 AndAlso h <> _view.FocusedRowHandle Then _view.SetFocusedRow(h, True)
            Finally
                _syncing = False
            End Try
        End Sub

        Private Sub OnSelectionChanged(sender As Object, e As EventArgs)
            If _syncing OrElse _view Is Nothing OrElse Not Table.MultiSelect Then Return
            _view.SetSelectionFromUi(Table.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) HandleAt(r.Index)).Where(Function(h) h >= 0).ToList())
        End Sub

        ''' <summary>A click on an editable cell opens its editor, as the grid does; a cell that is only a button
        ''' (ButtonEdit without text) presses its first button at once.</summary>
        Private Sub OnCellClick(sender As Object, e As DataGridViewCellEventArgs)
            ' A click anywhere on a group header opens or closes it here, and the header never
            ' takes the focus because every group header maps to handle -1; in DevExpress each
            ' group row has its own negative row handle, can be focused, and is toggled by its
            ' expand button or a double click.
            Dim g = GroupAt(e.RowIndex)
            If g IsNot Nothing Then
                ToggleGroup(g)
                Return
            End If
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse Table.ReadOnly OrElse Table.Columns(e.ColumnIndex).ReadOnly OrElse Table.IsCurrentCellInEditMode Then Return
            If Table.CurrentCell Is Nothing OrElse Table.CurrentCell.RowIndex <> e.RowIndex OrElse Table.CurrentCell.ColumnIndex <> e.ColumnIndex Then Return
            Dim buttons = TryCast(ColumnAt(e.ColumnIndex)?.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            If buttons IsNot Nothing AndAlso buttons.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor AndAlso buttons.Buttons.Count > 0 Then
                Using editor = DirectCast(buttons.CreateEditor(), DevExpress.XtraEditors.ButtonEdit)
                    editor.PerformClick(editor.Properties.Buttons(0))
                End Using
                Return
            End If
            Table.BeginEdit(True)
        End Sub

        Private Sub OnCellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim gv = GridView
            If gv Is Nothing OrElse HandleAt(e.RowIndex) < 0 Then Return
            If _checkSelect AndAlso e.ColumnIndex = 0 AndAlso e.Button = MouseButtons.Left Then
                Dim h = HandleAt(e.RowIndex)
                If gv.IsRowSelected(h) Then gv.UnselectRow(h) Else gv.SelectRow(h)
            End If
            gv.RaiseRowClick(New RowClickEventArgs(New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, 0), HandleAt(e.RowIndex)))
        End Sub

        Private Sub OnColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim gv = GridView
            Dim c = ColumnAt(e.ColumnIndex)
            If gv Is Nothing OrElse c Is Nothing Then Return
            If e.Button = MouseButtons.Right Then
                If gv.OptionsMenu.EnableColumnMenu Then ShowColumnMenu(gv, c)
                Return
            End If
            If e.Button <> MouseButtons.Left OrElse Not gv.OptionsCustomization.AllowSort OrElse c.OptionsColumn.AllowSort = DefaultBoolean.False Then Return
            ' A plain click only flips between ascending and descending, and Ctrl is not checked:
            ' a Ctrl+click, which clears that column's sorting in DevExpress, sorts here like a
            ' plain click.
            Dim order = If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending, DevExpress.Data.ColumnSortOrder.Ascending)
            gv.BeginUpdate()
            If (Control.ModifierKeys And Keys.Shift) = 0 Then gv.SortInfo.ClearSorting()
            c.SortOrder = order
            gv.EndUpdate()
            gv.LayoutChanged()
        End Sub

        ''' <summary>The column header menu (sorting, hide, column chooser, best fit); GridMenuItemClick may cancel an item.</summary>
        Private Sub ShowColumnMenu(gv As GridView, column As GridColumn)
            ' The captions below are fixed English strings, where DevExpress looks them up through
            ' its localizer by the GridStringId; the DevExpress column menu also offers grouping
            ' and filter items that this menu does not build.
            Dim items As New List(Of GridMenuItem)
            Dim add = Sub(caption As String, id As Localization.GridStringId, action As Action) items.Add(New GridMenuItem(caption, id, action))
            If gv.OptionsCustomization.AllowSort AndAlso column.OptionsColumn.AllowSort <> DefaultBoolean.False Then
                add("Sort Ascending", Localization.GridStringId.MenuColumnSortAscending, Sub() SortBy(gv, column, DevExpress.Data.ColumnSortOrder.Ascending))
                add("Sort Descending", Localization.GridStringId.MenuColumnSortDescending, Sub() SortBy(gv, column, DevExpress.Data.ColumnSortOrder.Descending))
                add("Clear Sorting", Localization.GridStringId.MenuColumnClearSorting, Sub() SortBy(gv, column, DevExpress.Data.ColumnSortOrder.None))
            End If
            If column.OptionsColumn.AllowShowHide Then add("Hide This Column", Localization.GridStringId.MenuColumnRemoveColumn, Sub() column.Visible = False)
            add("Column Chooser", Localization.GridStringId.MenuColumnColumnCustomization, Sub() gv.ShowCustomization())
            add("Best Fit", Localization.GridStringId.MenuColumnBestFit, Sub() gv.BestFitColumns())
            Dim strip As New ContextMenuStrip()
            For Each item In items
                Dim captured = item
                Dim mi = New ToolStripMenuItem(item.Caption)
                AddHandler mi.Click, Sub()
                                         Dim ce As New GridMenuItemClickEventArgs(GridMenuType.Column, captured)
                                         gv.RaiseGridMenuItemClick(ce)
                                         If Not ce.Handled Then captured.Action.Invoke()
                                     End Sub
                strip.Items.Add(mi)
            Next
            strip.Show(Table, Table.PointToClient(Control.MousePosition))
        End Sub

        Private Shared Sub SortBy(gv As GridView, column As GridColumn, order As DevExpress.Data.ColumnSortOrder)
            gv.BeginUpdate()
            gv.SortInfo.ClearSorting()
            If order <> DevExpress.Data.ColumnSortOrder.None Then column.SortOrder = order
            gv.EndUpdate()
            gv.LayoutChanged()
        End Sub

        Private Sub OnColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing Then Return
            Dim c = ColumnAt(e.Column.Index)
            If c Is Nothing Then Return
            c.SetWidthSilently(e.Column.Width)
            _view.OnColumnWidthChangedByUser(c)
            _footer.Invalidate()
            PlaceFilterBoxes()
        End Sub

        Private Sub OnColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing Then Return
            Dim c = ColumnAt(e.Column.Index)
            If c Is Nothing Then Return
            c.SetVisibleIndexSilently(e.Column.DisplayIndex)
            _view.RaiseColumnPositionChanged(c)
            _footer.Invalidate()
        End Sub

        ' ---------------- painting ----------------
        Private Sub OnRowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            Dim gv = GridView
            If gv Is Nothing OrElse Not Table.RowHeadersVisible Then Return
            Dim bounds As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, Table.RowHeadersWidth, e.RowBounds.Height)
            ' Only data rows raise CustomDrawRowIndicator here; DevExpress also raises it for the
            ' indicator's header cell and for group rows, each with its own row handle.
            If HandleAt(e.RowIndex) < 0 Then Return
            Dim args As New RowIndicatorCustomDrawEventArgs(e.Graphics, bounds, HandleAt(e.RowIndex))
            gv.RaiseCustomDrawRowIndicator(args)
            If Not args.Handled AndAlso Not String.IsNullOrEmpty(args.Info.DisplayText) Then
                TextRenderer.DrawText(e.Graphics, args.Info.DisplayText, Table.RowHeadersDefaultCellStyle.Font, bounds, Table.RowHeadersDefaultCellStyle.ForeColor,
                                      TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        Private Sub OnTablePaint(sender As Object, e As PaintEventArgs)
            Dim gv = GridView
            If gv Is Nothing OrElse Table.RowCount > 0 Then Return
            Dim top = If(Table.ColumnHeadersVisible, Table.ColumnHeadersHeight, 0)
            Dim bounds As New Rectangle(0, top, Table.ClientSize.Width, Math.Max(0, Table.ClientSize.Height - top))
            gv.RaiseCustomDrawEmptyForeground(New CustomDrawEventArgs(e.Graphics, bounds))
        End Sub

        Private Sub OnFooterPaint(sender As Object, e As PaintEventArgs)
            Dim gv = GridView
            If gv Is Nothing Then Return
            Dim font = _footer.Font
            For i = 0 To _columns.Count - 1
                Dim c = _columns(i)
                If c Is Nothing OrElse c.Summary.Count = 0 OrElse Not Table.Columns(i).Displayed Then Continue For
                Dim r = Table.GetColumnDisplayRectangle(i, False)
                Dim bounds As New Rectangle(r.X, 2, r.Width, _footer.Height - 4)
                ' All summary items of one column are joined on a single line, two spaces apart,
                ' where DevExpress shows several footer summaries of a column one per footer line.
                Dim text = String.Join("  ", Enumerable.Range(0, c.Summary.Count).Select(Function(k) c.Summary(k).GetDisplayText(c.Summary(k).SummaryValue)).Where(Function(t) t <> ""))
                Dim args As New FooterCellCustomDrawEventArgs(e.Graphics, bounds, c, text)
                gv.RaiseCustomDrawFooterCell(args)
                If args.Handled Then Continue For
                Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
                Dim align = HAlign(gv.Appearance.FooterPanel)
                If align = HorzAlignment.Default Then align = HAlign(c.AppearanceCell)
                flags = flags Or If(align = HorzAlignment.Center, TextFormatFlags.HorizontalCenter, If(align = HorzAlignment.Near, TextFormatFlags.Left, TextFormatFlags.Right))
                ControlPaint.DrawBorder(e.Graphics, bounds, SystemColors.ControlDark, ButtonBorderStyle.Solid)
                TextRenderer.DrawText(e.Graphics, args.Info.DisplayText, font, bounds,
                                      If(UsesFore(gv.Appearance.FooterPanel), gv.Appearance.FooterPanel.ForeColor, SystemColors.ControlText), flags)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>A cell edited with its column's repository item: the editor the item makes (CreateEditor) is put in the cell.</summary>
    Friend Class RepositoryEditorCell
        Inherits DataGridViewTextBoxCell

        Private _host As RepositoryEditorHost

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(RepositoryEditorHost)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            ' Mono's text box cell puts its own TextBox in the edit slot here; its base cell only checks the slot
            If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim host = TryCast(DataGridView.EditingControl, RepositoryEditorHost)
            Dim column = TryCast(OwningColumn.Tag, GridColumn)
            If host Is Nothing OrElse column Is Nothing OrElse column.View Is Nothing Then Return
            _host = host
            host.Bind(column, If(column.View.Presenter Is Nothing, rowIndex, column.View.Presenter.HandleAt(rowIndex)))
        End Sub

        ''' <summary>The editor hands over a value, not text.</summary>
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Return formattedValue
        End Function

        ''' <summary>Closing the editor posts its value to the view (unless the edit was cancelled).</summary>
        Public Overrides Sub DetachEditingControl()
            Dim host = _host
            _host = Nothing
            Dim column = TryCast(OwningColumn?.Tag, GridColumn)
            If host IsNot Nothing AndAlso column IsNot Nothing AndAlso column.View IsNot Nothing AndAlso host.EditingControlValueChanged AndAlso Not host.Cancelled Then
                host.EditingControlValueChanged = False
                column.View.SetRowCellValue(If(column.View.Presenter Is Nothing, RowIndex, column.View.Presenter.HandleAt(RowIndex)), column, host.Editor.EditValue)
            End If
            If host IsNot Nothing Then host.Cancelled = False
            MyBase.DetachEditingControl()
        End Sub
    End Class

    ''' <summary>Holds the in-place editor in the DataGridView's edit slot; its EditValue is the cell's new value.</summary>
    Friend Class RepositoryEditorHost
        Inherits Panel
        Implements IDataGridViewEditingControl

        Private _editor As DevExpress.XtraEditors.BaseEdit
        Private _item As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _binding As Boolean
        Private _column As GridColumn
        Private _row As Integer

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

        Public Sub Bind(column As GridColumn, rowIndex As Integer)
            Dim item = column.ColumnEdit
            _column = column
            _row = rowIndex
            If item IsNot _item OrElse _editor Is Nothing Then
                If _editor IsNot Nothing Then
                    Controls.Remove(_editor)
                    _editor.Dispose()
                End If
                _item = item
                _editor = item.CreateEditor()
                _editor.Dock = DockStyle.Fill
                Controls.Add(_editor)
                AddHandler _editor.EditValueChanged, Sub()
                                                         If _binding Then Return
                                                         EditingControlValueChanged = True
                                                         _column?.View?.RaiseCellValueChanging(_row, _column)
                                                     End Sub
            End If
            _binding = True
            Try
                _editor.EditValue = column.View.GetRowCellValue(rowIndex, column)
            Finally
                _binding = False
            End Try
            EditingControlValueChanged = False
        End Sub

        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return _editor?.EditValue
            End Get
            Set(value As Object)
                If _editor IsNot Nothing Then _editor.EditValue = value
            End Set
        End Property

        Public Function GetEditingControlFormattedValue(context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return _editor?.EditValue
        End Function

        Public Sub ApplyCellStyleToEditingControl(dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        Public Function EditingControlWantsInputKey(keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, Keys.Home, Keys.End, Keys.Delete, Keys.Back
                    Return True
                Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Tab, Keys.Enter, Keys.Escape
                    Return False
            End Select
            Return Not dataGridViewWantsInputKey
        End Function

        Public Sub PrepareEditingControlForEdit(selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            _editor?.Focus()
        End Sub

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Cursors.Default
            End Get
        End Property

        ''' <summary>Set when the edit is cancelled, so closing does not post the value.</summary>
        Public Property Cancelled As Boolean

        ''' <summary>The editor in the cell (the view's ActiveEditor).</summary>
        Public ReadOnly Property Editor As DevExpress.XtraEditors.BaseEdit
            Get
                Return _editor
            End Get
        End Property
    End Class
End Namespace
