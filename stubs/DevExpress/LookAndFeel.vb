' Stand-in for DevExpress.LookAndFeel / Skins / Data enums as called by 003 and 007.
' Not the vendor's code: settings are kept, nothing is skinned (controls paint as plain WinForms).

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    Public Enum TouchUIMode
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    ''' <summary>Look-and-feel settings of a control or of the application; kept, not painted.</summary>
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()
        Public Event StyleChanged As EventHandler
        Private _skin As String = "", _style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property SkinName As String
            Get
                Return _skin
            End Get
            Set(value As String)
                _skin = value : RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Style As LookAndFeelStyle
            Get
                Return _style
            End Get
            Set(value As LookAndFeelStyle)
                _style = value : RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property TouchUIMode As TouchUIMode
        Public Property TouchScaleFactor As Single = 1
        Public Property ActiveSvgPaletteName As String = ""
        ''' <summary>
        ''' DevExpress's SetSkinStyle also switches Style to Skin, but this stub leaves Style as it
        ''' was, so a Style set earlier to Flat stays Flat.
        ''' </summary>
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            UseDefaultLookAndFeel = False
        End Sub
        Public Sub SetSkinStyle(skinName As String, paletteName As String)
            SetSkinStyle(skinName)
            ActiveSvgPaletteName = paletteName
        End Sub
        Public Sub SetSkinStyle(skin As SkinStyle)
            SetSkinStyle(skin.Name)
        End Sub
        Public Sub SetStyle(style As LookAndFeelStyle, useWindowsXPTheme As Boolean, useDefaultLookAndFeel As Boolean)
            Me.Style = style : Me.UseWindowsXPTheme = useWindowsXPTheme : Me.UseDefaultLookAndFeel = useDefaultLookAndFeel
        End Sub
    End Class

    ''' <summary>A named skin.</summary>
    Public Class SkinStyle
        Public ReadOnly Property Name As String
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Shared ReadOnly Property WXI As New SkinStyle("WXI")
        Public Shared ReadOnly Property Basic As New SkinStyle("Basic")
        Public Shared ReadOnly Property Bezier As New SkinStyle("The Bezier")
    End Class

    ''' <summary>Skin colour names; here plain system colours.</summary>
    Public NotInheritable Class DXSkinColors
        ''' <summary>
        ''' These colours are fixed and do not follow SkinName, whereas DevExpress takes
        ''' DXSkinColors from the active skin and palette.
        ''' </summary>
        Public NotInheritable Class FillColors
            Public Shared ReadOnly Property Primary As Color = Color.FromArgb(0, 120, 215)
            Public Shared ReadOnly Property Danger As Color = Color.FromArgb(209, 52, 56)
            Public Shared ReadOnly Property Success As Color = Color.FromArgb(16, 124, 16)
            Public Shared ReadOnly Property Warning As Color = Color.FromArgb(255, 185, 0)
            Public Shared ReadOnly Property Question As Color = Color.FromArgb(0, 120, 215)
        End Class
        Public NotInheritable Class ForeColors
            Public Shared ReadOnly Property Question As Color = Color.FromArgb(0, 120, 215)
            Public Shared ReadOnly Property Information As Color = Color.FromArgb(0, 99, 177)
            Public Shared ReadOnly Property Hyperlink As Color = Color.FromArgb(0, 102, 204)
            Public Shared ReadOnly Property Critical As Color = Color.FromArgb(209, 52, 56)
            Public Shared ReadOnly Property Warning As Color = Color.FromArgb(202, 80, 16)
            Public Shared ReadOnly Property ControlText As Color = SystemColors.ControlText
            Public Shared ReadOnly Property WindowText As Color = SystemColors.WindowText
        End Class
    End Class

End Namespace

Namespace DevExpress.Skins
    ''' <summary>Skin registration: kept as names only.</summary>
    Public NotInheritable Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager()
    End Class
End Namespace

Namespace DevExpress.UserSkins
End Namespace

Namespace DevExpress.Data

    Public Enum SummaryItemType
        Sum = 0
        Min = 1
        Max = 2
        Count = 3
        Average = 4
        Custom = 5
        None = 6
    End Enum

    Public Enum ColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [Decimal] = 2
        [DateTime] = 3
        [String] = 4
        [Boolean] = 5
        [Object] = 6
    End Enum

    Public Class SelectionChangedEventArgs
        Inherits EventArgs
        Public Property Action As CollectionChangeAction
        Public Property ControllerRow As Integer
        Public Sub New()
        End Sub
        Public Sub New(action As CollectionChangeAction, controllerRow As Integer)
            Me.Action = action : Me.ControllerRow = controllerRow
        End Sub
    End Class

    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)

End Namespace

Namespace DevExpress.Data.Filtering
    Public Enum FindPanelParserKind
        [Default] = 0
        [And] = 1
        [Or] = 2
        Exact = 3
        Advanced = 4
    End Enum
    Public Enum FilterCondition
        [Default] = 0
        Contains = 1
        StartsWith = 2
        [Like] = 3
        Equals = 4
    End Enum
End Namespace
