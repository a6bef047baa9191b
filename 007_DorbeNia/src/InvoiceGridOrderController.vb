Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Invoice rows keep their insertion order, plus any manual moves, through a hidden unbound integer
''' column that the grid always sorts ascending. The order numbers live only in a dictionary keyed
''' by DataRow and are never written to the table.
''' </summary>
Public NotInheritable Class InvoiceGridOrderController
    Implements IDisposable

    Private Const OrderFieldName As String = "__InvoiceUiOrder"

    Private ReadOnly _view As GridView
    Private ReadOnly _source As BindingSource
    ''' <summary>
    ''' Keys are DataRow references, so a row keeps its number no matter how its values are edited.
    ''' </summary>
    Private ReadOnly _orders As New Dictionary(Of DataRow, Integer)()
    Private ReadOnly _orderColumn As GridColumn
    ''' <summary>
    ''' Numbers start at 10 and rise in steps of 10 (10, 20, 30 …) as rows are first seen.
    ''' </summary>
    Private _nextOrder As Integer = 10
    Private _disposed As Boolean

    ''' <summary>
    ''' An order column left over from a restored layout is reused rather than duplicated. Its
    ''' settings are then forced each time, so a saved layout cannot make it visible or editable.
    ''' Rows already in the source receive numbers in their current source order before the sort is
    ''' applied.
    ''' </summary>
    Public Sub New(view As GridView, source As BindingSource)
        If view Is Nothing Then
            Throw New ArgumentNullException(NameOf(view))
        End If

        If source Is Nothing Then
            Throw New ArgumentNullException(NameOf(source))
        End If

        _view = view
        _source = source
        _orderColumn = _view.Columns.ColumnByFieldName(OrderFieldName)

        If _orderColumn Is Nothing Then
            _orderColumn = _view.Columns.AddField(OrderFieldName)
        End If

        _orderColumn.Name = "colInvoiceUiOrder"
        _orderColumn.UnboundType = UnboundColumnType.Integer
        _orderColumn.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        _orderColumn.Visible = False
        _orderColumn.OptionsColumn.AllowEdit = False
        _orderColumn.OptionsColumn.AllowShowHide = False
        _orderColumn.OptionsColumn.ShowInCustomizationForm = False

        AddHandler _source.ListChanged, AddressOf Source_ListChanged
        AddHandler _view.CustomUnboundColumnData, AddressOf View_CustomUnboundColumnData

        EnsureAllRowsHaveOrder()
        EnforceStableOrder()
    End Sub

    ''' <summary>
    ''' Every filter, group and user sort is removed, and users may no longer sort or group, so the
    ''' order column is the only sort key. BeginUpdate and EndUpdate limit this to a single redraw.
    ''' </summary>
    Public Sub EnforceStableOrder()
        If _disposed Then
            Return
        End If

        _view.BeginUpdate()
        Try
            _view.ActiveFilter.Clear()
            _view.ClearGrouping()
            _view.ClearSorting()
            _view.OptionsCustomization.AllowGroup = False
            _view.OptionsCustomization.AllowSort = False
            _view.OptionsView.ShowGroupPanel = False

            _view.SortInfo.Add(_orderColumn, ColumnSortOrder.Ascending)
        Finally
            _view.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Only the sign of the offset matters; the focused row moves exactly one place. It swaps order
    ''' numbers with its neighbour. For example, with A=10 and B=20, moving B by −1 gives B=10 and
    ''' A=20, so B is shown first. Focus then follows the moved row.
    ''' </summary>
    Public Function MoveFocusedRow(offset As Integer) As Boolean
        If _disposed OrElse offset = 0 Then
            Return False
        End If

        ' Closing the editor and committing the row turn a pending edit or new row into a real
        ' DataRow with a number before any handles are read.
        _view.CloseEditor()
        _view.UpdateCurrentRow()
        EnsureAllRowsHaveOrder()

        Dim sourceHandle As Integer = _view.FocusedRowHandle

        ' Negative handles, such as those for the new-item or group rows, cannot be moved.
        If sourceHandle < 0 OrElse sourceHandle >= _view.DataRowCount Then
            Return False
        End If

        Dim targetHandle As Integer = sourceHandle + Math.Sign(offset)

        If targetHandle < 0 OrElse targetHandle >= _view.DataRowCount Then
            Return False
        End If

        Dim sourceRow As DataRow = _view.GetDataRow(sourceHandle)
        Dim targetRow As DataRow = _view.GetDataRow(targetHandle)

        If sourceRow Is Nothing OrElse targetRow Is Nothing Then
            Return False
        End If

        Dim sourceOrder As Integer = GetOrCreateOrder(sourceRow)
        Dim targetOrder As Integer = GetOrCreateOrder(targetRow)

        _orders(sourceRow) = targetOrder
        _orders(targetRow) = sourceOrder
        ' RefreshData re-reads the unbound values and re-sorts, so the moved row's handle changes;
        ' the loop below finds it again by reference.
        _view.RefreshData()

        For rowHandle As Integer = 0 To _view.DataRowCount - 1
            If ReferenceEquals(_view.GetDataRow(rowHandle), sourceRow) Then
                _view.FocusedRowHandle = rowHandle
                _view.SelectRow(rowHandle)
                Exit For
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' The result lists deleted rows first, then visible rows in grid order, then any table rows
    ''' the view did not show. The HashSet keeps each row once and detached rows are left out. A
    ''' Nothing table gives an empty array.
    ''' </summary>
    Public Function GetRowsForPersistence(table As DataTable) As DataRow()
        If table Is Nothing Then
            Return Array.Empty(Of DataRow)()
        End If

        _view.CloseEditor()
        _view.UpdateCurrentRow()
        EnsureAllRowsHaveOrder()

        Dim rows As New List(Of DataRow)()
        Dim processedRows As New HashSet(Of DataRow)()

        ' Deleted rows are not reachable through the view, so they can only be collected from the
        ' table itself.
        For Each deletedRow As DataRow In table.Rows
            If deletedRow.RowState = DataRowState.Deleted Then
                rows.Add(deletedRow)
                processedRows.Add(deletedRow)
            End If
        Next

        For rowHandle As Integer = 0 To _view.DataRowCount - 1
            Dim row As DataRow = _view.GetDataRow(rowHandle)
            If row IsNot Nothing AndAlso row.RowState <> DataRowState.Detached AndAlso processedRows.Add(row) Then
                rows.Add(row)
            End If
        Next

        For Each row As DataRow In table.Rows
            If row.RowState <> DataRowState.Detached AndAlso processedRows.Add(row) Then
                rows.Add(row)
            End If
        Next

        Return rows.ToArray()
    End Function

    ''' <summary>
    ''' An added item is numbered at once, so it sorts to the end. A Reset numbers every row that
    ''' lacks a number without changing existing ones.
    ''' </summary>
    Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs)
        If _disposed Then
            Return
        End If

        If e.ListChangedType = ListChangedType.ItemAdded AndAlso
           e.NewIndex >= 0 AndAlso e.NewIndex < _source.Count Then
            Dim rowView As DataRowView = TryCast(_source(e.NewIndex), DataRowView)
            If rowView IsNot Nothing Then
                GetOrCreateOrder(rowView.Row)
            End If
        ElseIf e.ListChangedType = ListChangedType.Reset Then
            EnsureAllRowsHaveOrder()
        End If
    End Sub

    ''' <summary>
    ''' The handler answers only get-data requests for the order column. Out-of-range list indexes
    ''' leave the value unset, and unseen rows are numbered on the spot.
    ''' </summary>
    Private Sub View_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs)
        If e.Column IsNot _orderColumn OrElse Not e.IsGetData Then
            Return
        End If

        If e.ListSourceRowIndex < 0 OrElse e.ListSourceRowIndex >= _source.Count Then
            Return
        End If

        Dim rowView As DataRowView = TryCast(_source(e.ListSourceRowIndex), DataRowView)
        If rowView IsNot Nothing Then
            e.Value = GetOrCreateOrder(rowView.Row)
        End If
    End Sub

    Private Sub EnsureAllRowsHaveOrder()
        For index As Integer = 0 To _source.Count - 1
            Dim rowView As DataRowView = TryCast(_source(index), DataRowView)
            If rowView IsNot Nothing Then
                GetOrCreateOrder(rowView.Row)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The first call for a row assigns the next free number; later calls always return that same
    ''' number.
    ''' </summary>
    Private Function GetOrCreateOrder(row As DataRow) As Integer
        Dim order As Integer

        If _orders.TryGetValue(row, order) Then
            Return order
        End If

        order = _nextOrder
        _nextOrder += 10
        _orders(row) = order

        Return order
    End Function

    ''' <summary>
    ''' Disposing only unhooks the events; the order column stays in the view, and later calls to
    ''' EnforceStableOrder or MoveFocusedRow do nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then
            Return
        End If

        _disposed = True
        RemoveHandler _source.ListChanged, AddressOf Source_ListChanged
        RemoveHandler _view.CustomUnboundColumnData, AddressOf View_CustomUnboundColumnData
    End Sub

End Class
