' Stand-in for the DevExpress XtraGrid library (not the vendor's code): the events of the views and their arguments,
' as the handlers in 003_WeldaRio and 007_DorbeNia read them.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Class RowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class RowObjectEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Row As Object
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle)
            Me.Row = row
        End Sub
    End Class
    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
        Public Sub New(prev As GridColumn, focused As GridColumn)
            PrevFocusedColumn = prev
            FocusedColumn = focused
        End Sub
    End Class
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            MyBase.New(rowHandle)
            Me.Column = column
            Me.Value = value
        End Sub
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class ColumnEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public Sub New(column As GridColumn)
            Me.Column = column
        End Sub
    End Class
    Public Delegate Sub ColumnEventHandler(sender As Object, e As ColumnEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property GroupRowHandle As Integer
        Public ReadOnly Property IsForGroupRow As Boolean
        Public Property DisplayText As String
        Public Sub New(column As GridColumn, value As Object, listSourceRowIndex As Integer, displayText As String)
            Me.Column = column
            Me.Value = value
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.DisplayText = displayText
        End Sub
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, row As Object, value As Object, isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Row = row
            Me.Value = value
            Me.IsGetData = isGetData
        End Sub
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    Public Class CustomDrawEventArgs
        Inherits EventArgs
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public Property Handled As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Sub New(graphics As Graphics, bounds As Rectangle)
            Me.Graphics = graphics
            Me.Bounds = bounds
        End Sub
        Public ReadOnly Property Cache As GraphicsCache
            Get
                Return New GraphicsCache(Graphics)
            End Get
        End Property
        Public Sub DefaultDraw()
        End Sub
    End Class
    Public Delegate Sub CustomDrawEventHandler(sender As Object, e As CustomDrawEventArgs)

    ''' <summary>Plain drawing helper handed to custom-draw handlers.</summary>
    Public Class GraphicsCache
        Public ReadOnly Property Graphics As Graphics
        Public Sub New(graphics As Graphics)
            Me.Graphics = graphics
        End Sub
        Public Sub FillRectangle(brush As Brush, rect As Rectangle)
            Graphics.FillRectangle(brush, rect)
        End Sub
        Public Sub DrawString(text As String, font As Font, brush As Brush, rect As Rectangle, format As StringFormat)
            Graphics.DrawString(text, font, brush, rect, format)
        End Sub
    End Class

    Public Enum ExceptionMode
        DisplayError
        ThrowException
        NoAction
        Ignore
    End Enum

    Public Class ExceptionEventArgs
        Inherits EventArgs
        Public Property ErrorText As String
        Public Property WindowCaption As String = "Error"
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
        Public ReadOnly Property Exception As Exception
        Public Sub New(errorText As String, exception As Exception)
            Me.ErrorText = errorText
            Me.Exception = exception
        End Sub
    End Class

    Public Class InvalidValueExceptionEventArgs
        Inherits ExceptionEventArgs
        Public Property Value As Object
        Public Sub New(errorText As String, value As Object)
            MyBase.New(errorText, Nothing)
            Me.Value = value
        End Sub
    End Class
    Public Delegate Sub InvalidValueExceptionEventHandler(sender As Object, e As InvalidValueExceptionEventArgs)

    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub
    End Class
    Public Delegate Sub ValidateRowEventHandler(sender As Object, e As ValidateRowEventArgs)

    Public Class InvalidRowExceptionEventArgs
        Inherits ExceptionEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Sub New(rowHandle As Integer, row As Object, errorText As String)
            MyBase.New(errorText, Nothing)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
    End Class
    Public Delegate Sub InvalidRowExceptionEventHandler(sender As Object, e As InvalidRowExceptionEventArgs)

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedCell
        ShowForFocusedRow
        ShowOnlyInEditor
    End Enum

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Enum GridAnimationType
        [Default]
        NeverAnimate
        AnimateAllContent
        AnimateFocusedItem
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class InitNewRowEventArgs
        Inherits Base.RowEventArgs
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class
    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)

    Public Class RowStyleEventArgs
        Inherits Base.RowEventArgs
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property HighPriority As Boolean
        Public ReadOnly Property State As GridRowCellState
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject, state As GridRowCellState)
            MyBase.New(rowHandle)
            Me.Appearance = appearance
            Me.State = state
        End Sub
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    <Flags>
    Public Enum GridRowCellState
        [Default] = 0
        Focused = 1
        Selected = 2
        FocusedCell = 4
        Even = 8
        Odd = 16
    End Enum

    Public Class RowCellStyleEventArgs
        Inherits Base.RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property State As GridRowCellState
        Public Sub New(rowHandle As Integer, column As GridColumn, appearance As AppearanceObject, cellValue As Object, state As GridRowCellState)
            MyBase.New(rowHandle)
            Me.Column = column
            Me.Appearance = appearance
            Me.CellValue = cellValue
            Me.State = state
        End Sub
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class RowCellCustomDrawEventArgs
        Inherits Base.CustomDrawEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public Sub New(graphics As Graphics, bounds As Rectangle, rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String)
            MyBase.New(graphics, bounds)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.DisplayText = displayText
        End Sub
    End Class
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)

    Public Class IndicatorObjectInfoArgs
        Public Property DisplayText As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property Bounds As Rectangle
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits Base.CustomDrawEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As New IndicatorObjectInfoArgs()
        Public Sub New(graphics As Graphics, bounds As Rectangle, rowHandle As Integer)
            MyBase.New(graphics, bounds)
            Me.RowHandle = rowHandle
            Info.Bounds = bounds
        End Sub
    End Class
    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Class FooterCellInfoArgs
        Public Property DisplayText As String = ""
        Public Property Value As Object
        Public Property Bounds As Rectangle
    End Class

    Public Class FooterCellCustomDrawEventArgs
        Inherits Base.CustomDrawEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public ReadOnly Property Info As New FooterCellInfoArgs()
        Public Sub New(graphics As Graphics, bounds As Rectangle, column As GridColumn, displayText As String, value As Object)
            MyBase.New(graphics, bounds)
            Me.Column = column
            Info.DisplayText = displayText
            Info.Value = value
            Info.Bounds = bounds
        End Sub
    End Class
    Public Delegate Sub FooterCellCustomDrawEventHandler(sender As Object, e As FooterCellCustomDrawEventArgs)

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
        Public Property Handled As Boolean
        Public Sub New(e As MouseEventArgs, rowHandle As Integer, hitInfo As ViewInfo.GridHitInfo)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
            Me.HitInfo = hitInfo
        End Sub
    End Class
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Handled As Boolean
        Public Sub New(e As MouseEventArgs, rowHandle As Integer, column As GridColumn, cellValue As Object)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
        End Sub
    End Class
    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)

    Public Enum GridMenuType
        User
        Summary
        Column
        Group
        Row
        AutoFilter
    End Enum

    ''' <summary>The menu item the grid's context menus carry.</summary>
    Public Class GridMenuItem
        Public Property Caption As String = ""
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
        Public Property BeginGroup As Boolean
        Public Event Click As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Sub New(caption As String, click As EventHandler)
            Me.Caption = caption
            AddHandler Me.Click, click
        End Sub
        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class GridViewMenu
        Public ReadOnly Property Items As New List(Of GridMenuItem)
        Public ReadOnly Property MenuType As GridMenuType
        Public Sub New(menuType As GridMenuType)
            Me.MenuType = menuType
        End Sub
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public ReadOnly Property MenuType As GridMenuType
        Public Property Menu As GridViewMenu
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
        Public Property Allow As Boolean = True
        Public ReadOnly Property Point As Point
        Public Sub New(menuType As GridMenuType, menu As GridViewMenu, hitInfo As ViewInfo.GridHitInfo, point As Point)
            Me.MenuType = menuType
            Me.Menu = menu
            Me.HitInfo = hitInfo
            Me.Point = point
        End Sub
    End Class
    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    Public Class GridMenuItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property MenuType As GridMenuType
        Public ReadOnly Property DXMenuItem As GridMenuItem
        Public Property Handled As Boolean
        Public Sub New(column As GridColumn, menuType As GridMenuType, item As GridMenuItem)
            Me.Column = column
            Me.MenuType = menuType
            DXMenuItem = item
        End Sub
    End Class
    Public Delegate Sub GridMenuItemClickEventHandler(sender As Object, e As GridMenuItemClickEventArgs)

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GridBestFitMode
        [Default]
        Fast
        Full
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GridGroupSummaryFooterMode
        None
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Enum GridEditingMode
        [Default]
        Inplace
        EditForm
        EditFormInplace
        EditFormInplaceHideCurrentRow
    End Enum
End Namespace


Namespace DevExpress.XtraGrid.Localization
    ''' <summary>Ids of the grid's own menu items (the Tag of the column header menu items).</summary>
    Public Enum GridStringId
        MenuColumnSortAscending = 31
        MenuColumnSortDescending = 32
        MenuColumnClearSorting = 33
        MenuColumnBestFit = 35
        MenuColumnRemoveColumn = 36
        MenuColumnColumnCustomization = 37
        MenuColumnFindFilterShow = 38
        MenuColumnFindFilterHide = 39
    End Enum
End Namespace
