' Stand-in for the DevExpress XtraGrid library (not the vendor's code): the other views the callers name. The tile
' view shows its template's columns as rows of the grid (one tile per row); banded views are grid views with bands.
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
        Public Property Orientation As Orientation
    End Class

    Public Class TileViewAppearances
        Public ReadOnly Property ItemNormal As New AppearanceObject()
        Public ReadOnly Property ItemFocused As New AppearanceObject()
        Public ReadOnly Property ItemSelected As New AppearanceObject()
        Public ReadOnly Property ItemHovered As New AppearanceObject()
        Public ReadOnly Property EmptySpace As New AppearanceObject()
        Public ReadOnly Property GroupText As New AppearanceObject()
    End Class

    Public Class TileViewItemElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Selected As New AppearanceObject()
    End Class

    Public Class TileViewItemElementImageOptions
        Public Property ImageAlignment As Object
        Public Property ImageScaleMode As Object
        Public Property Image As Image
        Public Property ImageSize As Size
    End Class

    ''' <summary>One element of the tile template: the column it shows and where.</summary>
    Public Class TileViewItemElement
        Public Property Column As GridColumn
        Public Property Text As String = ""
        Public Property TextAlignment As Object
        Public Property RowIndex As Integer
        Public Property ColumnIndex As Integer
        Public Property StretchVertical As Boolean
        Public Property StretchHorizontal As Boolean
        Public Property AnchorIndent As Integer
        Public Property AnimateTransition As DefaultBoolean = DefaultBoolean.Default
        Public Property Visible As Boolean = True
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
        Public ReadOnly Property OptionsBehavior As New Grid.GridOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New Grid.GridOptionsSelection()
        Public ReadOnly Property Appearance As New TileViewAppearances()
        Public ReadOnly Property TileTemplate As New TileViewElementCollection()
        Public ReadOnly Property TileRows As New List(Of DevExpress.XtraEditors.TableLayout.TableRowDefinition)
        Public ReadOnly Property TileColumns As New List(Of DevExpress.XtraEditors.TableLayout.TableColumnDefinition)
        Public Property FocusBorderColor As Color

        Protected Friend Overrides Function CreateColumn() As GridColumn
            Return New TileViewColumn()
        End Function

        Protected Overrides ReadOnly Property IsMultiSelect As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property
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
        Public Property Type As Object
    End Class

    Public Class TableRowDefinition
        Public ReadOnly Property Length As New TableDefinitionLength()
        Public Property AutoHeight As Boolean
    End Class

    Public Class TableColumnDefinition
        Public ReadOnly Property Length As New TableDefinitionLength()
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>A band: a caption over a group of columns.</summary>
    Public Class GridBand
        Inherits Component

        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
        Public Property Fixed As FixedStyle
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
        Public ReadOnly Property Children As New GridBandCollection()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property OptionsBand As New GridBandOptions()
    End Class

    Public Class GridBandOptions
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property ShowCaption As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class GridBandCollection
        Inherits List(Of GridBand)

        Public Overloads Sub AddRange(bands As GridBand())
            MyBase.AddRange(bands)
        End Sub
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn

        Public Property OwnerBand As GridBand
        Public Property RowIndex As Integer
        Public Property ColVIndex As Integer
        Public Property AutoFillDown As Boolean
    End Class

    Public Class BandedGridView
        Inherits Grid.GridView

        Public ReadOnly Property Bands As New GridBandCollection()
        Public Property BandPanelRowHeight As Integer = -1

        Protected Friend Overrides Function CreateColumn() As GridColumn
            Return New BandedGridColumn()
        End Function
    End Class

    Public Class AdvBandedGridView
        Inherits BandedGridView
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

Namespace DevExpress.XtraGrid.Views.Card
    Public Class CardView
        Inherits Grid.GridView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Card.ViewInfo
    Public Class CardHitInfo
        Inherits Grid.ViewInfo.GridHitInfo
    End Class
End Namespace
