' Stand-in for the DevExpress XtraGrid library (not the vendor's code): the other views the callers name. The tile
' view shows its template's columns as rows of the grid (one tile per row); the banded, layout and card namespaces hold
' the view and hit-info types the callers import.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Tile

    Public Enum TileViewLayoutMode
        [Default]
        List
        Kanban
    End Enum

    Public Enum HighlightFocusedTileStyle
        [Default]
        None
        Border
        UseColor
    End Enum

    Public Class TileViewOptionsTiles
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ItemSize As Size
        Public Property ItemPadding As Padding
        Public Property Padding As Padding
        Public Property GroupTextPadding As Padding
        Public Property IndentBetweenItems As Integer
        Public Property IndentBetweenGroups As Integer
        Public Property LayoutMode As TileViewLayoutMode
        Public Property HighlightFocusedTileStyle As HighlightFocusedTileStyle
        Public Property VerticalContentAlignment As VertAlignment
    End Class

    Public Class TileViewAppearances
        Public ReadOnly Property ItemNormal As New AppearanceObject()
    End Class

    Public Class TileViewItemElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
    End Class

    Public Class TileViewItemElementImageOptions
        Public Property ImageAlignment As Object
        Public Property ImageScaleMode As Object
    End Class

    ''' <summary>One element of the tile template: the column it shows and where.</summary>
    Public Class TileViewItemElement
        Public Property Column As GridColumn
        Public Property Text As String = ""
        Public Property TextAlignment As Object
        Public Property RowIndex As Integer
        Public Property StretchVertical As Boolean
        Public Property AnchorIndent As Integer
        Public Property AnimateTransition As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Appearance As New TileViewItemElementAppearances()
        Public ReadOnly Property ImageOptions As New TileViewItemElementImageOptions()
    End Class

    Public Class TileViewElementCollection
        Inherits List(Of TileViewItemElement)
    End Class

    Public Class TileView
        Inherits ColumnView

        Public ReadOnly Property OptionsTiles As New TileViewOptionsTiles()
        Public ReadOnly Property OptionsDragDrop As New Grid.GridOptionsDragDrop()
        Public ReadOnly Property Appearance As New TileViewAppearances()
        Public ReadOnly Property TileTemplate As New TileViewElementCollection()
        Public ReadOnly Property TileRows As New List(Of DevExpress.XtraEditors.TableLayout.TableRowDefinition)
        Public Property FocusBorderColor As Color

        Protected Friend Overrides Function CreateColumn() As GridColumn
            Return New TileViewColumn()
        End Function

        ''' <summary>
        ''' Always False in this stub, so a tile view never reports multiple selection, whereas
        ''' DevExpress's TileView lets several tiles be selected when OptionsSelection.MultiSelect
        ''' is on.
        ''' </summary>
        Protected Overrides ReadOnly Property IsMultiSelect As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>What lies under a point, in the coordinates the grid's mouse events carry (the table's): a tile is one
        ''' row of the table.</summary>
        Public Function CalcHitInfo(pt As Point) As ViewInfo.TileViewHitInfo
            ' The hit info carries only InItem here, whereas DevExpress's TileViewHitInfo also
            ' reports the row handle and element under the point.
            Return New ViewInfo.TileViewHitInfo With {.InItem = Presenter IsNot Nothing AndAlso Presenter.HandleAt(Presenter.Table.HitTest(pt.X, pt.Y).RowIndex) >= 0}
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Tile.ViewInfo
    Public Class TileViewHitInfo
        Public Property InItem As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class TileViewColumn
        Inherits GridColumn
    End Class
End Namespace

Namespace DevExpress.XtraEditors.TableLayout
    Public Class TableDefinitionLength
        Public Property Value As Double
    End Class

    Public Class TableRowDefinition
        Public ReadOnly Property Length As New TableDefinitionLength()
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridView
        Inherits Grid.GridView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Layout
    Public Class LayoutView
        Inherits Grid.GridView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Layout.ViewInfo
    Public Class LayoutViewHitInfo
        Inherits Grid.ViewInfo.GridHitInfo
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Card.ViewInfo
    Public Class CardHitInfo
        Inherits Grid.ViewInfo.GridHitInfo
    End Class
End Namespace
