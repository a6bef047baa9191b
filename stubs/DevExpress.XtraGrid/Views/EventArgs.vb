' Stand-in for the DevExpress XtraGrid library (not the vendor's code): the events of the views and their arguments,
' as the handlers in 003_WeldaRio and 007_DorbeNia read them.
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

    ''' <summary>
    ''' Only the row handle is carried in this stub; the library's RowObjectEventArgs also gives the
    ''' row's data object through Row.
    ''' </summary>
    Public Class RowObjectEventArgs
        Inherits RowEventArgs
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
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

    Public Class CellValueChangedEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public Sub New(rowHandle As Integer, column As GridColumn)
            MyBase.New(rowHandle)
            Me.Column = column
        End Sub
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    ''' <summary>
    ''' No Column is exposed here, unlike the library's ColumnEventArgs, whose Column names the
    ''' column the event is about.
    ''' </summary>
    Public Class ColumnEventArgs
        Inherits EventArgs
        Public Sub New()
        End Sub
    End Class
    Public Delegate Sub ColumnEventHandler(sender As Object, e As ColumnEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ListSourceRowIndex As Integer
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
        Public Property Value As Object
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, value As Object, isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.IsGetData = isGetData
        End Sub
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    ''' <summary>
    ''' The library's CustomDrawEventArgs also offers Cache, Appearance and DefaultDraw; this stub
    ''' keeps only Graphics, Bounds and Handled.
    ''' </summary>
    Public Class CustomDrawEventArgs
        Inherits EventArgs
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public Property Handled As Boolean
        Public Sub New(graphics As Graphics, bounds As Rectangle)
            Me.Graphics = graphics
            Me.Bounds = bounds
        End Sub
    End Class
    Public Delegate Sub CustomDrawEventHandler(sender As Object, e As CustomDrawEventArgs)

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedCell
    End Enum

    Public Enum ScrollVisibility
        Never
        Auto
    End Enum

    Public Enum GridAnimationType
        [Default]
        AnimateAllContent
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
        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            MyBase.New(rowHandle)
            Me.Appearance = appearance
        End Sub
    End Class
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)

    Public Class RowCellStyleEventArgs
        Inherits Base.RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public Sub New(rowHandle As Integer, column As GridColumn, appearance As AppearanceObject)
            MyBase.New(rowHandle)
            Me.Column = column
            Me.Appearance = appearance
        End Sub
    End Class
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class IndicatorObjectInfoArgs
        Public Property DisplayText As String = ""
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits Base.CustomDrawEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As New IndicatorObjectInfoArgs()
        Public Sub New(graphics As Graphics, bounds As Rectangle, rowHandle As Integer)
            MyBase.New(graphics, bounds)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Class FooterCellInfoArgs
        Public Property DisplayText As String = ""
    End Class

    Public Class FooterCellCustomDrawEventArgs
        Inherits Base.CustomDrawEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Info As New FooterCellInfoArgs()
        Public Sub New(graphics As Graphics, bounds As Rectangle, column As GridColumn, displayText As String)
            MyBase.New(graphics, bounds)
            Me.Column = column
            Info.DisplayText = displayText
        End Sub
    End Class
    Public Delegate Sub FooterCellCustomDrawEventHandler(sender As Object, e As FooterCellCustomDrawEventArgs)

    ''' <summary>
    ''' The library's RowClickEventArgs also carries HitInfo and Handled; here only the row handle
    ''' is added to the mouse data.
    ''' </summary>
    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
    End Class
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

    ''' <summary>
    ''' Only Column exists in this stub; the library's GridMenuType also has other menu kinds such
    ''' as Row, Footer and Group.
    ''' </summary>
    Public Enum GridMenuType
        Column
    End Enum

    ''' <summary>An item of the column header menu; Tag holds its GridStringId.</summary>
    Public Class GridMenuItem
        ''' <summary>
        ''' The library hands handlers a DXMenuItem whose Caption is public; this stub's item keeps
        ''' Caption and its click action Friend.
        ''' </summary>
        Public Property Tag As Object
        Friend ReadOnly Property Caption As String
        Friend ReadOnly Property Action As Action
        Friend Sub New(caption As String, tag As Object, action As Action)
            Me.Caption = caption
            Me.Tag = tag
            Me.Action = action
        End Sub
    End Class

    Public Class GridMenuItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property MenuType As GridMenuType
        Public ReadOnly Property DXMenuItem As GridMenuItem
        Public Property Handled As Boolean
        Public Sub New(menuType As GridMenuType, item As GridMenuItem)
            Me.MenuType = menuType
            DXMenuItem = item
        End Sub
    End Class
    Public Delegate Sub GridMenuItemClickEventHandler(sender As Object, e As GridMenuItemClickEventArgs)

    Public Enum DrawFocusRectStyle
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GridBestFitMode
        Fast
        Full
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CheckBoxRowSelect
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
    End Enum
End Namespace
