' Stand-in for DevExpress.XtraEditors.Controls (editor buttons, lookup columns, list items, enums) as called by 003 and 007.
' Not the vendor's code: written from our callers.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = -5
        Close = -4
        Right = -3
        Left = -2
        Up = -1
        Down = 0
        Ellipsis = 1
        Delete = 2
        OK = 3
        Plus = 4
        Minus = 5
        Redo = 6
        Undo = 7
        Combo = 8
        SpinUp = 9
        SpinDown = 10
        SpinRight = 11
        SpinLeft = 12
        DropDown = 13
        Search = 14
        Clear = 15
        Separator = 16
    End Enum

    Public Enum BorderStyles
        NoBorder = 0
        Simple = 1
        Flat = 2
        HotFlat = 3
        UltraFlat = 4
        Style3D = 5
        Office2003 = 6
        [Default] = 7
    End Enum

    Public Enum PopupBorderStyles
        [Default] = 0
        Simple = 1
        Flat = 2
        Style3D = 3
        NoBorder = 4
        Office2003 = 5
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        HideTextEditor = 1
        DisableTextEditor = 2
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    Public Enum PaintStyles
        [Default] = 0
        Light = 1
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    Public Enum PictureStoreMode
        [Default] = 0
        [Object] = 1
        Image = 2
        ByteArray = 3
    End Enum

    Public Enum FilterButtonShowMode
        [Default] = 0
        SmartTag = 1
        Button = 2
    End Enum

    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
        OnlyInEditor = 3
        AutoSearch = 4
    End Enum

    Public Enum ProgressViewStyle
        Broken = 0
        Solid = 1
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto = 0
        Always = 1
        Never = 2
    End Enum

    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
    End Enum

    Public Enum PopupFilterMode
        [Default] = 0
        StartsWith = 1
        Contains = 2
    End Enum

    ''' <summary>A button of a ButtonEdit-like editor; shown as a small real button beside the text.</summary>
    Public Class EditorButton
        Friend Owner As EditorButtonCollection
        Private _visible As Boolean = True, _enabled As Boolean = True, _caption As String = ""
        Public Property Kind As ButtonPredefines
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property Shortcut As KeyShortcut = KeyShortcut.Empty
        Public ReadOnly Property Appearance As New SerializableAppearanceObject()
        Public ReadOnly Property AppearanceHovered As New SerializableAppearanceObject()
        Public ReadOnly Property AppearancePressed As New SerializableAppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New SerializableAppearanceObject()
        Public Property ImageOptions As New EditorButtonImageOptions()
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipAnchor As ToolTipAnchor

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String, tag As Object,
                       superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind : _caption = If(caption, "") : Me.Width = width : _enabled = enabled : _visible = visible : Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            If shortcut IsNot Nothing Then Me.Shortcut = shortcut
            ' Only the appearance argument is copied here; appearanceHovered, appearancePressed
            ' and appearanceDisabled are accepted but ignored, so those three objects keep their
            ' blank defaults in this stub, whereas the DevExpress EditorButton constructor assigns
            ' each of them to the matching hovered, pressed and disabled appearance.
            Me.Appearance.Assign(appearance)
            Me.ToolTip = If(toolTip, "") : Me.Tag = tag : Me.SuperTip = superTip : Me.ToolTipAnchor = toolTipAnchor
        End Sub

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Owner?.OnChanged()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.IndexOf(Me))
            End Get
        End Property

        ''' <summary>1 for an up arrow, -1 for a down arrow, 0 for none (when it has no caption).</summary>
        Friend Function ArrowDirection() As Integer
            If _caption <> "" Then Return 0
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown : Return -1
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return 1
                Case Else : Return 0
            End Select
        End Function

        ''' <summary>What the button shows when it has no image.</summary>
        Friend Function GlyphText() As String
            If _caption <> "" Then Return _caption
            Select Case Kind
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "✕"
                Case ButtonPredefines.OK : Return "✓"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.Search : Return "🔍"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "<"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ">"
                Case ButtonPredefines.Glyph : Return ""
                Case Else : Return "…"
            End Select
        End Function
    End Class

    Public Class EditorButtonImageOptions
        Inherits ImageOptions
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Event CollectionChanged As EventHandler

        Friend Sub OnChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            item.Owner = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    ''' <summary>A column shown in a LookUpEdit's drop-down.</summary>
    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As Data.ColumnSortOrder
        Public Property AllowSort As DefaultBoolean
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean,
                       alignment As HorzAlignment)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean,
                       alignment As HorzAlignment, sortOrder As Data.ColumnSortOrder, allowSort As DefaultBoolean)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder : Me.AllowSort = allowSort
        End Sub
        Public Sub New(fieldName As String, width As Integer)
            Me.New(fieldName, fieldName, width)
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)
        Public Sub AddRange(columns As LookUpColumnInfo())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>Items of a ComboBoxEdit; the owner redraws its list on change.</summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Public Event CollectionChanged As EventHandler
        Private _updating As Integer
        Friend Sub OnChanged()
            If _updating = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub AddRange(items As Object())
            BeginUpdate()
            For Each i In items
                Add(i)
            Next
            EndUpdate()
        End Sub
        Public Sub AddRange(items As ICollection)
            BeginUpdate()
            For Each i In items
                Add(i)
            Next
            EndUpdate()
        End Sub
        Public Sub BeginUpdate()
            _updating += 1
        End Sub
        Public Sub EndUpdate()
            _updating -= 1
            OnChanged()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item) : OnChanged()
        End Sub
    End Class

    ''' <summary>An item of an ImageComboBoxEdit: shown text, value behind it.</summary>
    Public Class ImageComboBoxItem
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
        Public Sub New()
        End Sub
        Public Sub New(description As String, value As Object)
            Me.Description = description : Me.Value = value
        End Sub
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.New(description, value)
            Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(description As String)
            Me.New(description, description)
        End Sub
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ComboBoxItemCollection
        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub
        Public Function GetItem(value As Object) As ImageComboBoxItem
            For Each i In Me.OfType(Of ImageComboBoxItem)()
                If Object.Equals(i.Value, value) OrElse (i.Value IsNot Nothing AndAlso value IsNot Nothing AndAlso i.Value.ToString() = value.ToString()) Then Return i
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>An item of a CheckedComboBoxEdit / CheckedListBoxControl.</summary>
    Public Class CheckedListBoxItem
        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState
        Public Property Enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value : Me.CheckState = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.Value = value : Me.Description = description : Me.CheckState = checkState
        End Sub
        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(v As Boolean)
                CheckState = If(v, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return If(Description, Convert.ToString(Value))
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits ComboBoxItemCollection
        Public Overloads Sub Add(value As Object, description As String)
            Add(New CheckedListBoxItem(value, description))
        End Sub
        Public Overloads Sub Add(value As Object, isChecked As Boolean)
            Add(New CheckedListBoxItem(value, isChecked))
        End Sub
        Public Overloads Sub Add(value As Object, description As String, checkState As CheckState, enabled As Boolean)
            Add(New CheckedListBoxItem(value, description, checkState) With {.Enabled = enabled})
        End Sub
    End Class

    ''' <summary>An option of a RadioGroup: value and shown text.</summary>
    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean, tag As Object)
            Me.New(value, description, enabled)
            Me.Tag = tag
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(newItems As RadioGroupItem())
            For Each i In newItems
                MyBase.Items.Add(i)
            Next
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) OrElse (Me(i).Value IsNot Nothing AndAlso value IsNot Nothing AndAlso Me(i).Value.ToString() = value.ToString()) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
    End Class
    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property Handled As Boolean
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class
    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property DisplayText As String
        Public Sub New(value As Object, displayText As String)
            Me.Value = value : Me.DisplayText = displayText
        End Sub
    End Class
    Public Delegate Sub CustomDisplayTextEventHandler(sender As Object, e As CustomDisplayTextEventArgs)

    Public Enum ExceptionMode
        [Default] = 0
        DisplayError = 1
        ThrowException = 2
        NoAction = 3
        Ignore = 4
    End Enum

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property AcceptValue As Boolean = True
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class
    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)

    Public Class ClosedEventArgs
        Inherits EventArgs
        Public Property CloseMode As PopupCloseMode
    End Class
    Public Delegate Sub ClosedEventHandler(sender As Object, e As ClosedEventArgs)
    Public Enum PopupCloseMode
        Normal = 0
        Cancel = 1
        Immediate = 2
        CloseUpKey = 3
        ButtonClick = 4
    End Enum

    Public Class ProcessNewValueEventArgs
        Inherits EventArgs
        Public Property DisplayValue As Object
        Public Property Handled As Boolean
        Public Sub New(displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub
    End Class
    Public Delegate Sub ProcessNewValueEventHandler(sender As Object, e As ProcessNewValueEventArgs)

    Public Class BaseContainerValidateEditorEventArgs
        Inherits CancelEventArgs
        Public Property Value As Object
        Public Property ErrorText As String
        Public Property Valid As Boolean = True
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

    ''' <summary>Localizer of editor strings; the built-in texts are kept.</summary>
    Public Class Localizer
        Public Shared Property Active As Localizer = New Localizer()
        Public Shared Function CreateDefaultLocalizer() As Localizer
            Return New Localizer()
        End Function
    End Class

End Namespace
