' Stand-in for the DevExpress XtraGrid library (not the vendor's code): the data side of a view. A view reads the
' list its GridControl is bound to (DataTable, DataView, BindingSource, lists) through the form's CurrencyManager,
' keeps the visible rows (filter, find text, sorting, grouping order) as row handles 0..RowCount-1, computes unbound
' columns and summaries, and raises the events the callers handle. Drawing is in GridPresenter.vb.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Internal
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraGrid.Views.Base

    <ToolboxItem(False), DesignTimeVisible(False)>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Protected Friend _initializing As Integer
        Protected Friend _updateLock As Integer

        Public Property Name As String = ""
        Public Property PaintStyleName As String = ""
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property DetailHeight As Integer = 350
        Public Property LevelIndent As Integer
        Public Property PreviewIndent As Integer

        Public Event DoubleClick As EventHandler
        Public Event Click As EventHandler
        Public Event KeyDown As KeyEventHandler

        Public Overridable Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If _grid Is value Then Return
                _grid = value
                OnGridControlChanged()
            End Set
        End Property

        Protected Overridable Sub OnGridControlChanged()
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing += 1
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = Math.Max(0, _initializing - 1)
            If _initializing = 0 Then OnEndInit()
        End Sub

        Protected Overridable Sub OnEndInit()
        End Sub

        Friend ReadOnly Property IsInitializing As Boolean
            Get
                Return _initializing > 0
            End Get
        End Property

        Public Overridable Sub BeginUpdate()
            _updateLock += 1
        End Sub

        Public Overridable Sub EndUpdate()
            _updateLock = Math.Max(0, _updateLock - 1)
            If _updateLock = 0 Then LayoutChanged()
        End Sub

        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Sub EndDataUpdate()
            EndUpdate()
        End Sub

        Public Overridable Sub LayoutChanged()
        End Sub

        Public Overridable Sub Invalidate()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        ' ---- layout (ColumnView writes and reads its columns) ----
        Public Sub SaveLayoutToXml(xmlFile As String)
            Using fs As New IO.FileStream(xmlFile, IO.FileMode.Create, IO.FileAccess.Write)
                SaveLayoutToStream(fs)
            End Using
        End Sub

        Public Sub SaveLayoutToXml(xmlFile As String, options As Object)
            ' The options argument is ignored here, and the same column-only XML is written as by
            ' the one-argument overload. In XtraGrid, an OptionsLayoutBase passed here decides
            ' which parts of the layout are stored.
            SaveLayoutToXml(xmlFile)
        End Sub

        ''' <summary>Reads a layout written by SaveLayoutToXml; a missing or unreadable file throws.</summary>
        Public Sub RestoreLayoutFromXml(xmlFile As String)
            Using fs As New IO.FileStream(xmlFile, IO.FileMode.Open, IO.FileAccess.Read)
                RestoreLayoutFromStream(fs)
            End Using
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String, options As Object)
            ' The options argument is ignored here, and the file is read as by the one-argument
            ' overload. In XtraGrid, the options decide which stored parts are applied.
            RestoreLayoutFromXml(xmlFile)
        End Sub

        Public Overridable Sub SaveLayoutToStream(stream As IO.Stream)
        End Sub

        Public Overridable Sub RestoreLayoutFromStream(stream As IO.Stream)
        End Sub

        ' ---- printing and export of the rows shown (GridExport.vb) ----
        Public Sub ExportToXlsx(filePath As String)
            GridExport.ToXlsx(TryCast(Me, ColumnView), filePath)
        End Sub

        Public Sub ExportToXlsx(filePath As String, options As Object)
            ' The export options are ignored in this stub, and the file is written exactly as by
            ' the one-argument overload. In XtraGrid, the options shape the exported workbook.
            ExportToXlsx(filePath)
        End Sub

        Public Sub ExportToXls(filePath As String)
            ' This stub writes the same XLSX output as ExportToXlsx even though the method is
            ' named for XLS. XtraGrid's ExportToXls produces the older binary Excel format.
            GridExport.ToXlsx(TryCast(Me, ColumnView), filePath)
        End Sub

        Public Sub ExportToXls(filePath As String, options As Object)
            ExportToXls(filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String)
            GridExport.ToPdf(TryCast(Me, ColumnView), filePath)
        End Sub

        Public Sub ExportToText(filePath As String)
            GridExport.ToText(TryCast(Me, ColumnView), filePath, vbTab)
        End Sub

        ''' <summary>Text export with the options' Separator between the cells.</summary>
        Public Sub ExportToText(filePath As String, options As Object)
            GridExport.ToText(TryCast(Me, ColumnView), filePath, If(TryCast(EditorSupport.Prop(options, "Separator"), String), vbTab))
        End Sub

        Public Sub ShowPrintPreview()
            GridExport.ShowPreview(TryCast(Me, ColumnView))
        End Sub

    End Class

    ''' <summary>A view of rows and columns over the bound list.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Private _list As IList
        Private _manager As CurrencyManager
        Private _props As PropertyDescriptorCollection
        Private ReadOnly _rows As New List(Of Integer)
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _focusedColumn As GridColumn
        Private ReadOnly _selected As New HashSet(Of Object)
        Private ReadOnly _unbound As New Dictionary(Of Object, Dictionary(Of GridColumn, Object))
        Private ReadOnly _columnFilters As New Dictionary(Of GridColumn, ColumnFilterInfo)
        Private _activeFilterString As String = ""
        Private _findFilterText As String = ""
        Private _activeFilterEnabled As Boolean = True
        Private _newItem As Object
        Private _dirty As Boolean = True
        Private _summariesDirty As Boolean = True
        Private _refreshPending As Boolean
        Private _reportedFocus As Integer = GridControl.InvalidRowHandle
        Private _syncingPosition As Boolean
        Private _evalDepth As Integer

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property FormatRules As GridFormatRuleCollection
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind()
        Public ReadOnly Property OptionsFilter As New ColumnViewOptionsFilter()
        Public ReadOnly Property OptionsLayout As New OptionsLayoutGrid()
        Public ReadOnly Property OptionsEditForm As New OptionsEditForm()

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event InitNewRow As Grid.InitNewRowEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event ColumnWidthChanged As ColumnEventHandler
        Public Event ColumnPositionChanged As EventHandler

        Protected Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
            FormatRules = New GridFormatRuleCollection(Me)
            ActiveFilter = New ViewFilter(Me)
        End Sub

        Protected Friend Overridable Function CreateColumn() As GridColumn
            Return New GridColumn()
        End Function

        ' ---------------- data source ----------------
        Protected Overrides Sub OnGridControlChanged()
            OnDataSourceChanged()
        End Sub

        ''' <summary>Called by the GridControl when DataSource / DataMember changes.</summary>
        Friend Sub OnDataSourceChanged()
            If IsInitializing OrElse (GridControl IsNot Nothing AndAlso GridControl.IsInitializing) Then Return
            Detach()
            Dim g = GridControl
            If g IsNot Nothing AndAlso g.DataSource IsNot Nothing Then
                Try
                    ' the form's BindingContext, so the grid moves with the other controls bound to the same list
                    _manager = If(g.BindingContext Is Nothing, Nothing, TryCast(g.BindingContext(g.DataSource, If(g.DataMember, "")), CurrencyManager))
                Catch ex As ArgumentException
                    _manager = Nothing
                End Try
                If _manager IsNot Nothing Then
                    _list = _manager.List
                    AddHandler _manager.PositionChanged, AddressOf OnManagerPositionChanged
                Else
                    _list = TryCast(ListBindingHelper.GetList(g.DataSource, If(g.DataMember, "")), IList)
                End If
                If _list IsNot Nothing Then
                    _props = ListBindingHelper.GetListItemProperties(_list)
                    Dim bl = TryCast(_list, IBindingList)
                    If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf OnListChanged
                End If
            End If
            _unbound.Clear()
            _selected.Clear()
            _newItem = Nothing
            If Columns.Count = 0 AndAlso _props IsNot Nothing Then PopulateColumns()
            _dirty = True
            EnsureRows()
            _focused = If(_rows.Count > 0, If(_manager IsNot Nothing, Math.Max(0, GetRowHandle(_manager.Position)), 0), GridControl.InvalidRowHandle)
            OnRowsChanged(True)
        End Sub

        Private Sub Detach()
            If _manager IsNot Nothing Then RemoveHandler _manager.PositionChanged, AddressOf OnManagerPositionChanged
            Dim bl = TryCast(_list, IBindingList)
            If bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf OnListChanged
            _manager = Nothing
            _list = Nothing
            _props = Nothing
            _rows.Clear()
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse
               e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                _props = ListBindingHelper.GetListItemProperties(_list)
            End If
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso Not NeedsReorder() Then
                InvalidateSummaries()
                Invalidate()
                Return
            End If
            If e.ListChangedType = ListChangedType.Reset Then _unbound.Clear()
            _dirty = True
            RequestRefresh()
        End Sub

        ''' <summary>Many list changes in a row (a fill, a loop of adds) are shown once, when the UI thread is free.</summary>
        Private Sub RequestRefresh()
            If _updateLock > 0 Then Return
            Dim g = GridControl
            If g IsNot Nothing AndAlso g.IsHandleCreated Then
                If _refreshPending Then Return
                _refreshPending = True
                g.BeginInvoke(New MethodInvoker(Sub()
                                                    _refreshPending = False
                                                    OnRowsChanged(False)
                                                End Sub))
            Else
                OnRowsChanged(False)
            End If
        End Sub

        Private Function NeedsReorder() As Boolean
            Return SortInfo.Count > 0 OrElse Columns.Cast(Of GridColumn)().Any(Function(c) c.GroupIndex >= 0) OrElse
                   (_activeFilterEnabled AndAlso _activeFilterString <> "") OrElse _columnFilters.Count > 0 OrElse _findFilterText <> ""
        End Function

        Private Sub OnManagerPositionChanged(sender As Object, e As EventArgs)
            If _syncingPosition OrElse _manager Is Nothing Then Return
            EnsureRows()
            Dim h = GetRowHandle(_manager.Position)
            If h >= 0 AndAlso h <> _focused Then SetFocusedRow(h, False)
        End Sub

        Friend Function GetProperty(fieldName As String) As PropertyDescriptor
            If _props Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return If(_props.Find(fieldName, False), _props.Find(fieldName, True))
        End Function

        Friend Function GetColumnType(column As GridColumn) As Type
            Select Case column.UnboundType
                Case UnboundColumnType.Integer : Return GetType(Integer)
                Case UnboundColumnType.Decimal : Return GetType(Decimal)
                Case UnboundColumnType.DateTime : Return GetType(DateTime)
                Case UnboundColumnType.String : Return GetType(String)
                Case UnboundColumnType.Boolean : Return GetType(Boolean)
                Case UnboundColumnType.Object : Return GetType(Object)
            End Select
            Dim p = GetProperty(column.FieldName)
            If p Is Nothing Then Return GetType(Object)
            Return If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
        End Function

        Public Sub PopulateColumns()
            If _props Is Nothing Then Return
            BeginUpdate()
            Try
                Columns.Clear()
                Dim i = 0
                For Each p As PropertyDescriptor In _props
                    If GetType(IList).IsAssignableFrom(p.PropertyType) Then Continue For
                    Dim c = CreateColumn()
                    c.FieldName = p.Name
                    c.Caption = p.DisplayName
                    Columns.Add(c)
                    c.VisibleIndex = i
                    i += 1
                Next
            Finally
                EndUpdate()
            End Try
        End Sub

        Public Sub PopulateColumns(dataSource As Object)
            If GridControl IsNot Nothing AndAlso GridControl.DataSource Is Nothing Then GridControl.DataSource = dataSource
            PopulateColumns()
        End Sub

        ' ---------------- rows: filter, find, sort ----------------
        Friend Sub OnDataShapeChanged()
            If IsInitializing Then Return
            _dirty = True
            If _updateLock = 0 Then OnRowsChanged(False)
        End Sub

        Friend Overridable Sub OnColumnsChanged()
            If IsInitializing OrElse _updateLock > 0 Then Return
            LayoutChanged()
        End Sub

        ''' <summary>Widths the designer sets between BeginInit and EndInit raise no event (the form's handlers may read
        ''' controls not made yet).</summary>
        Friend Overridable Sub OnColumnWidthChanged(column As GridColumn)
            If IsInitializing Then Return
            ' The argument is built without the column the method receives. In XtraGrid, the
            ' ColumnWidthChanged argument names the resized column.
            RaiseEvent ColumnWidthChanged(Me, New ColumnEventArgs())
            If _updateLock = 0 Then LayoutChanged()
        End Sub

        Friend Sub OnColumnWidthChangedByUser(column As GridColumn)
            ' The user-resize path also builds its argument without the column. It raises the
            ' event even while the view is initializing or locked for update, unlike
            ' OnColumnWidthChanged.
            RaiseEvent ColumnWidthChanged(Me, New ColumnEventArgs())
        End Sub

        Friend Sub RaiseColumnPositionChanged(column As GridColumn)
            RaiseEvent ColumnPositionChanged(column, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnEndInit()
            OnDataSourceChanged()
            LayoutChanged()
        End Sub

        Public Overrides Sub EndUpdate()
            _updateLock = Math.Max(0, _updateLock - 1)
            If _updateLock = 0 Then
                _dirty = True
                OnRowsChanged(False)
            End If
        End Sub

        Friend Sub EnsureRows()
            If Not _dirty Then Return
            _dirty = False
            _summariesDirty = True
            Dim focusedItem = If(_focused >= 0 AndAlso _focused < _rows.Count AndAlso _list IsNot Nothing AndAlso _rows(_focused) < _list.Count, _list(_rows(_focused)), Nothing)
            _rows.Clear()
            If _list Is Nothing Then Return
            Dim filters As New List(Of Func(Of Integer, Boolean))
            If _activeFilterEnabled Then
                Dim crit = CriteriaExpression.Parse(_activeFilterString)
                If crit IsNot Nothing Then filters.Add(Function(i) crit.IsTrue(Function(f) GetListSourceRowCellValue(i, f)))
            End If
            For Each kv In _columnFilters
                Dim crit = CriteriaExpression.Parse(kv.Value.FilterString)
                If crit IsNot Nothing Then filters.Add(Function(i) crit.IsTrue(Function(f) GetListSourceRowCellValue(i, f)))
            Next
            If Not String.IsNullOrWhiteSpace(_findFilterText) Then
                Dim words = _findFilterText.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim cols = FindColumns()
                ' Only StartsWith is told apart here; every other FilterCondition, including
                ' Equals and Like, matches when the word occurs anywhere in the text. XtraGrid
                ' treats Equals and Like differently from Contains.
                Dim starts = OptionsFind.Condition = DevExpress.Data.Filtering.FilterCondition.StartsWith
                filters.Add(Function(i) words.All(Function(w) cols.Any(Function(c)
                                                                            Dim t = GetListSourceDisplayText(i, c)
                                                                            If starts Then Return t.StartsWith(w, StringComparison.CurrentCultureIgnoreCase)
                                                                            Return t.IndexOf(w, StringComparison.CurrentCultureIgnoreCase) >= 0
                                                                        End Function)))
            End If
            Dim n = _list.Count
            For i = 0 To n - 1
                If _list(i) Is _newItem Then Continue For
                If filters.All(Function(f) f(i)) Then _rows.Add(i)
            Next
            Dim keys = Columns.Cast(Of GridColumn)().Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).
                Select(Function(c) New GridColumnSortInfo(c, If(c.SortOrder = ColumnSortOrder.None, ColumnSortOrder.Ascending, c.SortOrder))).ToList()
            For Each s As GridColumnSortInfo In SortInfo
                If Not keys.Any(Function(k) k.Column Is s.Column) AndAlso s.SortOrder <> ColumnSortOrder.None Then keys.Add(s)
            Next
            If keys.Count > 0 Then
                Dim sorted = _rows.ToArray()
                Dim cache = keys.Select(Function(k) sorted.ToDictionary(Function(i) i, Function(i) GetListSourceRowCellValue(i, k.Column))).ToList()
                Dim ordered = sorted.OrderBy(Function(i) i, Comparer(Of Integer).Create(
                    Function(a, b)
                        For k = 0 To keys.Count - 1
                            Dim c = CriteriaExpression.CompareValues(cache(k)(a), cache(k)(b))
                            If c <> 0 Then Return If(keys(k).SortOrder = ColumnSortOrder.Descending, -c, c)
                        Next
                        Return a.CompareTo(b)
                    End Function)).ToList()
                _rows.Clear()
                _rows.AddRange(ordered)
            End If
            If _newItem IsNot Nothing Then
                Dim ni = _list.IndexOf(_newItem)
                If ni >= 0 Then _rows.Add(ni) Else _newItem = Nothing
            End If
            If focusedItem IsNot Nothing Then
                Dim li = _list.IndexOf(focusedItem)
                Dim h = If(li >= 0, _rows.IndexOf(li), -1)
                If h >= 0 Then _focused = h
            End If
            If _rows.Count = 0 Then
                _focused = GridControl.InvalidRowHandle
            ElseIf _focused < 0 OrElse _focused >= _rows.Count Then
                _focused = Math.Max(0, Math.Min(If(_focused < 0, 0, _focused), _rows.Count - 1))
            End If
        End Sub

        Private Function FindColumns() As List(Of GridColumn)
            Dim spec = If(OptionsFind.FindFilterColumns, "*")
            If spec = "*" OrElse spec = "" Then Return VisibleColumnList()
            Dim names = spec.Split(";"c).Select(Function(s) s.Trim()).ToList()
            Dim result = Columns.Cast(Of GridColumn)().Where(Function(c) names.Contains(c.FieldName, StringComparer.OrdinalIgnoreCase)).ToList()
            Return If(result.Count = 0, VisibleColumnList(), result)
        End Function

        Private _lastRowCount As Integer = -1

        ''' <summary>Rows or their order changed: rebuild, recompute summaries, redraw, tell the handlers.</summary>
        Protected Friend Overridable Sub OnRowsChanged(dataSourceSwitched As Boolean)
            If IsInitializing Then Return
            EnsureRows()
            InvalidateSummaries()
            OnRowsRebuilt()
            If _rows.Count <> _lastRowCount Then
                _lastRowCount = _rows.Count
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
            If dataSourceSwitched Then _reportedFocus = GridControl.InvalidRowHandle
            ReportFocus()
        End Sub

        ''' <summary>Raises FocusedRowChanged when the focused row differs from the one last reported.</summary>
        Private Sub ReportFocus()
            If _focused = _reportedFocus Then Return
            Dim prev = _reportedFocus
            _reportedFocus = _focused
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, _focused))
        End Sub

        ''' <summary>The grid on screen that draws this view (set while it is the GridControl's main view).</summary>
        Friend Property Presenter As GridPresenter

        ''' <summary>Presentation hook: the rows were rebuilt.</summary>
        Protected Overridable Sub OnRowsRebuilt()
            Presenter?.RowsChanged()
        End Sub

        Public Overrides Sub LayoutChanged()
            Presenter?.ApplyLayout()
        End Sub

        Public Overrides Sub Invalidate()
            Presenter?.Redraw()
        End Sub

        Public Overrides Sub RefreshData()
            _dirty = True
            OnRowsChanged(False)
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            InvalidateSummaries()
            Invalidate()
        End Sub

        Public Sub UpdateSummary()
            InvalidateSummaries()
            Invalidate()
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                EnsureRows()
                Return _rows.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Friend Function IsValidRowHandle(rowHandle As Integer) As Boolean
            EnsureRows()
            Return rowHandle >= 0 AndAlso rowHandle < _rows.Count
        End Function

        Friend Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle) AndAlso _newItem IsNot Nothing AndAlso _list(_rows(rowHandle)) Is _newItem
        End Function

        Friend Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            If Not IsValidRowHandle(rowHandle) Then Return -1
            Return _rows(rowHandle)
        End Function

        Friend Function GetRowHandle(dataSourceIndex As Integer) As Integer
            EnsureRows()
            Dim h = _rows.IndexOf(dataSourceIndex)
            Return If(h < 0, GridControl.InvalidRowHandle, h)
        End Function

        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            ' In this stub, a visible index is returned unchanged as the row handle when it is in
            ' range, since group rows have no handles of their own here. In XtraGrid, a visible
            ' index under grouping can map to a group row with a negative handle.
            Return If(IsValidRowHandle(rowVisibleIndex), rowVisibleIndex, GridControl.InvalidRowHandle)
        End Function

        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            Return LocateByValue(0, Columns.ColumnByFieldName(fieldName), value, fieldName)
        End Function

        Public Function LocateByValue(startRowHandle As Integer, column As GridColumn, value As Object) As Integer
            Return LocateByValue(startRowHandle, column, value, column?.FieldName)
        End Function

        Private Function LocateByValue(start As Integer, column As GridColumn, value As Object, fieldName As String) As Integer
            EnsureRows()
            For h = Math.Max(0, start) To _rows.Count - 1
                Dim v = If(column IsNot Nothing, GetListSourceRowCellValue(_rows(h), column), GetListSourceRowCellValue(_rows(h), fieldName))
                If CriteriaExpression.CompareValues(v, value) = 0 Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        ' ---------------- cell values ----------------
        ''' <summary>The row object (DataRowView for tables) of a row handle.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return _list(_rows(rowHandle))
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim r = GetRow(rowHandle)
            If TypeOf r Is DataRowView Then Return DirectCast(r, DataRowView).Row
            Return TryCast(r, DataRow)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, fieldName As String) As Object
            Dim col = Columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then Return GetListSourceRowCellValue(listSourceRowIndex, col)
            If _list Is Nothing OrElse listSourceRowIndex < 0 OrElse listSourceRowIndex >= _list.Count Then Return Nothing
            Dim p = GetProperty(fieldName)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(_list(listSourceRowIndex))
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, column As GridColumn) As Object
            If column Is Nothing OrElse _list Is Nothing OrElse listSourceRowIndex < 0 OrElse listSourceRowIndex >= _list.Count Then Return Nothing
            Dim item = _list(listSourceRowIndex)
            If Not String.IsNullOrEmpty(column.UnboundExpression) Then
                Dim crit = CriteriaExpression.Parse(column.UnboundExpression)
                If crit Is Nothing OrElse _evalDepth > 20 Then Return Nothing
                _evalDepth += 1
                Try
                    Return ConvertUnbound(crit.Evaluate(Function(f) GetListSourceRowCellValue(listSourceRowIndex, f)), column)
                Finally
                    _evalDepth -= 1
                End Try
            End If
            ' A column without an expression whose FieldName is a field of the data reads that field,
            ' whatever its UnboundType says.
            If GetProperty(column.FieldName) Is Nothing Then
                Dim store As Dictionary(Of GridColumn, Object) = Nothing
                Dim stored As Object = Nothing
                If _unbound.TryGetValue(RowKey(item), store) Then store.TryGetValue(column, stored)
                Dim e As New CustomColumnDataEventArgs(column, listSourceRowIndex, stored, True)
                RaiseEvent CustomUnboundColumnData(Me, e)
                Return e.Value
            End If
            Return GetProperty(column.FieldName).GetValue(item)
        End Function

        Private Shared Function ConvertUnbound(value As Object, column As GridColumn) As Object
            If value Is Nothing Then Return Nothing
            Try
                Select Case column.UnboundType
                    Case UnboundColumnType.Decimal : Return Convert.ToDecimal(value)
                    Case UnboundColumnType.Integer : Return Convert.ToInt32(value)
                    Case UnboundColumnType.DateTime : Return Convert.ToDateTime(value)
                    Case UnboundColumnType.String : Return Convert.ToString(value)
                    Case UnboundColumnType.Boolean : Return Convert.ToBoolean(value)
                End Select
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return Nothing
            End Try
            Return value
        End Function

        Private Shared Function RowKey(item As Object) As Object
            If TypeOf item Is DataRowView Then Return DirectCast(item, DataRowView).Row
            Return item
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return GetListSourceRowCellValue(_rows(rowHandle), column)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return GetListSourceRowCellValue(_rows(rowHandle), fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If Not IsValidRowHandle(rowHandle) OrElse column Is Nothing Then Return ""
            Return GetListSourceDisplayText(_rows(rowHandle), column)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim col = Columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then Return GetRowCellDisplayText(rowHandle, col)
            Return FormatValue(GetRowCellValue(rowHandle, fieldName), Nothing)
        End Function

        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function

        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function

        Friend Function GetListSourceDisplayText(listIndex As Integer, column As GridColumn) As String
            Dim value = GetListSourceRowCellValue(listIndex, column)
            Dim text = FormatValue(value, column)
            If CustomColumnDisplayTextEvent IsNot Nothing Then
                Dim e As New CustomColumnDisplayTextEventArgs(column, value, listIndex, text)
                RaiseEvent CustomColumnDisplayText(Me, e)
                text = e.DisplayText
            End If
            Return If(text, "")
        End Function

        ''' <summary>Display text of a value in a column: the in-place editor's text, else the column's display format.</summary>
        Friend Shared Function FormatValue(value As Object, column As GridColumn) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                If column IsNot Nothing AndAlso column.ColumnEdit IsNot Nothing Then Return If(EditorSupport.DisplayText(column.ColumnEdit, value), "")
                Return ""
            End If
            If column IsNot Nothing Then
                If EditorSupport.IsLookUp(column.ColumnEdit) Then
                    Dim t = EditorSupport.DisplayText(column.ColumnEdit, value)
                    If t IsNot Nothing Then Return t
                End If
                Dim fmt = column.DisplayFormat
                If fmt IsNot Nothing AndAlso fmt.FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(fmt.FormatString) Then
                    Return ApplyFormat(value, fmt.FormatString)
                End If
                If column.ColumnEdit IsNot Nothing Then
                    Dim t = EditorSupport.DisplayText(column.ColumnEdit, value)
                    If t IsNot Nothing Then Return t
                End If
            End If
            If TypeOf value Is DateTime Then
                Dim d = DirectCast(value, DateTime)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString(), d.ToString("g"))
            End If
            If TypeOf value Is Byte() Then Return ""
            Return Convert.ToString(value)
        End Function

        Friend Shared Function ApplyFormat(value As Object, format As String) As String
            Try
                If format.Contains("{") Then Return String.Format(format, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(format, Nothing)
                If TypeOf value Is String Then
                    Dim d As Decimal
                    If Decimal.TryParse(CStr(value), d) Then Return d.ToString(format)
                End If
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing OrElse Not IsValidRowHandle(rowHandle) Then Return
            Dim li = _rows(rowHandle)
            Dim item = _list(li)
            If Not String.IsNullOrEmpty(column.UnboundExpression) Then Return
            Dim p = GetProperty(column.FieldName)
            If p Is Nothing Then
                Dim store As Dictionary(Of GridColumn, Object) = Nothing
                If Not _unbound.TryGetValue(RowKey(item), store) Then
                    store = New Dictionary(Of GridColumn, Object)
                    _unbound(RowKey(item)) = store
                End If
                store(column) = value
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, li, value, False))
                InvalidateSummaries()
                Invalidate()
            Else
                p.SetValue(item, ToFieldValue(value, p.PropertyType, item))
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column))
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim col = Columns.ColumnByFieldName(fieldName)
            If col IsNot Nothing Then
                SetRowCellValue(rowHandle, col, value)
                Return
            End If
            If Not IsValidRowHandle(rowHandle) Then Return
            Dim p = GetProperty(fieldName)
            If p Is Nothing Then Return
            Dim item = _list(_rows(rowHandle))
            p.SetValue(item, ToFieldValue(value, p.PropertyType, item))
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Friend Shared Function ToFieldValue(value As Object, fieldType As Type, item As Object) As Object
            Dim isTable = TypeOf item Is DataRowView OrElse TypeOf item Is DataRow
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return If(isTable, DBNull.Value, Nothing)
            Dim target = If(Nullable.GetUnderlyingType(fieldType), fieldType)
            If target Is GetType(Object) OrElse target.IsInstanceOfType(value) Then Return value
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" AndAlso target IsNot GetType(String) Then Return If(isTable, DBNull.Value, Nothing)
            Try
                If TypeOf value Is String AndAlso (target Is GetType(Decimal) OrElse target Is GetType(Double) OrElse target Is GetType(Single)) Then
                    Return Convert.ChangeType(Decimal.Parse(CStr(value), Globalization.NumberStyles.Any), target)
                End If
                Return Convert.ChangeType(value, target)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return value
            End Try
        End Function

        ' ---------------- focus ----------------
        Public Property FocusedRowHandle As Integer
            Get
                EnsureRows()
                Return _focused
            End Get
            Set(value As Integer)
                EnsureRows()
                If Not IsValidRowHandle(value) Then
                    If _rows.Count = 0 Then Return
                    ' InvalidRowHandle takes the focus off every row
                    If value <> GridControl.InvalidRowHandle Then value = If(value < 0, 0, _rows.Count - 1)
                End If
                SetFocusedRow(value, True)
            End Set
        End Property

        Friend Sub SetFocusedRow(handle As Integer, syncManager As Boolean)
            If handle = _focused Then
                ReportFocus()
                Return
            End If
            Dim prev = _focused
            If _newItem IsNot Nothing AndAlso prev >= 0 AndAlso Not IsNewItemRow(handle) Then
                If Not CommitRow(prev) Then Return
            End If
            _focused = handle
            If syncManager AndAlso _manager IsNot Nothing AndAlso handle >= 0 AndAlso handle < _rows.Count Then
                _syncingPosition = True
                Try
                    If _manager.Position <> _rows(handle) AndAlso _rows(handle) < _manager.Count Then _manager.Position = _rows(handle)
                Finally
                    _syncingPosition = False
                End Try
            End If
            OnFocusedRowMoved()
            ReportFocus()
        End Sub

        ''' <summary>Presentation hook: the focused row moved.</summary>
        Protected Overridable Sub OnFocusedRowMoved()
            Presenter?.FocusChanged()
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing OrElse Not _focusedColumn.Visible Then
                    Return VisibleColumnList().FirstOrDefault()
                End If
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is _focusedColumn Then Return
                _focusedColumn = value
                OnFocusedRowMoved()
            End Set
        End Property

        Friend Sub SetFocusedColumnFromUi(value As GridColumn)
            _focusedColumn = value
        End Sub

        Public Sub MoveNext()
            If IsValidRowHandle(_focused + 1) Then FocusedRowHandle = _focused + 1
        End Sub

        Public Sub MovePrev()
            If IsValidRowHandle(_focused - 1) Then FocusedRowHandle = _focused - 1
        End Sub

        Public Overridable Property TopRowIndex As Integer
            Get
                Return If(Presenter Is Nothing, 0, Presenter.TopRow)
            End Get
            Set(value As Integer)
                Presenter?.ScrollToRow(value)
            End Set
        End Property

        ''' <summary>The visible index of a row handle (group rows counted), -1 when the row is hidden.</summary>
        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return If(Presenter Is Nothing, rowHandle, Presenter.RowOf(rowHandle))
        End Function

        Public Overridable Sub MakeRowVisible(rowHandle As Integer)
            Presenter?.ScrollTo(rowHandle)
        End Sub

        ' ---------------- selection ----------------
        Protected MustOverride ReadOnly Property IsMultiSelect As Boolean

        ''' <summary>With nothing selected, the focused row counts as selected (not with check-box selection).</summary>
        Protected Overridable ReadOnly Property SelectsFocusedRow As Boolean
            Get
                Return True
            End Get
        End Property

        Public Function GetSelectedRows() As Integer()
            EnsureRows()
            If Not IsMultiSelect Then Return If(IsValidRowHandle(_focused), {_focused}, New Integer() {})
            Dim result As New List(Of Integer)
            For h = 0 To _rows.Count - 1
                If _selected.Contains(RowKey(_list(_rows(h)))) Then result.Add(h)
            Next
            If result.Count = 0 AndAlso IsValidRowHandle(_focused) AndAlso Not _selectionCleared AndAlso SelectsFocusedRow Then result.Add(_focused)
            Return result.ToArray()
        End Function

        Private _selectionCleared As Boolean

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If Not IsValidRowHandle(rowHandle) Then Return
            If Not IsMultiSelect Then
                FocusedRowHandle = rowHandle
                Return
            End If
            If _selected.Add(RowKey(_list(_rows(rowHandle)))) Then OnSelectionChanged(CollectionChangeAction.Add, rowHandle)
        End Sub

        Friend Sub UnselectRow(rowHandle As Integer)
            If IsValidRowHandle(rowHandle) AndAlso _selected.Remove(RowKey(_list(_rows(rowHandle)))) Then OnSelectionChanged(CollectionChangeAction.Remove, rowHandle)
        End Sub

        Public Sub SelectAll()
            EnsureRows()
            For h = 0 To _rows.Count - 1
                _selected.Add(RowKey(_list(_rows(h))))
            Next
            OnSelectionChanged(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle)
        End Sub

        Public Sub ClearSelection()
            _selected.Clear()
            _selectionCleared = True
            OnSelectionChanged(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle)
            _selectionCleared = False
        End Sub

        ''' <summary>Selection taken from the grid on screen (rows the user picked).</summary>
        Friend Sub SetSelectionFromUi(rowHandles As IEnumerable(Of Integer))
            _selected.Clear()
            For Each h In rowHandles
                If IsValidRowHandle(h) Then _selected.Add(RowKey(_list(_rows(h))))
            Next
            InvalidateSummaries()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs())
        End Sub

        Protected Overridable Sub OnSelectionChanged(action As CollectionChangeAction, rowHandle As Integer)
            InvalidateSummaries()
            Invalidate()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(action, rowHandle))
        End Sub

        ' ---------------- add / delete / commit ----------------
        Public Overridable Sub AddNewRow()
            Dim bl = TryCast(_list, IBindingList)
            If bl Is Nothing OrElse Not bl.AllowNew Then Return
            If _newItem IsNot Nothing AndAlso IsValidRowHandle(_focused) Then CommitRow(_focused)
            Dim item = bl.AddNew()
            _newItem = item
            _dirty = True
            EnsureRows()
            Dim h = _rows.IndexOf(_list.IndexOf(item))
            If h >= 0 Then
                _focused = h
                If _manager IsNot Nothing AndAlso _manager.Position <> _rows(h) Then
                    _syncingPosition = True
                    Try
                        _manager.Position = _rows(h)
                    Finally
                        _syncingPosition = False
                    End Try
                End If
            End If
            OnRowsChanged(False)
            ReportFocus()
            RaiseEvent InitNewRow(Me, New Grid.InitNewRowEventArgs(_focused))
        End Sub

        ''' <summary>Ends the edit of a row (the new row is committed to the list).</summary>
        Friend Function CommitRow(rowHandle As Integer) As Boolean
            If Not IsValidRowHandle(rowHandle) Then Return True
            Dim item = _list(_rows(rowHandle))
            Dim wasNew = item Is _newItem
            If wasNew Then _newItem = Nothing
            Dim editable = TryCast(item, IEditableObject)
            If editable IsNot Nothing Then
                editable.EndEdit()
            ElseIf wasNew AndAlso TypeOf _list Is ICancelAddNew Then
                DirectCast(_list, ICancelAddNew).EndNew(_list.IndexOf(item))
            End If
            If wasNew Then
                _dirty = True
                OnRowsChanged(False)
            End If
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(rowHandle))
            Return True
        End Function

        Public Overridable Function UpdateCurrentRow() As Boolean
            PostEditor()
            ' The result of PostEditor is dropped, and CommitRow never returns False, so this stub
            ' always reports success. XtraGrid's UpdateCurrentRow returns False when row
            ' validation rejects the row.
            Return CommitRow(FocusedRowHandle)
        End Function

        Public Sub DeleteSelectedRows()
            Dim items = GetSelectedRows().Where(Function(h) IsValidRowHandle(h)).Select(Function(h) _list(_rows(h))).ToList()
            RemoveItems(items)
        End Sub

        Private Sub RemoveItems(items As IEnumerable(Of Object))
            If _list Is Nothing Then Return
            For Each item In items.ToList()
                If item Is _newItem Then _newItem = Nothing
                _selected.Remove(RowKey(item))
                Dim i = _list.IndexOf(item)
                If i >= 0 Then _list.RemoveAt(i)
            Next
            _dirty = True
            OnRowsChanged(False)
        End Sub

        ' ---------------- editor (the presenter overrides) ----------------
        Public Overridable Function PostEditor() As Boolean
            Return Presenter Is Nothing OrElse Presenter.PostEditor()
        End Function

        Public Overridable Sub CloseEditor()
            Presenter?.CloseEditor()
        End Sub

        Friend Sub HideEditor()
            Presenter?.CancelEditor()
        End Sub

        Public Overridable ReadOnly Property IsEditing As Boolean
            Get
                Return Presenter IsNot Nothing AndAlso Presenter.IsEditing
            End Get
        End Property

        ''' <summary>The control editing the focused cell, Nothing when no cell is being edited.</summary>
        Public Overridable ReadOnly Property ActiveEditor As Control
            Get
                Return Presenter?.EditingControl
            End Get
        End Property

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        Friend Function RaiseValidatingEditor(e As BaseContainerValidateEditorEventArgs) As Boolean
            RaiseEvent ValidatingEditor(Me, e)
            If Not e.Valid AndAlso Not String.IsNullOrEmpty(e.ErrorText) Then
                MessageBox.Show(e.ErrorText, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return e.Valid
        End Function

        Friend Sub RaiseCellValueChanging(rowHandle As Integer, column As GridColumn)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column))
        End Sub

        ' ---------------- filter / find ----------------
        Public Property ActiveFilterString As String
            Get
                Return _activeFilterString
            End Get
            Set(value As String)
                _activeFilterString = If(value, "")
                _activeFilterEnabled = True
                FilterChanged()
            End Set
        End Property

        Public Property ActiveFilterEnabled As Boolean
            Get
                Return _activeFilterEnabled
            End Get
            Set(value As Boolean)
                _activeFilterEnabled = value
                FilterChanged()
            End Set
        End Property

        Public Property FindFilterText As String
            Get
                Return _findFilterText
            End Get
            Set(value As String)
                _findFilterText = If(value, "")
                FilterChanged()
            End Set
        End Property

        Public Sub ClearFindFilter()
            FindFilterText = ""
        End Sub

        Public Sub ClearColumnsFilter()
            Presenter?.ClearFilterTexts()
            _columnFilters.Clear()
            _activeFilterString = ""
            FilterChanged()
        End Sub

        Friend Function GetColumnFilterInfo(column As GridColumn) As ColumnFilterInfo
            Dim f As ColumnFilterInfo = Nothing
            Return If(_columnFilters.TryGetValue(column, f), f, New ColumnFilterInfo())
        End Function

        Friend Sub SetColumnFilterInfo(column As GridColumn, info As ColumnFilterInfo)
            If info Is Nothing OrElse String.IsNullOrEmpty(info.FilterString) Then
                _columnFilters.Remove(column)
            Else
                _columnFilters(column) = info
            End If
            FilterChanged()
        End Sub

        Friend Sub FilterChanged()
            _dirty = True
            If _updateLock = 0 AndAlso Not IsInitializing Then OnRowsChanged(False)
        End Sub

        Public Sub ClearSorting()
            SortInfo.ClearSorting()
            OnDataShapeChanged()
        End Sub

        Public Overridable Sub ClearGrouping()
            For Each c As GridColumn In Columns
                c.GroupIndex = -1
            Next
            OnDataShapeChanged()
        End Sub

        Public ReadOnly Property SortedColumns As GridColumnReadOnlyCollection
            Get
                Return New GridColumnReadOnlyCollection(SortInfo.Cast(Of GridColumnSortInfo)().Select(Function(s) s.Column))
            End Get
        End Property

        ' ---------------- columns ----------------
        Friend Function VisibleColumnList() As List(Of GridColumn)
            Return Columns.Cast(Of GridColumn)().Where(Function(c) c.Visible AndAlso c.VisibleIndex >= 0).
                Select(Function(c, i) New With {c, i}).OrderBy(Function(x) x.c.VisibleIndex).ThenBy(Function(x) x.i).Select(Function(x) x.c).ToList()
        End Function

        Public ReadOnly Property VisibleColumns As GridColumnReadOnlyCollection
            Get
                Return New GridColumnReadOnlyCollection(VisibleColumnList())
            End Get
        End Property

        Friend Overridable Sub BestFitColumn(column As GridColumn)
            Presenter?.BestFit(column)
        End Sub

        ' ---------------- summaries ----------------
        ''' <summary>Footer summaries (the columns' Summary items) over the rows shown.</summary>
        ''' <summary>The rows or values changed: summaries are computed again when next read.</summary>
        Friend Sub InvalidateSummaries()
            _summariesDirty = True
        End Sub

        Friend Sub EnsureSummaries()
            If Not _summariesDirty Then Return
            _summariesDirty = False
            If _list Is Nothing Then
                For Each c As GridColumn In Columns
                    For i = 0 To c.Summary.Count - 1
                        c.Summary(i).SetValue(Nothing)
                    Next
                Next
                Return
            End If
            EnsureRows()
            For Each c As GridColumn In Columns
                For i = 0 To c.Summary.Count - 1
                    Dim s = c.Summary(i)
                    s.SetValue(ComputeSummary(s, If(String.IsNullOrEmpty(s.FieldName), c.FieldName, s.FieldName)))
                Next
            Next
        End Sub

        Protected Overridable Sub RaiseCustomSummary(item As GridSummaryItem, rows As IEnumerable(Of Integer), ByRef value As Object)
        End Sub

        Friend Function ComputeSummary(item As GridSummaryItem, fieldName As String) As Object
            Dim rows As IEnumerable(Of Integer) = _rows.Where(Function(li) _list(li) IsNot _newItem).ToList()
            Dim getValue = Function(li As Integer) GetListSourceRowCellValue(li, fieldName)
            Select Case item.SummaryType
                Case SummaryItemType.Count
                    Return rows.Count()
                Case SummaryItemType.Sum, SummaryItemType.Average
                    Dim total = 0D, count = 0
                    For Each li In rows
                        Dim v = getValue(li)
                        If CriteriaExpression.IsNull(v) Then Continue For
                        Try
                            total += CriteriaExpression.ToNumber(v)
                            count += 1
                        Catch ex As FormatException
                        End Try
                    Next
                    If item.SummaryType = SummaryItemType.Sum Then Return total
                    Return If(count = 0, CObj(Nothing), total / count)
                Case SummaryItemType.Min, SummaryItemType.Max
                    Dim best As Object = Nothing
                    For Each li In rows
                        Dim v = getValue(li)
                        If CriteriaExpression.IsNull(v) Then Continue For
                        If best Is Nothing Then
                            best = v
                        Else
                            Dim c = CriteriaExpression.CompareValues(v, best)
                            If (item.SummaryType = SummaryItemType.Min AndAlso c < 0) OrElse (item.SummaryType = SummaryItemType.Max AndAlso c > 0) Then best = v
                        End If
                    Next
                    Return best
                Case SummaryItemType.Custom
                    Dim value As Object = Nothing
                    RaiseCustomSummary(item, rows, value)
                    Return value
            End Select
            Return Nothing
        End Function

        ' ---------------- layout save / restore ----------------
        ''' <summary>Writes the columns' layout (visibility, order, width, sorting, grouping) as XML.</summary>
        Public Overrides Sub SaveLayoutToStream(stream As Stream)
            ' The document is a GridLayout root with one Column element per column, holding only
            ' name, field, visible index, width, sort and group settings. XtraGrid's own layout
            ' files use a different serialized structure and store more, such as appearance and
            ' filters.
            Dim doc As New XmlDocument()
            Dim root = doc.CreateElement("GridLayout")
            doc.AppendChild(root)
            For Each c As GridColumn In Columns
                Dim el = doc.CreateElement("Column")
                el.SetAttribute("Name", c.Name)
                el.SetAttribute("FieldName", c.FieldName)
                el.SetAttribute("VisibleIndex", c.VisibleIndex.ToString())
                el.SetAttribute("Width", c.Width.ToString())
                el.SetAttribute("SortOrder", c.SortOrder.ToString())
                el.SetAttribute("SortIndex", c.SortIndex.ToString())
                el.SetAttribute("GroupIndex", c.GroupIndex.ToString())
                root.AppendChild(el)
            Next
            doc.Save(stream)
        End Sub

        Public Overloads Sub SaveLayoutToStream(stream As Stream, options As Object)
            ' The options argument is ignored here; XtraGrid uses it to choose which layout parts
            ' go into the stream.
            SaveLayoutToStream(stream)
        End Sub

        Public Overrides Sub RestoreLayoutFromStream(stream As Stream)
            Dim doc As New XmlDocument()
            doc.Load(stream)
            BeginUpdate()
            Try
                SortInfo.ClearSorting()
                Dim sorts As New List(Of Tuple(Of Integer, GridColumn, ColumnSortOrder))
                ' Only /GridLayout/Column elements are read. A stream saved by XtraGrid itself has
                ' another structure, so no column matches, and restoring it only clears the
                ' sorting.
                For Each el As XmlElement In doc.SelectNodes("/GridLayout/Column")
                    Dim name = el.GetAttribute("Name")
                    Dim c = If(name = "", Nothing, Columns.ColumnByName(name))
                    If c Is Nothing Then c = Columns.ColumnByFieldName(el.GetAttribute("FieldName"))
                    If c Is Nothing OrElse (c.Name = "" AndAlso c.FieldName = "") Then Continue For
                    c.VisibleIndex = CInt(el.GetAttribute("VisibleIndex"))
                    c.Width = CInt(el.GetAttribute("Width"))
                    c.GroupIndex = CInt(el.GetAttribute("GroupIndex"))
                    Dim order = DirectCast([Enum].Parse(GetType(ColumnSortOrder), el.GetAttribute("SortOrder")), ColumnSortOrder)
                    Dim si = CInt(el.GetAttribute("SortIndex"))
                    If si >= 0 AndAlso order <> ColumnSortOrder.None Then sorts.Add(Tuple.Create(si, c, order))
                Next
                For Each s In sorts.OrderBy(Function(x) x.Item1)
                    SortInfo.AddColumn(s.Item2, s.Item3)
                    s.Item2.SetSortOrderSilently(s.Item3)
                Next
            Finally
                EndUpdate()
            End Try
            LayoutChanged()
        End Sub

        Public Overloads Sub RestoreLayoutFromStream(stream As Stream, options As Object)
            ' The options argument is ignored here; XtraGrid uses it to choose which stored layout
            ' parts are applied.
            RestoreLayoutFromStream(stream)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Detach()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The view's active filter (ActiveFilter.Clear / NonColumnFilter).</summary>
    Public Class ViewFilter
        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Sub Clear()
            _view.ClearColumnsFilter()
        End Sub
    End Class

    Public Class ColumnViewOptionsFind
        Public Property AllowFindPanel As Boolean = True
        Public Property AlwaysVisible As Boolean
        Public Property FindFilterColumns As String = "*"
        Public Property FindDelay As Integer = 1000
        Public Property FindNullPrompt As String = ""
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
        Public Property ShowSearchNavButtons As Boolean = True
        Public Property AllowMruItems As Boolean = True
        Public Property ParserKind As DevExpress.Data.Filtering.FindPanelParserKind
        Public Property Condition As DevExpress.Data.Filtering.FilterCondition
    End Class

    Public Class ColumnViewOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property AllowFilterIncrementalSearch As Boolean = True
        Public Property AllowMultiSelectInCheckedFilterPopup As Boolean = True
        Public Property AllowAutoFilterConditionChange As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCustomFunctions As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsLayoutGrid
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreDataSettings As Boolean = True
        Public Property StoreFormatRules As Boolean
        Public ReadOnly Property Columns As New OptionsColumnLayout()
    End Class

    Public Class OptionsColumnLayout
        Public Property AddNewColumns As Boolean = True
    End Class

    Public Class OptionsEditForm
        Public Property ShowOnEnterKey As DefaultBoolean = DefaultBoolean.Default
    End Class

End Namespace
