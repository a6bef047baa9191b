' Stand-in for DevExpress.XtraEditors.Repository: the settings objects behind each editor (its Properties) and the
' in-place editors of grid columns, as called by 003 and 007. Not the vendor's code: written from our callers.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Public Enum ExportMode
        [Default] = 0
        Value = 1
        DisplayText = 2
    End Enum

    Public Enum CalendarView
        [Default] = 0
        Classic = 1
        Vista = 2
        TouchUI = 3
        Fluent = 4
    End Enum

    Public Enum ZoomingOperationMode
        [Default] = 0
        MouseWheel = 1
        ControlMouseWheel = 2
        Overzoom = 4
    End Enum

    ''' <summary>Settings of an editor; an editor shows them, a grid column uses them to edit and show its cells.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend OwnerEdit As BaseEdit
        Private _readOnly As Boolean
        Public Event PropertiesChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event ParseEditValue As ConvertEditValueEventHandler

        Public Sub New()
            For Each a In {Appearance, AppearanceDisabled, AppearanceReadOnly, AppearanceFocused}
                AddHandler a.Changed, Sub() OnPropertiesChanged()
            Next
        End Sub

        Protected Friend Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property AllowMouseWheel As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property ExportMode As ExportMode
        Public Property NullText As String = ""
        Public Property ContextMenuStrip As ContextMenuStrip
        Public Property AccessibleName As String
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnPropertiesChanged()
            End Set
        End Property


        ''' <summary>Makes a new editor that edits with these settings (used for in-place editing).</summary>
        Public Overridable Function CreateEditor() As BaseEdit
            Dim e As New TextEdit()
            e.Properties.Assign(Me)
            Return e
        End Function

        ''' <summary>Copies the settings of another item onto this one.</summary>
        Public Overridable Sub Assign(item As RepositoryItem)
            ' This stub copies only the appearance, both formats, NullText, ReadOnly and
            ' BorderStyle (subclasses add a few more), unlike DevExpress, whose Assign copies all
            ' of the item's settings.
            If item Is Nothing OrElse item Is Me Then Return
            Appearance.Assign(item.Appearance)
            DisplayFormat.FormatType = item.DisplayFormat.FormatType : DisplayFormat.FormatString = item.DisplayFormat.FormatString
            EditFormat.FormatType = item.EditFormat.FormatType : EditFormat.FormatString = item.EditFormat.FormatString
            NullText = item.NullText : [ReadOnly] = item.ReadOnly : BorderStyle = item.BorderStyle
        End Sub

        ''' <summary>Text shown for a value (display format, then CustomDisplayText).</summary>
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Dim text As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then
                text = NullText
            Else
                text = DisplayFormat.GetDisplayText(editValue)
            End If
            Dim e As New CustomDisplayTextEventArgs(editValue, text)
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Public Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Return If(format, DisplayFormat).GetDisplayText(editValue)
        End Function

        Friend Function RaiseParse(value As Object) As Object
            Dim e As New ConvertEditValueEventArgs(value)
            RaiseEvent ParseEditValue(Me, e)
            Return If(e.Handled, e.Value, value)
        End Function

        Friend Sub RaiseEditValueChanged(sender As Object)
            RaiseEvent EditValueChanged(sender, EventArgs.Empty)
        End Sub
        Friend Sub RaiseEditValueChanging(sender As Object, e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Friend Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Friend Sub RaiseEnter(sender As Object, e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub
        Friend Sub RaiseLeave(sender As Object, e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub
        Friend Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub

        ''' <summary>
        ''' Empty in this stub, so each setter called before EndUpdate still raises
        ''' PropertiesChanged at once, and EndUpdate then raises it one more time; in DevExpress,
        ''' BeginUpdate holds those updates back until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            OnPropertiesChanged()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer, _pwd As Char, _sysPwd As Boolean, _casing As CharacterCasing
        Public ReadOnly Property Mask As New MaskProperties()
        Public ReadOnly Property MaskSettings As New MaskSettings()
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ShowNullValuePrompt As ShowNullValuePromptOptions
        Public Property AutoSelectAllOnFocus As Boolean
        Public Property HideSelection As Boolean = True
        Public Property BeepOnError As Boolean
        Public Property ContextImageOptions As New ImageOptions()
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _pwd
            End Get
            Set(value As Char)
                _pwd = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _sysPwd
            End Get
            Set(value As Boolean)
                _sysPwd = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The mask in force: MaskSettings.Set or the older Mask properties.</summary>
        Friend Function ActiveMask() As MaskProperties
            If MaskSettings.MaskType <> MaskType.None Then Return MaskSettings.AsMask()
            Return Mask
        End Function

        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New TextEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim t = TryCast(item, RepositoryItemTextEdit)
            If t Is Nothing Then Return
            ' Only the older Mask properties are copied, not values put into MaskSettings, so a
            ' copy whose source used MaskSettings.Set falls back to Mask in ActiveMask; DevExpress
            ' copies the mask settings as well.
            Mask.MaskType = t.Mask.MaskType : Mask.EditMask = t.Mask.EditMask : Mask.UseMaskAsDisplayFormat = t.Mask.UseMaskAsDisplayFormat
            MaxLength = t.MaxLength : PasswordChar = t.PasswordChar : UseSystemPasswordChar = t.UseSystemPasswordChar
            CharacterCasing = t.CharacterCasing : NullValuePrompt = t.NullValuePrompt
        End Sub
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim m = ActiveMask()
            If m.UseMaskAsDisplayFormat AndAlso m.MaskType = MaskType.Numeric AndAlso editValue IsNot Nothing AndAlso Not TypeOf editValue Is DBNull Then
                Dim d As Decimal
                If Decimal.TryParse(Convert.ToString(editValue), d) Then Return d.ToString(m.EditMask)
            End If
            Return MyBase.GetDisplayText(editValue)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OnPropertiesChanged()
            End Set
        End Property
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Friend Sub RaiseButtonClick(sender As Object, button As EditorButton)
            RaiseEvent ButtonPressed(sender, New ButtonPressedEventArgs(button))
            RaiseEvent ButtonClick(sender, New ButtonPressedEventArgs(button))
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ButtonEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim b = TryCast(item, RepositoryItemButtonEdit)
            If b Is Nothing Then Return
            TextEditStyle = b.TextEditStyle
            Buttons.Clear()
            For Each x In b.Buttons
                Buttons.Add(New EditorButton(x.Kind) With {.Caption = x.Caption, .Visible = x.Visible, .Enabled = x.Enabled, .Tag = x.Tag, .IsLeft = x.IsLeft, .ImageOptions = x.ImageOptions, .Width = x.Width})
            Next
            ButtonClickSource = b
        End Sub
        ''' <summary>The item whose ButtonClick handlers an editor made from it also calls.</summary>
        Friend Property ButtonClickSource As RepositoryItemButtonEdit
    End Class

    ''' <summary>Lookup settings whose drop-down is a grid view (the view is the grid stand-in's).</summary>
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property PopupView As Object
        Public Property View As Object
            Get
                Return PopupView
            End Get
            Set(value As Object)
                PopupView = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Event OpenLink As OpenLinkEventHandler
        Public Property SingleClick As Boolean
        Public Property LinkColor As Color
        Public Property Caption As String = ""
        Friend Sub RaiseOpenLink(sender As Object, e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub
    End Class

    Public Class OpenLinkEventArgs
        Inherits EventArgs
        Public Property EditValue As Object
        Public Property Handled As Boolean
        Public Sub New(value As Object)
            EditValue = value
        End Sub
    End Class
    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Event QueryPopUp As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler
        Public Property PopupSizeable As Boolean = True
        Public Property PopupWidth As Integer
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
        Public Property PopupBorderStyle As PopupBorderStyles
        Public Property CloseUpKey As KeyShortcut = KeyShortcut.Empty
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject()
        Friend Function RaiseQueryPopUp(sender As Object) As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent QueryPopUp(sender, e)
            Return Not e.Cancel
        End Function
        Friend Sub RaisePopup(sender As Object)
            RaiseEvent Popup(sender, EventArgs.Empty)
        End Sub
        Friend Sub RaiseCloseUp(sender As Object, e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
            RaiseEvent Closed(sender, New ClosedEventArgs())
        End Sub
    End Class

    Public Enum ShowDropDown
        Never = 0
        SingleClick = 1
        DoubleClick = 2
    End Enum

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Private ReadOnly _items As ComboBoxItemCollection
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Sub New()
            _items = CreateItemCollection()
            AddHandler _items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Protected Overridable Function CreateItemCollection() As ComboBoxItemCollection
            Return New ComboBoxItemCollection()
        End Function
        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property
        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Property HighlightedItemStyle As HighlightStyle
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject()
        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ComboBoxEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim c = TryCast(item, RepositoryItemComboBox)
            If c Is Nothing Then Return
            Items.BeginUpdate()
            Items.Clear()
            For Each i In c.Items
                Items.Add(i)
            Next
            Items.EndUpdate()
        End Sub
    End Class

    Public Class ListBoxDrawItemEventArgs
        Inherits EventArgs
        Public Property Index As Integer
        Public Property Item As Object
        Public Property Graphics As Graphics
        Public Property Bounds As Rectangle
        Public Property Appearance As New AppearanceObject()
        Public Property Handled As Boolean
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Protected Overrides Function CreateItemCollection() As ComboBoxItemCollection
            Return New ImageComboBoxItemCollection()
        End Function
        Public Shadows ReadOnly Property Items As ImageComboBoxItemCollection
            Get
                Return CType(MyBase.Items, ImageComboBoxItemCollection)
            End Get
        End Property
        Public Property GlyphAlignment As HorzAlignment
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim i = Items.GetItem(editValue)
            If i IsNot Nothing Then Return i.Description
            Return MyBase.GetDisplayText(editValue)
        End Function
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ImageComboBoxEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Private ReadOnly _items As New CheckedListBoxItemCollection()
        Public Event ItemCheck As ItemCheckEventHandler
        Public Sub New()
            AddHandler _items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return _items
            End Get
        End Property
        Public Property SeparatorChar As Char = ","c
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property DropDownRows As Integer = 7
        ''' <summary>Items from DataSource (DisplayMember / ValueMember) or the Items list.</summary>
        Friend Function EffectiveItems() As List(Of CheckedListBoxItem)
            If DataSource Is Nothing Then Return Items.OfType(Of CheckedListBoxItem)().ToList()
            Dim result As New List(Of CheckedListBoxItem)
            For Each row In ListSource.GetList(DataSource)
                result.Add(New CheckedListBoxItem(ListSource.GetValue(row, ValueMember), Convert.ToString(ListSource.GetValue(row, DisplayMember))))
            Next
            Return result
        End Function
        Friend Sub RaiseItemCheck(sender As Object, e As ItemCheckEventArgs)
            RaiseEvent ItemCheck(sender, e)
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New CheckedComboBoxEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    ''' <summary>Lookup settings: rows of DataSource, key ValueMember, shown DisplayMember.</summary>
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _ds As Object, _display As String = "", _value As String = ""
        Public Event ProcessNewValue As ProcessNewValueEventHandler
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _index = Nothing
                If _ds IsNot value Then
                    UnhookList()
                    _ds = value
                    HookList()
                End If
                OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(value As String)
                _display = If(value, "") : _index = Nothing : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _value
            End Get
            Set(value As String)
                _value = If(value, "") : _index = Nothing : OnPropertiesChanged()
            End Set
        End Property
        Public Property SearchMode As SearchMode
        Public Property PopupFilterMode As PopupFilterMode
        Public Property AutoComplete As Boolean = True

        Private _hooked As IBindingList
        Private Sub HookList()
            _hooked = TryCast(TryCast(_ds, IListSource)?.GetList(), IBindingList)
            If _hooked Is Nothing Then _hooked = TryCast(_ds, IBindingList)
            If _hooked IsNot Nothing Then AddHandler _hooked.ListChanged, AddressOf OnListChanged
        End Sub
        Private Sub UnhookList()
            If _hooked IsNot Nothing Then RemoveHandler _hooked.ListChanged, AddressOf OnListChanged
            _hooked = Nothing
        End Sub
        Private _index As Dictionary(Of String, Integer)
        Private _refreshPending As Boolean

        ''' <summary>Rows changed: the key index is made again when next needed and the editor shows the
        ''' change once per UI turn (a Fill adds rows one by one).</summary>
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            _index = Nothing
            Dim owner = OwnerEdit
            If owner Is Nothing OrElse Not owner.IsHandleCreated OrElse _refreshPending Then Return
            _refreshPending = True
            owner.BeginInvoke(New Action(Sub()
                                             _refreshPending = False
                                             OnPropertiesChanged()
                                         End Sub))
        End Sub

        ''' <summary>The rows of the data source.</summary>
        Public Function GetRows() As IList
            Return ListSource.GetList(_ds)
        End Function

        Public Function GetIndexByKeyValue(keyValue As Object) As Integer
            Dim key = ListSource.KeyOf(keyValue)
            If key Is Nothing Then Return -1
            If _hooked Is Nothing Then _index = Nothing
            If _index Is Nothing Then
                Dim index As New Dictionary(Of String, Integer)
                Dim rows = GetRows()
                For i = 0 To rows.Count - 1
                    Dim k = ListSource.KeyOf(ListSource.GetValue(rows(i), KeyMember))
                    If k IsNot Nothing AndAlso Not index.ContainsKey(k) Then index(k) = i
                Next
                _index = index
            End If
            Dim found As Integer
            Return If(_index.TryGetValue(key, found), found, -1)
        End Function

        Friend ReadOnly Property KeyMember As String
            Get
                Return If(_value <> "", _value, _display)
            End Get
        End Property
        Friend ReadOnly Property ShownMember As String
            Get
                Return If(_display <> "", _display, _value)
            End Get
        End Property

        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim i = GetIndexByKeyValue(keyValue)
            Return If(i < 0, Nothing, GetRows()(i))
        End Function

        Public Function GetDataSourceRowByDisplayValue(displayValue As Object) As Object
            Dim rows = GetRows()
            For Each r In rows
                If ListSource.SameValue(ListSource.GetValue(r, ShownMember), displayValue) Then Return r
            Next
            Return Nothing
        End Function





        Public Function GetDataSourceRowIndex(fieldName As String, value As Object) As Integer
            Dim rows = GetRows()
            For i = 0 To rows.Count - 1
                If ListSource.SameValue(ListSource.GetValue(rows(i), fieldName), value) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Function GetDisplayText(editValue As Object) As String
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return NullText
            Dim r = GetDataSourceRowByKeyValue(editValue)
            If r Is Nothing Then Return If(_ds Is Nothing, Convert.ToString(editValue), NullText)
            Return Convert.ToString(ListSource.GetValue(r, ShownMember))
        End Function

        Friend Function RaiseProcessNewValue(sender As Object, text As String) As ProcessNewValueEventArgs
            Dim e As New ProcessNewValueEventArgs(text)
            RaiseEvent ProcessNewValue(sender, e)
            Return e
        End Function

        Public Sub ForceInitialize()
            OnPropertiesChanged()
        End Sub

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEditBase)
            If l Is Nothing Then Return
            DataSource = l.DataSource : DisplayMember = l.DisplayMember : ValueMember = l.ValueMember
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection()
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property DropDownRows As Integer = 7
        Public Property AutoSearchColumnIndex As Integer
        Public Property BestFitMode As BestFitMode
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject()
        Public Sub PopulateColumns()
            Columns.Clear()
            Dim rows = GetRows()
            Dim props = ListBindingHelper.GetListItemProperties(DataSource)
            For Each p As PropertyDescriptor In props
                Columns.Add(New LookUpColumnInfo(p.Name, p.DisplayName))
            Next
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New LookUpEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEdit)
            If l Is Nothing Then Return
            Columns.Clear()
            For Each c In l.Columns
                Columns.Add(c)
            Next
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property CalendarView As CalendarView
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property VistaCalendarViewStyle As VistaCalendarViewStyle
        Public Property VistaCalendarInitialViewStyle As VistaCalendarInitialViewStyle
        Public Property MinValue As DateTime
        Public Property MaxValue As DateTime
        Public Property NullDateCalendarValue As DateTime

        ''' <summary>The .NET format the editor shows: EditMask / DisplayFormat, else the short date.</summary>
        Friend Function ShownFormat() As String
            Dim m = ActiveMask()
            If m.MaskType = MaskType.DateTime AndAlso Not String.IsNullOrEmpty(m.EditMask) AndAlso m.EditMask.Length > 1 Then Return m.EditMask
            If Not String.IsNullOrEmpty(DisplayFormat.FormatString) AndAlso Not DisplayFormat.FormatString.Contains("{") AndAlso DisplayFormat.FormatString.Length > 1 Then Return DisplayFormat.FormatString
            If Not String.IsNullOrEmpty(EditFormat.FormatString) AndAlso Not EditFormat.FormatString.Contains("{") AndAlso EditFormat.FormatString.Length > 1 Then Return EditFormat.FormatString
            Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
        End Function
        Public Overrides Function GetDisplayText(editValue As Object) As String
            If TypeOf editValue Is DateTime Then
                Return DirectCast(editValue, DateTime).ToString(ShownFormat())
            End If
            Return MyBase.GetDisplayText(editValue)
        End Function
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New DateEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property PopupBorderStyle As PopupBorderStyles
        Public Property SuppressMouseEventOnOuterMouseClick As Boolean
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New TimeEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Private _min As Decimal, _max As Decimal, _inc As Decimal = 1D, _float As Boolean = True
        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Increment As Decimal
            Get
                Return _inc
            End Get
            Set(value As Decimal)
                _inc = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property IsFloatValue As Boolean
            Get
                Return _float
            End Get
            Set(value As Boolean)
                _float = value : OnPropertiesChanged()
            End Set
        End Property
        ''' <summary>Keeps a number within MinValue..MaxValue (no limits when both are 0).</summary>
        Public Function CheckValue(v As Decimal) As Decimal
            If _min = 0D AndAlso _max = 0D Then Return v
            Return Math.Min(Math.Max(v, _min), _max)
        End Function
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New SpinEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim s = TryCast(item, RepositoryItemSpinEdit)
            If s Is Nothing Then Return
            MinValue = s.MinValue : MaxValue = s.MaxValue : Increment = s.Increment : IsFloatValue = s.IsFloatValue
        End Sub
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6
        Public Property ShowCloseButton As Boolean
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New CalcEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property AcceptsReturn As Boolean = True
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New MemoEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Public Event CheckedChanged As EventHandler
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property CheckBoxOptions As New CheckBoxOptions()
        Public Property GlyphAlignment As HorzAlignment
        Public Property ImageOptions As New ImageOptions()
        Public Property AutoWidth As Boolean
        Public Property ContentAlignment As HorzAlignment
        Friend Sub RaiseCheckedChanged(sender As Object)
            RaiseEvent CheckedChanged(sender, EventArgs.Empty)
        End Sub
        ''' <summary>True when a value counts as checked.</summary>
        Public Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If ListSource.SameValue(value, ValueChecked) Then Return True
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim s = Convert.ToString(value)
            Return s = "1" OrElse String.Equals(s, "true", StringComparison.OrdinalIgnoreCase)
        End Function
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Return If(IsChecked(editValue), "✔", "")
        End Function
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New CheckEdit()
            e.Properties.Assign(Me)
            Return e
        End Function
        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim c = TryCast(item, RepositoryItemCheckEdit)
            If c Is Nothing Then Return
            Caption = c.Caption : ValueChecked = c.ValueChecked : ValueUnchecked = c.ValueUnchecked
        End Sub
    End Class

    Public Class CheckBoxOptions
        Public Property Style As CheckBoxStyle
    End Class
    Public Enum CheckBoxStyle
        [Default] = 0
        SvgCheckBox1 = 1
        SvgToggle1 = 2
        SvgStar1 = 3
    End Enum

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit
        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"
        Public Property ShowText As Boolean = True
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ToggleSwitch()
            e.Properties.Assign(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Event SelectedIndexChanged As EventHandler
        Public ReadOnly Property Items As New RadioGroupItemCollection()
        Public Property Columns As Integer
        Public Property GlyphAlignment As HorzAlignment
        Public ReadOnly Property ItemHorzAlignment As ItemHorzAlignment
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Friend Sub RaiseSelectedIndexChanged(sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim i = Items.GetItemIndexByValue(editValue)
            Return If(i < 0, MyBase.GetDisplayText(editValue), Items(i).Description)
        End Function
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New RadioGroup()
            e.Properties.Assign(Me)
            For Each i In Items
                e.Properties.Items.Add(i)
            Next
            Return e
        End Function
    End Class
    Public Enum ItemHorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _size As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return _size
            End Get
            Set(value As PictureSizeMode)
                _size = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PictureStoreMode As PictureStoreMode
        Public Property ShowMenu As Boolean = True
        Public Property ShowZoomSubMenu As DefaultBoolean
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowEditMenuItem As DefaultBoolean
        Public Property ZoomingOperationMode As ZoomingOperationMode
        Public Property EnableLODImages As Boolean
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
        Public Property ShowScrollBars As Boolean
        Public Property ContextButtonOptions As New ContextButtonOptions()
        Public Property OptionsMask As New OptionsMask()
        Public Property AnimatedImageLoopMode As AnimatedImageLoopMode
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Return ""
        End Function
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New PictureEdit()
            e.Properties.Assign(Me)
            e.Properties.SizeMode = SizeMode
            Return e
        End Function
    End Class

    Public Class OptionsMask
        Public Property MaskType As Integer
        Public Property Margin As Padding
    End Class

    Public Class ContextButtonOptions
        Public Property FarPanelColor As Color
        Public Property AnimationType As ContextAnimationType
        Public Property AllowHtmlText As Boolean
        Public Property AllowGlyphSkinning As Boolean
    End Class

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Public Property ShowTitle As Boolean
        Public Property ProgressViewStyle As ProgressViewStyle
        Public Property StartColor As Color
        Public Property EndColor As Color
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar
        Private _min As Integer, _max As Integer = 100
        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New ProgressBarControl()
            e.Properties.Assign(Me)
            e.Properties.Maximum = Maximum : e.Properties.Minimum = Minimum
            Return e
        End Function
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property ProgressAnimationMode As Drawing.ProgressAnimationMode
        Public Property Paused As Boolean
        Public Overrides Function CreateEditor() As BaseEdit
            Return New MarqueeProgressBarControl()
        End Function
    End Class

    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
        Public Event HyperlinkClick As HyperlinkClickEventHandler
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Return System.Text.RegularExpressions.Regex.Replace(MyBase.GetDisplayText(editValue), "<[^>]+>", "")
        End Function
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace
