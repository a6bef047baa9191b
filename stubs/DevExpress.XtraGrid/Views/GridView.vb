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

        Public Sub New()
        End Sub

        ''' <summary>A view made for a grid; the caller makes it the grid's MainView.</summary>
        Public Sub New(grid As GridControl)
            GridControl = grid
        End Sub

        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsHint As New GridOptionsHint()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances()

        Public Property IndicatorWidth As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property RowSeparatorHeight As Integer
        Public Property FixedLineWidth As Integer = 2
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property PreviewFieldName As String = ""
        Public Property CustomizationFormBounds As Rectangle
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property SynchronizeClones As Boolean = True

        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler
        Public Event CustomDrawFooterCell As FooterCellCustomDrawEventHandler
        Public Event CustomDrawEmptyForeground As CustomDrawEventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event GridMenuItemClick As GridMenuItemClickEventHandler
        Public Event ShowCustomizationForm As EventHandler

        Protected Overrides ReadOnly Property IsMultiSelect As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        Protected Overrides ReadOnly Property SelectsFocusedRow As Boolean
            Get
                Return OptionsSelection.MultiSelectMode <> GridMultiSelectMode.CheckBoxRowSelect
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

        Friend Sub RaiseGridMenuItemClick(e As GridMenuItemClickEventArgs)
            RaiseEvent GridMenuItemClick(Me, e)
        End Sub

        Public Sub ExpandAllGroups()
            Presenter?.SetAllGroupsExpanded(True)
        End Sub

        Public Sub CollapseAllGroups()
            Presenter?.SetAllGroupsExpanded(False)
        End Sub

        Public Sub BestFitColumns()
            Presenter?.BestFit(Nothing)
        End Sub

        Public Sub ResetCursor()
            If GridControl IsNot Nothing Then GridControl.Cursor = Cursors.Default
        End Sub

        ''' <summary>Closes the cell editor and clears the find-panel text left in the view.</summary>
        Public Sub ClearDocument()
            HideEditor()
            FindFilterText = ""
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
            AddHandler _customizationForm.FormClosed, Sub() _customizationForm = Nothing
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
        Public Property ColumnAutoWidth As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property AllowGlyphSkinning As Boolean
        Public Property BestFitMode As GridBestFitMode
        Public Property HeaderFilterButtonShowMode As DevExpress.XtraEditors.Controls.FilterButtonShowMode
        Public Property AnimationType As GridAnimationType
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowIncrementalSearch As Boolean
        Public Property AlignGroupSummaryInGroupRow As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoExpandAllGroups As Boolean
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property KeepGroupExpandedOnSorting As Boolean = True
        Public Property UnboundColumnExpressionEditorMode As DevExpress.XtraEditors.ExpressionEditorMode
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCheckBoxSelectorInPrintExport As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowRowSizing As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableGroupRowMenu As Boolean
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property ShowFooterItem As Boolean
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowAddNewSummaryItem As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowSummaryItemMode As DefaultBoolean = DefaultBoolean.Default
        Public Property DialogFormBorderEffect As Object
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsPrint
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintFilterInfo As Boolean
        Public Property AutoWidth As Boolean = True
        Public Property SplitDataCellAcrossPages As Boolean
        Public Property SplitCellPreviewAcrossPages As Boolean
        Public Property MaxMergedCellHeight As Integer
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property AllowZoomDetail As Boolean = True
    End Class

    Public Class GridOptionsHint
        Public Property ShowColumnHeaderHints As Boolean = True
    End Class

    Public Class GridOptionsDragDrop
        Public Property ShowDropIndicators As Boolean = True
    End Class

    ''' <summary>The view's appearances; the presenter paints rows, headers, footer and focus with them.</summary>
    Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property FocusedCell As New AppearanceObject()
        Public ReadOnly Property HideSelectionRow As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property EvenRow As New AppearanceObject()
        Public ReadOnly Property OddRow As New AppearanceObject()
        Public ReadOnly Property Empty As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
        Public ReadOnly Property HorzLine As New AppearanceObject()
    End Class

    Public Class GridViewPrintAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    ''' <summary>What lies under a point of the grid: a row and a column.</summary>
    Public Class GridHitInfo
        ''' <summary>
        ''' Only the row and column are recorded here; the library's GridHitInfo also reports what
        ''' was hit, through members such as HitTest, InRow and InColumn.
        ''' </summary>
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
    End Class
End Namespace
