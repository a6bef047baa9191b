Imports DorbeNia
Namespace Global.SelviRo.Shared.QuickMenu
    ''' <summary>
    ''' The constants are the ranges Normalize enforces. The setters accept any value, and nothing
    ''' is clamped until Normalize runs.
    ''' </summary>
    Public NotInheritable Class QuickMenuSettings
        Public Const MinimumRows As Integer = 2
        Public Const MaximumRows As Integer = 10
        Public Const MinimumColumns As Integer = 2
        Public Const MaximumColumns As Integer = 8
        Public Const MinimumButtonHeight As Integer = 48
        Public Const MaximumButtonHeight As Integer = 120
        Public Const MinimumPanelWidth As Integer = 240
        Public Const MaximumPanelWidth As Integer = 640
        Public Const MaximumSlotCount As Integer = 80

        ''' <summary>
        ''' These defaults are what LegacyCompatibleDefaults returns. Every value already lies
        ''' inside Normalize's ranges, and empty colour strings mean no custom colour.
        ''' </summary>
        Public Sub New()
            Enabled = False
            Position = "Sag"
            ShowPrice = True
            RowCount = 6
            ColumnCount = 4
            ButtonHeight = 72
            PanelWidth = 360
            ThemeKey = "Mavi"
            ButtonColorHex = String.Empty
            FontColorHex = String.Empty
        End Sub

        Public Shared Function LegacyCompatibleDefaults() As QuickMenuSettings
            Return New QuickMenuSettings()
        End Function

        ''' <summary>
        ''' Turns the panel on with a 5x3 grid, height 50 and width 400. All of these are in range,
        ''' so Normalize leaves them unchanged.
        ''' </summary>
        Public Shared Function StandardDefaults() As QuickMenuSettings
            Return New QuickMenuSettings() With {
                .Enabled = True,
                .Position = "Sag",
                .ShowPrice = True,
                .RowCount = 5,
                .ColumnCount = 3,
                .ButtonHeight = 50,
                .PanelWidth = 400,
                .ThemeKey = "Mavi",
                .ButtonColorHex = String.Empty,
                .FontColorHex = String.Empty
            }
        End Function

        Public Property Enabled As Boolean
        Public Property Position As String
        Public Property ShowPrice As Boolean
        Public Property RowCount As Integer
        Public Property ColumnCount As Integer
        Public Property ButtonHeight As Integer
        Public Property PanelWidth As Integer
        Public Property ThemeKey As String
        Public Property ButtonColorHex As String
        Public Property FontColorHex As String

        Public Function Clone() As QuickMenuSettings
            ' Every property is a value type or a string, so the copy shares no mutable state with
            ' the original.
            Return New QuickMenuSettings() With {
                .Enabled = Enabled,
                .Position = Position,
                .ShowPrice = ShowPrice,
                .RowCount = RowCount,
                .ColumnCount = ColumnCount,
                .ButtonHeight = ButtonHeight,
                .PanelWidth = PanelWidth,
                .ThemeKey = ThemeKey,
                .ButtonColorHex = ButtonColorHex,
                .FontColorHex = FontColorHex
            }
        End Function

        Public Sub Normalize()
            ' Only "Sol" in any casing survives, stored as "Sol"; anything else, including
            ' Nothing, becomes "Sag".
            Position = If(String.Equals(Position, "Sol", StringComparison.OrdinalIgnoreCase), "Sol", "Sag")
            ' For example, RowCount 12 becomes 10 and ColumnCount 1 becomes 2.
            RowCount = Clamp(RowCount, MinimumRows, MaximumRows)
            ColumnCount = Clamp(ColumnCount, MinimumColumns, MaximumColumns)
            ButtonHeight = Clamp(ButtonHeight, MinimumButtonHeight, MaximumButtonHeight)
            PanelWidth = Clamp(PanelWidth, MinimumPanelWidth, MaximumPanelWidth)
            ' Matching is on the trimmed text and is case-sensitive. An unknown key or Nothing
            ' becomes "Mavi", while a listed key is kept as it was stored.
            Select Case If(ThemeKey, String.Empty).Trim()
                Case "Mavi", "Yasil", "Tund", "Narıncı", "Bənövşəyi"
                Case Else
                    ThemeKey = "Mavi"
            End Select
            ' An invalid colour becomes String.Empty rather than a default colour.
            ButtonColorHex = NormalizeColorHex(ButtonColorHex)
            FontColorHex = NormalizeColorHex(FontColorHex)
        End Sub

        Public ReadOnly Property PageSize As Integer
            Get
                ' After Normalize the grid is at most 10x8=80, so the cap only matters on
                ' unnormalized values, for example 12x9=108 becomes 80; the default 6x4 gives 24.
                Return Math.Min(MaximumSlotCount, RowCount * ColumnCount)
            End Get
        End Property

        Private Shared Function Clamp(value As Integer, minimum As Integer, maximum As Integer) As Integer
            ' The value is capped at the maximum first and then raised to the minimum, so 130 with
            ' the range 48..120 gives 120.
            Return Math.Max(minimum, Math.Min(maximum, value))
        End Function

        Public Shared Function NormalizeColorHex(value As String) As String
            ' After trimming and upper-casing, only "#" followed by six hex digits passes. For
            ' example, " #a1b2c3" returns "#A1B2C3", while "#FFF" or "123456" returns
            ' String.Empty.
            Dim text = If(value, String.Empty).Trim().ToUpperInvariant()
            If text.Length <> 7 OrElse text(0) <> "#"c Then Return String.Empty
            For index As Integer = 1 To 6
                Dim item = text(index)
                If Not ((item >= "0"c AndAlso item <= "9"c) OrElse (item >= "A"c AndAlso item <= "F"c)) Then Return String.Empty
            Next
            Return text
        End Function
    End Class

    Public NotInheritable Class QuickMenuItem
        Public Property SlotId As Integer
        Public Property ProductId As String
        Public Property ProductName As String
        Public Property Barcode As String
        Public Property Price As Decimal

        Public ReadOnly Property IsAssigned As Boolean
            Get
                ' ProductId and Barcode must both be non-blank and not "0". For example, ProductId
                ' "15" with Barcode "0" counts as an empty slot.
                Dim id = If(ProductId, String.Empty).Trim()
                Dim barcodeValue = If(Barcode, String.Empty).Trim()
                Return id.Length > 0 AndAlso id <> "0" AndAlso barcodeValue.Length > 0 AndAlso barcodeValue <> "0"
            End Get
        End Property

        Public Overrides Function ToString() As String
            ' An unassigned slot with SlotId 3 shows "Boş xana 3"; an assigned one shows
            ' ProductName, even when that is Nothing.
            Return If(IsAssigned, ProductName, "Boş xana " & SlotId.ToString())
        End Function
    End Class

    ''' <summary>
    ''' Carries the same product fields as QuickMenuItem plus ProductCode, without a slot number or
    ''' an assignment check.
    ''' </summary>
    Public NotInheritable Class QuickMenuProduct
        Public Property ProductId As String
        Public Property ProductCode As String
        Public Property ProductName As String
        Public Property Barcode As String
        Public Property Price As Decimal
    End Class
End Namespace
