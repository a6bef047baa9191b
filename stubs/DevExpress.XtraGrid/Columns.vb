' Stand-in for the DevExpress XtraGrid library (not the vendor's code): grid columns, their options and summaries,
' written from the calls 003_WeldaRio and 007_DorbeNia make.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>
    ''' Grid columns keep a back-reference to their view, which GridColumnCollection sets when a
    ''' column is inserted; until then the setters only store their values. Afterwards, setters that
    ''' change what a column shows call the view's OnColumnsChanged, while those that change which
    ''' rows appear or their order (field name, unbound expression, sorting, grouping) call
    ''' OnDataShapeChanged. Sort state is held both in each column's own sort order and in the
    ''' view's GridColumnSortInfoCollection, so the sort collection uses the "Silently" setters to
    ''' update a column without notifying the view again. Making a column visible without an index
    ''' gives it the count of the other visible columns as its index. Summary items added to a
    ''' column take that column as owner and, when they have no field name, take its field name.
    ''' </summary>
    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Enum AutoFilterCondition
        [Default]
        Equals
        Contains
        BeginsWith
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowFocus As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowShowHide As Boolean = True
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property Printable As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
        Public Property AutoFilterCondition As AutoFilterCondition
        Public Property AllowFilterModeChanging As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>One column of a view: the field it shows, how it looks and how it is edited.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridColumn
        Inherits Component

        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _width As Integer = 75
        Private _sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Private _groupIndex As Integer = -1
        Private _unboundExpression As String = ""
        Private _columnEdit As DevExpress.XtraEditors.Repository.RepositoryItem

        Friend Property View As ColumnView
        Public Property Name As String = ""
        Public Property MinWidth As Integer = 20
        Public Property Fixed As FixedStyle
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        Public Property UnboundDataType As Type
        Public Property ShowUnboundExpressionMenu As Boolean
        Public Property SortMode As DevExpress.XtraGrid.ColumnSortMode
        Public Property CustomizationCaption As String = ""
        Public Property ShowButtonMode As Views.Base.ShowButtonModeEnum
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        ''' <summary>The header text: the caption, or the field name when there is none.</summary>
        Friend ReadOnly Property GetCaption As String
            Get
                Return If(String.IsNullOrEmpty(_caption), _fieldName, _caption)
            End Get
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                View?.OnDataShapeChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                View?.OnColumnWidthChanged(Me)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then
                    _visibleIndex = If(View Is Nothing, 0, View.Columns.Where(Function(c) c IsNot Me AndAlso c.Visible).Count())
                ElseIf Not value Then
                    _visibleIndex = -1
                End If
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                Changed()
            End Set
        End Property

        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
                Changed()
            End Set
        End Property

        Public Property UnboundExpression As String
            Get
                Return _unboundExpression
            End Get
            Set(value As String)
                _unboundExpression = If(value, "")
                View?.OnDataShapeChanged()
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                If View IsNot Nothing Then
                    If value = ColumnSortOrder.None Then
                        View.SortInfo.RemoveColumn(Me)
                    ElseIf Not View.SortInfo.Contains(Me) Then
                        View.SortInfo.AddColumn(Me, value)
                    End If
                    View.OnDataShapeChanged()
                End If
            End Set
        End Property

        Public Property SortIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.SortInfo.IndexOfColumn(Me)
            End Get
            Set(value As Integer)
                If View Is Nothing Then Return
                View.SortInfo.RemoveColumn(Me)
                If value >= 0 Then
                    If _sortOrder = ColumnSortOrder.None Then _sortOrder = ColumnSortOrder.Ascending
                    View.SortInfo.InsertColumn(Math.Min(value, View.SortInfo.Count), Me, _sortOrder)
                Else
                    _sortOrder = ColumnSortOrder.None
                End If
                View.OnDataShapeChanged()
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                If value >= 0 AndAlso _sortOrder = ColumnSortOrder.None Then _sortOrder = ColumnSortOrder.Ascending
                View?.OnDataShapeChanged()
                Changed()
            End Set
        End Property

        Friend Sub SetWidthSilently(value As Integer)
            _width = value
        End Sub

        Friend Sub SetVisibleIndexSilently(value As Integer)
            _visibleIndex = value
        End Sub

        Friend Sub SetSortOrderSilently(value As ColumnSortOrder)
            _sortOrder = value
        End Sub

        ''' <summary>The first summary item of the column (the footer cell).</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.AddEmpty(New GridColumnSummaryItem())
                Return Summary(0)
            End Get
        End Property

        Public ReadOnly Property SummaryText As String
            Get
                Return If(Summary.Count = 0, "", Summary(0).GetDisplayText(Summary(0).SummaryValue))
            End Get
        End Property

        Protected Sub Changed()
            View?.OnColumnsChanged()
        End Sub

    End Class

    Public Class OptionsColumnEditForm
        Public Property RowSpan As Integer = 1
        Public Property ColumnSpan As Integer = 1
    End Class

    Friend Class ColumnFilterInfo
        Public Property FilterString As String = ""
        Public Property Value As Object
        Public Sub New()
        End Sub
        Public Sub New(filterString As String)
            Me.FilterString = If(filterString, "")
        End Sub
        Public Sub New(filterString As String, value As Object)
            Me.FilterString = If(filterString, "")
            Me.Value = value
        End Sub
    End Class

    ''' <summary>The columns of a view.</summary>
    Public Class GridColumnCollection
        Inherits CollectionBase
        Implements IEnumerable(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(index As Integer) As GridColumn
            Get
                Return DirectCast(List(index), GridColumn)
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c As GridColumn In List
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Friend Function ColumnByName(name As String) As GridColumn
            For Each c As GridColumn In List
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function Add() As GridColumn
            Dim c = _view.CreateColumn()
            Add(c)
            Return c
        End Function

        Public Function Add(column As GridColumn) As Integer
            Return List.Add(column)
        End Function

        Public Function AddField(fieldName As String) As GridColumn
            Dim c = _view.CreateColumn()
            c.FieldName = fieldName
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String) As GridColumn
            Return AddVisible(fieldName, "")
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            Dim c = DirectCast(value, GridColumn)
            c.View = _view
            If c.Visible AndAlso c.VisibleIndex < 0 Then c.VisibleIndex = 0
            _view.OnColumnsChanged()
            _view.OnDataShapeChanged()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            _view.SortInfo.RemoveColumn(DirectCast(value, GridColumn))
            _view.OnColumnsChanged()
            _view.OnDataShapeChanged()
        End Sub

        Protected Overrides Sub OnClearComplete()
            _view.SortInfo.ClearSorting()
            _view.OnColumnsChanged()
            _view.OnDataShapeChanged()
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of GridColumn) Implements IEnumerable(Of GridColumn).GetEnumerator
            Return InnerList.Cast(Of GridColumn)().ToList().GetEnumerator()
        End Function
    End Class

    ''' <summary>Visible columns in VisibleIndex order.</summary>
    Public Class GridColumnReadOnlyCollection
        Implements IEnumerable(Of GridColumn)

        Private ReadOnly _items As List(Of GridColumn)

        Public Sub New(items As IEnumerable(Of GridColumn))
            _items = items.ToList()
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As GridColumn
            Get
                Return _items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of GridColumn) Implements IEnumerable(Of GridColumn).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    ''' <summary>A sort entry: column and order.</summary>
    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder

        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits CollectionBase

        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As GridColumnSortInfo
            Get
                Return DirectCast(List(index), GridColumnSortInfo)
            End Get
        End Property

        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                RemoveColumn(i.Column)
                List.Add(i)
                i.Column.SetSortOrderSilently(i.SortOrder)
            Next
            _view.OnDataShapeChanged()
        End Sub

        Public Sub ClearAndAddRange(infos As GridColumnSortInfo())
            ClearSorting()
            AddRange(infos)
        End Sub

        Public Function Add(column As GridColumn, order As ColumnSortOrder) As Integer
            AddColumn(column, order)
            _view.OnDataShapeChanged()
            Return Count - 1
        End Function

        Friend Sub AddColumn(column As GridColumn, order As ColumnSortOrder)
            RemoveColumn(column)
            List.Add(New GridColumnSortInfo(column, order))
        End Sub

        Friend Sub InsertColumn(index As Integer, column As GridColumn, order As ColumnSortOrder)
            List.Insert(index, New GridColumnSortInfo(column, order))
        End Sub

        Friend Sub RemoveColumn(column As GridColumn)
            For i = Count - 1 To 0 Step -1
                If Item(i).Column Is column Then List.RemoveAt(i)
            Next
        End Sub

        Friend Function IndexOfColumn(column As GridColumn) As Integer
            For i = 0 To Count - 1
                If Item(i).Column Is column Then Return i
            Next
            Return -1
        End Function

        Friend Function Contains(column As GridColumn) As Boolean
            Return IndexOfColumn(column) >= 0
        End Function

        Friend Sub ClearSorting()
            For Each i As GridColumnSortInfo In List
                i.Column.SetSortOrderSilently(ColumnSortOrder.None)
            Next
            List.Clear()
        End Sub

    End Class


    ''' <summary>The summary items of one column.</summary>
    Public Class GridColumnSummaryItemCollection
        Inherits CollectionBase

        Private ReadOnly _column As GridColumn

        Public Sub New(column As GridColumn)
            _column = column
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As GridColumnSummaryItem
            Get
                Return DirectCast(List(index), GridColumnSummaryItem)
            End Get
        End Property

        Public Function Add(item As GridSummaryItem) As Integer
            Return List.Add(item)
        End Function

        Public Function Add(summaryType As SummaryItemType, fieldName As String, displayFormat As String) As GridColumnSummaryItem
            Dim s As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            List.Add(s)
            Return s
        End Function

        Public Function Add(summaryType As SummaryItemType) As GridColumnSummaryItem
            Return Add(summaryType, _column.FieldName, "")
        End Function

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                List.Add(i)
            Next
        End Sub

        Protected Overrides Sub OnValidate(value As Object)
            If TypeOf value Is GridSummaryItem Then
                Dim s = DirectCast(value, GridSummaryItem)
                s.Owner = _column
                If String.IsNullOrEmpty(s.FieldName) Then s.FieldName = _column.FieldName
            End If
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            _column.View?.OnColumnsChanged()
        End Sub

        ''' <summary>The empty item SummaryItem makes on its first read: it changes no layout, so the
        ''' grid is not laid out again (that read may come while the grid paints).</summary>
        Friend Sub AddEmpty(item As GridColumnSummaryItem)
            OnValidate(item)
            InnerList.Add(item)
        End Sub
    End Class
End Namespace
