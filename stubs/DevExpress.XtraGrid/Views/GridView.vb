' Stand-in for the DevExpress XtraGrid library (not the vendor's code): GridView, the table view, with the options,
' appearances and events 003_WeldaRio and 007_DorbeNia set and handle. Its rows and values come from ColumnView;
' GridPresenter draws it on the GridControl.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits ColumnView

        Private _customizationForm As Form

        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsHint As New GridOptionsHint()
        Public ReadOnly Property OptionsDragDrop As New GridOptionsDragDrop()
        Public ReadOnly Property OptionsClipboard As New GridOptionsClipboard()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances()
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection()

        Public Property IndicatorWidth As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property RowSeparatorHeight As Integer
        Public Property FixedLineWidth As Integer = 2
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property PreviewFieldName As String = ""
        Public Property NewItemRowText As String = ""
        Public Property GroupPanelText As String = ""
        Public Property GroupFormat As String = ""
        Public Property CustomizationFormBounds As Rectangle
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property FocusBorderColor As Color
        Public Property ScrollStyle As Object
        Public Property SynchronizeClones As Boolean = True
        Public Property LevelName As String = ""
        Public Property ChildGridLevelName As String = ""

        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler
        Public Event CustomDrawFooterCell As FooterCellCustomDrawEventHandler
        Public Event CustomDrawEmptyForeground As CustomDrawEventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event RowCellClick As RowCellClickEventHandler
        Public Event PopupMenuShowing As PopupMenuShowingEventHandler
        Public Event GridMenuItemClick As GridMenuItemClickEventHandler
        Public Event CustomSummaryCalculate As DevExpress.Data.CustomSummaryEventHandler
        Public Event ShowCustomizationForm As EventHandler
        Public Event HideCustomizationForm As EventHandler
        Public Event ColumnPositionChangedByUser As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            GridControl = grid
        End Sub

        Protected Friend Overrides Function CreateColumn() As GridColumn
            Return New GridColumn()
        End Function

        Protected Overrides ReadOnly Property IsMultiSelect As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        ' ---- hooks the presenter calls ----
        Friend Function HasRowStyle() As Boolean
            Return RowStyleEvent IsNot Nothing
        End Function

        Friend Function HasRowCellStyle() As Boolean
            Return RowCellStyleEvent IsNot Nothing
        End Function

        Friend Sub RaiseRowStyle(e As RowStyleEventArgs)
            RaiseEvent RowStyle(Me, e)
        End Sub

        Friend Sub RaiseRowCellStyle(e As RowCellStyleEventArgs)
            RaiseEvent RowCellStyle(Me, e)
        End Sub

        Friend Sub RaiseCustomDrawCell(e As RowCellCustomDrawEventArgs)
            RaiseEvent CustomDrawCell(Me, e)
        End Sub

        Friend Function HasCustomDrawCell() As Boolean
            Return CustomDrawCellEvent IsNot Nothing
        End Function

        Friend Sub RaiseCustomDrawRowIndicator(e As RowIndicatorCustomDrawEventArgs)
            RaiseEvent CustomDrawRowIndicator(Me, e)
        End Sub

        Friend Sub RaiseCustomDrawFooterCell(e As FooterCellCustomDrawEventArgs)
            RaiseEvent CustomDrawFooterCell(Me, e)
        End Sub

        Friend Sub RaiseCustomDrawEmptyForeground(e As CustomDrawEventArgs)
            RaiseEvent CustomDrawEmptyForeground(Me, e)
        End Sub

        Friend Sub RaiseRowClick(e As RowClickEventArgs)
            RaiseEvent RowClick(Me, e)
        End Sub

        Friend Sub RaiseRowCellClick(e As RowCellClickEventArgs)
            RaiseEvent RowCellClick(Me, e)
        End Sub

        Friend Sub RaisePopupMenuShowing(e As PopupMenuShowingEventArgs)
            RaiseEvent PopupMenuShowing(Me, e)
        End Sub

        Friend Sub RaiseGridMenuItemClick(e As GridMenuItemClickEventArgs)
            RaiseEvent GridMenuItemClick(Me, e)
        End Sub

        Protected Overrides Sub RaiseCustomSummary(item As GridSummaryItem, rows As IEnumerable(Of Integer), ByRef value As Object)
            If CustomSummaryCalculateEvent Is Nothing Then Return
            Dim start As New DevExpress.Data.CustomSummaryEventArgs(item, DevExpress.Data.CustomSummaryProcess.Start, Nothing, GridControl.InvalidRowHandle)
            RaiseEvent CustomSummaryCalculate(Me, start)
            value = start.TotalValue
            For Each li In rows
                Dim h = GetRowHandle(li)
                Dim fieldValue = GetListSourceRowCellValue(li, item.FieldName)
                Dim calc As New DevExpress.Data.CustomSummaryEventArgs(item, DevExpress.Data.CustomSummaryProcess.Calculate, fieldValue, h) With {.TotalValue = value}
                RaiseEvent CustomSummaryCalculate(Me, calc)
                value = calc.TotalValue
            Next
            Dim fin As New DevExpress.Data.CustomSummaryEventArgs(item, DevExpress.Data.CustomSummaryProcess.Finalize, Nothing, GridControl.InvalidRowHandle) With {.TotalValue = value}
            RaiseEvent CustomSummaryCalculate(Me, fin)
            value = fin.TotalValue
        End Sub

        ' ---- groups (rows are kept in group order; group rows are not drawn) ----
        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllGroups()
        End Sub

        Public Sub ExpandGroupRow(rowHandle As Integer)
        End Sub

        Public Sub CollapseGroupRow(rowHandle As Integer)
        End Sub

        Public Function GetGroupRowValue(rowHandle As Integer) As Object
            Return Nothing
        End Function

        Public Function GetParentRowHandle(rowHandle As Integer) As Integer
            Return GridControl.InvalidRowHandle
        End Function

        ' ---- layout ----
        Public Sub BestFitColumns()
            Presenter?.BestFit(Nothing)
        End Sub

        Public Sub BestFitColumns(applyAutoWidth As Boolean)
            BestFitColumns()
        End Sub

        Public Function CalcHitInfo(pt As Point) As ViewInfo.GridHitInfo
            If Presenter Is Nothing Then Return New ViewInfo.GridHitInfo()
            Return Presenter.CalcHitInfo(pt)
        End Function

        Public Function CalcHitInfo(x As Integer, y As Integer) As ViewInfo.GridHitInfo
            Return CalcHitInfo(New Point(x, y))
        End Function

        Public Sub ResetCursor()
            If GridControl IsNot Nothing Then GridControl.Cursor = Cursors.Default
        End Sub

        ''' <summary>Closes the cell editor and clears the find-panel text left in the view.</summary>
        Public Sub ClearDocument()
            HideEditor()
            FindFilterText = ""
        End Sub

        Public Sub FocusInvalidRow()
            FocusedRowHandle = GridControl.InvalidRowHandle
        End Sub

        Public Sub ShowFindPanel()
            OptionsFind.AlwaysVisible = True
            LayoutChanged()
        End Sub

        Public Sub HideFindPanel()
            OptionsFind.AlwaysVisible = False
            LayoutChanged()
        End Sub

        Public Sub CopyToClipboard()
            Dim sb As New System.Text.StringBuilder()
            For Each h In GetSelectedRows()
                sb.AppendLine(String.Join(vbTab, VisibleColumnList().Select(Function(c) GetRowCellDisplayText(h, c))))
            Next
            If sb.Length > 0 Then Clipboard.SetText(sb.ToString())
        End Sub

        ' ---- column chooser ----
        ''' <summary>The column chooser window while it is open.</summary>
        Public ReadOnly Property CustomizationForm As Form
            Get
                Return _customizationForm
            End Get
        End Property

        Public Sub ShowCustomization()
            If _customizationForm IsNot Nothing AndAlso Not _customizationForm.IsDisposed Then
                _customizationForm.Activate()
                Return
            End If
            _customizationForm = New ColumnChooserForm(Me)
            If Not CustomizationFormBounds.IsEmpty Then
                _customizationForm.StartPosition = FormStartPosition.Manual
                _customizationForm.Bounds = CustomizationFormBounds
            End If
            AddHandler _customizationForm.FormClosed, Sub()
                                                          _customizationForm = Nothing
                                                          RaiseEvent HideCustomizationForm(Me, EventArgs.Empty)
                                                      End Sub
            _customizationForm.Show(GridControl?.FindForm())
            RaiseEvent ShowCustomizationForm(Me, EventArgs.Empty)
        End Sub

        Public Sub ColumnsCustomization()
            ShowCustomization()
        End Sub

        Public Sub DestroyCustomization()
            _customizationForm?.Close()
            _customizationForm = Nothing
        End Sub
    End Class

    ''' <summary>Column chooser: the columns the user may show or hide, ticked when shown.</summary>
    Friend Class ColumnChooserForm
        Inherits Form

        Public Sub New(view As GridView)
            Text = "Customization"
            FormBorderStyle = FormBorderStyle.SizableToolWindow
            Size = New Size(250, 300)
            StartPosition = FormStartPosition.CenterParent
            Dim list As New CheckedListBox() With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            Dim cols = view.Columns.Cast(Of GridColumn)().Where(Function(c) c.OptionsColumn.ShowInCustomizationForm).ToList()
            For Each c In cols
                list.Items.Add(c.GetCaption, c.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e)
                                           Dim c = cols(e.Index)
                                           c.Visible = (e.NewValue = CheckState.Checked)
                                       End Sub
            Controls.Add(list)
        End Sub
    End Class

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowPreview As Boolean
        Public Property ShowPreviewRowLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowViewCaption As Boolean
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowChildrenInGroupPanel As Boolean
        Public Property ShowEmptyPriorityImage As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property AllowCellMerge As Boolean
        Public Property AllowGlyphSkinning As Boolean
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property AllowHtmlDrawGroups As Boolean = True
        Public Property BestFitMode As GridBestFitMode
        Public Property BestFitMaxRowCount As Integer = -1
        Public Property HeaderFilterButtonShowMode As DevExpress.XtraEditors.Controls.FilterButtonShowMode
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property AnimationType As GridAnimationType
        Public Property GroupDrawMode As Object
        Public Property GroupFooterShowMode As GridGroupSummaryFooterMode
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property WaitAnimationOptions As Object
        Public Property ShowErrorPanel As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowIncrementalSearch As Boolean
        Public Property AlignGroupSummaryInGroupRow As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoExpandAllGroups As Boolean
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property AutoPopulateColumns As Boolean = True
        Public Property KeepGroupExpandedOnSorting As Boolean = True
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property EditingMode As GridEditingMode
        Public Property EditorShowMode As Object
        Public Property ImmediateUpdateRowPosition As Boolean = True
        Public Property CopyToClipboardWithColumnHeaders As Boolean = True
        Public Property SmartVertScrollBar As Boolean = True
        Public Property UnboundColumnExpressionEditorMode As DevExpress.XtraEditors.ExpressionEditorMode
        Public Property AllowFixedGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowPixelScrolling As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowPartialGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSortAnimation As DefaultBoolean = DefaultBoolean.Default
        Public Property FocusLeaveOnTab As Boolean
        Public Property CacheValuesOnRowUpdating As Object
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property UseIndicatorForSelection As Boolean = True
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCheckBoxSelectorInPrintExport As DefaultBoolean = DefaultBoolean.Default
        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property ResetSelectionClickOutsideCheckboxSelector As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowChangeColumnParent As Boolean
        Public Property AllowBandMoving As Boolean = True
        Public Property AllowBandResizing As Boolean = True
        Public Property AllowChangeBandParent As Boolean
        Public Property ShowBandsInCustomizationForm As Boolean = True
        Public Property CustomizationFormSearchBoxVisible As Boolean
        Public Property UseAdvancedCustomizationForm As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableGroupRowMenu As Boolean
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowFooterItem As Boolean
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowGroupSummaryEditorItem As Boolean
        Public Property ShowSplitItem As Boolean = True
        Public Property ShowAddNewSummaryItem As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowSummaryItemMode As DefaultBoolean = DefaultBoolean.Default
        Public Property DialogFormBorderEffect As Object
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property AutoFocusNewRow As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
        Public Property UseTabKey As Boolean = True
        Public Property UseOfficePageNavigation As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintFilterInfo As Boolean
        Public Property PrintDetails As Boolean
        Public Property PrintHorzLines As Boolean = True
        Public Property PrintVertLines As Boolean = True
        Public Property PrintPreview As Boolean
        Public Property PrintSelectedRowsOnly As Boolean
        Public Property AutoWidth As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property ExpandAllGroups As Boolean = True
        Public Property UsePrintStyles As Boolean = True
        Public Property SplitDataCellAcrossPages As Boolean
        Public Property SplitCellPreviewAcrossPages As Boolean
        Public Property MaxMergedCellHeight As Integer
        Public Property AllowMultilineHeaders As Boolean
        Public Property ShowPrintExportProgress As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property AllowZoomDetail As Boolean = True
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property SmartDetailExpand As Boolean = True
        Public Property SmartDetailHeight As Boolean
    End Class

    Public Class GridOptionsHint
        Public Property ShowColumnHeaderHints As Boolean = True
        Public Property ShowCellHints As Boolean = True
        Public Property ShowFooterHints As Boolean = True
    End Class

    Public Class GridOptionsDragDrop
        Public Property ShowDropIndicators As Boolean = True
        Public Property AllowDrop As Boolean
    End Class

    Public Class GridOptionsClipboard
        Public Property CopyColumnHeaders As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowCopy As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>The view's appearances; the presenter paints rows, headers, footer and focus with them.</summary>
    Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property FocusedCell As New AppearanceObject()
        Public ReadOnly Property SelectedRow As New AppearanceObject()
        Public ReadOnly Property HideSelectionRow As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupFooter As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property GroupPanel As New AppearanceObject()
        Public ReadOnly Property EvenRow As New AppearanceObject()
        Public ReadOnly Property OddRow As New AppearanceObject()
        Public ReadOnly Property Empty As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
        Public ReadOnly Property TopNewRow As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
        Public ReadOnly Property VertLine As New AppearanceObject()
        Public ReadOnly Property HorzLine As New AppearanceObject()
        Public ReadOnly Property FilterPanel As New AppearanceObject()
        Public ReadOnly Property DetailTip As New AppearanceObject()
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject()
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject()
        Public ReadOnly Property CustomizationFormHint As New AppearanceObject()
        Public ReadOnly Property DetailTipActive As New AppearanceObject()
        Public ReadOnly Property FixedLine As New AppearanceObject()
        Public ReadOnly Property FilterCloseButton As New AppearanceObject()
        Public ReadOnly Property GroupButton As New AppearanceObject()
        Public ReadOnly Property RowSeparator As New AppearanceObject()
        Public ReadOnly Property SelectedRowInactive As New AppearanceObject()
        Public ReadOnly Property BandPanel As New AppearanceObject()
        Public ReadOnly Property HeaderPanelBackground As New AppearanceObject()
    End Class

    Public Class GridViewPrintAppearances
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupFooter As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property EvenRow As New AppearanceObject()
        Public ReadOnly Property OddRow As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
        Public ReadOnly Property Lines As New AppearanceObject()
        Public ReadOnly Property FilterPanel As New AppearanceObject()
        Public ReadOnly Property BandPanel As New AppearanceObject()
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Enum GridHitTest
        None
        Row
        RowCell
        RowIndicator
        Column
        ColumnButton
        Footer
        RowFooter
        EmptyRow
        GroupPanel
        FilterPanel
        VScrollBar
        HScrollBar
    End Enum

    ''' <summary>What lies under a point of the grid.</summary>
    Public Class GridHitInfo
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property HitPoint As Point
        Public Property View As GridView

        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.Row OrElse HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator
            End Get
        End Property

        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property

        Public ReadOnly Property InDataRow As Boolean
            Get
                Return InRow AndAlso RowHandle >= 0
            End Get
        End Property

        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property

        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property

        Public ReadOnly Property InFooter As Boolean
            Get
                Return HitTest = GridHitTest.Footer
            End Get
        End Property

        Public ReadOnly Property InGroupRow As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
    End Enum

    Public Class CustomSummaryEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As Object
        Public ReadOnly Property SummaryProcess As CustomSummaryProcess
        Public ReadOnly Property FieldValue As Object
        Public ReadOnly Property RowHandle As Integer
        Public Property TotalValue As Object
        Public Property TotalValueReady As Boolean
        Public Sub New(item As Object, process As CustomSummaryProcess, fieldValue As Object, rowHandle As Integer)
            Me.Item = item
            SummaryProcess = process
            Me.FieldValue = fieldValue
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property IsTotalSummary As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
    Public Delegate Sub CustomSummaryEventHandler(sender As Object, e As CustomSummaryEventArgs)
End Namespace
