' Stand-in for the DevExpress.XtraEditors editors (TextEdit, ButtonEdit, LookUpEdit, DateEdit, SpinEdit, CheckEdit, ...)
' that 003 and 007 call. Not the vendor's code: written from our callers. Each editor is a Control holding the real
' WinForms control that does the work (TextBox, CheckBox, PictureBox, ProgressBar); EditValue and Text stay in step.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>Base of all editors: holds EditValue, the Properties and the inner control, and raises the editor events.</summary>
    Public Class BaseEdit
        Inherits Control
        Private ReadOnly _props As RepositoryItem
        Private _value As Object
        Protected Inner As Control
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event Modified As EventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler

        Public Sub New()
            _props = CreateRepositoryItem()
            _props.OwnerEdit = Me
            AddHandler _props.PropertiesChanged, Sub() ApplyProperties()
            SetStyle(ControlStyles.Selectable, True)
            Size = New Size(100, 20)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property

        ''' <summary>Puts a real control inside the editor and forwards its events as the editor's own.</summary>
        Protected Sub SetInner(c As Control)
            Inner = c
            c.TabStop = MyBase.TabStop
            MyBase.TabStop = False
            c.Dock = DockStyle.Fill
            Controls.Add(c)
            AddHandler c.KeyDown, Sub(s, e)
                                      OnKeyDown(e)
                                      _props.RaiseKeyDown(Me, e)
                                      If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso FindForm() IsNot Nothing Then
                                          FindForm().SelectNextControl(c, Not e.Shift, True, True, True)
                                          e.Handled = True
                                      End If
                                  End Sub
            AddHandler c.KeyPress, Sub(s, e)
                                       OnKeyPress(e)
                                       _props.RaiseKeyPress(Me, e)
                                   End Sub
            AddHandler c.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler c.Click, Sub(s, e)
                                    OnClick(e)
                                    _props.RaiseClick(Me, e)
                                End Sub
            AddHandler c.DoubleClick, Sub(s, e)
                                          OnDoubleClick(e)
                                          _props.RaiseDoubleClick(Me, e)
                                      End Sub
            AddHandler c.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler c.MouseUp, Sub(s, e) OnMouseUp(e)
            AddHandler c.MouseWheel, Sub(s, e) OnMouseWheel(e)
            ApplyProperties()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            UpdateDisplay()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Inner IsNot Nothing AndAlso Inner.CanFocus Then Inner.Focus()
        End Sub
        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            _props.RaiseEnter(Me, e)
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            _props.RaiseLeave(Me, e)
        End Sub
        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            _props.RaiseValidating(Me, e)
        End Sub

        ''' <summary>Shows the Properties (appearance, read-only, border) on the real controls.</summary>
        Protected Overridable Sub ApplyProperties()
            Dim app = _props.Appearance
            app.ApplyTo(Me)
            If Inner IsNot Nothing Then
                app.ApplyTo(Inner)
                Dim tb = TryCast(Inner, TextBox)
                If tb IsNot Nothing Then
                    If app.Options.UseTextOptions OrElse app.TextOptions.HAlignment <> HorzAlignment.Default Then tb.TextAlign = app.TextOptions.ToHorizontalAlignment()
                    tb.BorderStyle = If(_props.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.Fixed3D)
                End If
            End If
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                SetEditValue(value, False)
            End Set
        End Property

        Public Property OldEditValue As Object

        ''' <summary>Sets the value; fromUser means the inner control already shows it.</summary>
        Protected Function SetEditValue(value As Object, fromUser As Boolean) As Boolean
            If ListSource.SameValue(value, _value) AndAlso (value Is Nothing) = (_value Is Nothing) AndAlso (TypeOf value Is DBNull) = (TypeOf _value Is DBNull) Then
                If Not fromUser Then UpdateDisplay()
                Return False
            End If
            Dim ch As New ChangingEventArgs(_value, value)
            RaiseEvent EditValueChanging(Me, ch)
            _props.RaiseEditValueChanging(Me, ch)
            If ch.Cancel Then
                UpdateDisplay()
                Return False
            End If
            OldEditValue = _value
            _value = ConvertValue(ch.NewValue)
            If Not fromUser Then UpdateDisplay()
            If fromUser Then IsModified = True : RaiseEvent Modified(Me, EventArgs.Empty)
            OnEditValueChanged()
            Return True
        End Function

        ''' <summary>Brings a value to the editor's own type (e.g. a number for SpinEdit).</summary>
        Protected Overridable Function ConvertValue(value As Object) As Object
            Return value
        End Function

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
            MyBase.OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>Shows the current value on the inner control.</summary>
        Protected Overridable Sub UpdateDisplay()
            Invalidate()
        End Sub

        Public Overridable ReadOnly Property DisplayText As String
            Get
                Dim t = _props.GetDisplayText(_value)
                Dim e As New CustomDisplayTextEventArgs(_value, t)
                RaiseEvent CustomDisplayText(Me, e)
                Return e.DisplayText
            End Get
        End Property

        <Browsable(True), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return DisplayText
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Property IsModified As Boolean
        ''' <summary>Tab stops on the inner control, so Tab and Shift+Tab pass through the editor once.</summary>
        Public Shadows Property TabStop As Boolean
            Get
                Return If(Inner Is Nothing, MyBase.TabStop, Inner.TabStop)
            End Get
            Set(value As Boolean)
                If Inner Is Nothing Then MyBase.TabStop = value Else Inner.TabStop = value
            End Set
        End Property
        Public Property BorderStyle As BorderStyles
            Get
                Return _props.BorderStyle
            End Get
            Set(value As BorderStyles)
                _props.BorderStyle = value
                ApplyProperties()
            End Set
        End Property
        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object
        ''' <summary>
        ''' StyleController is only stored here and never applied. In DevExpress, a style controller
        ''' supplies appearance and border settings to the editors that point to it.
        ''' </summary>
        Public Property StyleController As Object
        ''' <summary>
        ''' ToolTip, ToolTipTitle, ToolTipIconType, SuperTip and ToolTipController are only kept as
        ''' values in this stub, and no hint is ever shown over the editor. DevExpress displays them
        ''' as hints when the pointer rests on the editor.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        ''' <summary>
        ''' ErrorText is only stored in this stub. The DevExpress BaseEdit shows an error icon with
        ''' this text beside the editor when it is set, and nothing here draws or shows it.
        ''' </summary>
        Public Property ErrorText As String = ""
        Public Property ShadowDecoration As Object
        Public ReadOnly Property LookAndFeel As LookAndFeel.UserLookAndFeel
            Get
                Return _props.LookAndFeel
            End Get
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _props.ReadOnly
            End Get
            Set(value As Boolean)
                _props.ReadOnly = value
            End Set
        End Property

        Public Overridable Sub SelectAll()
            TryCast(Inner, TextBoxBase)?.SelectAll()
        End Sub
        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub
        Public Sub ForceInitialize()
            ApplyProperties()
        End Sub
        Public Sub BeginInit()
        End Sub
        Public Sub EndInit()
            ApplyProperties()
        End Sub
    End Class

    ''' <summary>A one-line text editor over a TextBox; a numeric mask makes EditValue a Decimal.</summary>
    Public Class TextEdit
        Inherits BaseEdit
        Private _userTyping As Boolean
        Public Sub New()
            Dim tb As New TextBox()
            SetInner(tb)
            AddHandler tb.TextChanged, AddressOf InnerTextChanged
            AddHandler tb.KeyPress, AddressOf MaskKeyPress
            AddHandler tb.Leave, Sub() UpdateDisplay()
            AddHandler tb.Enter, Sub()
                                     If Properties.AutoSelectAllOnFocus Then tb.SelectAll()
                                 End Sub
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property
        Protected ReadOnly Property TextBox As TextBox
            Get
                Return CType(Inner, TextBox)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(Inner, TextBox)
            If tb Is Nothing Then Return
            Dim p = Properties
            tb.ReadOnly = p.ReadOnly OrElse IsTextLocked()
            tb.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            tb.UseSystemPasswordChar = p.UseSystemPasswordChar
            tb.PasswordChar = p.PasswordChar
            tb.CharacterCasing = p.CharacterCasing
            If p.ReadOnly AndAlso Not p.AppearanceReadOnly.BackColor.IsEmpty Then tb.BackColor = p.AppearanceReadOnly.BackColor
        End Sub

        Protected Overridable Function IsTextLocked() As Boolean
            Return False
        End Function

        Private Sub MaskKeyPress(sender As Object, e As KeyPressEventArgs)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            Dim m = Properties.ActiveMask()
            If m.MaskType = MaskType.None Then Return
            Dim tb = TextBox
            Dim proposed = tb.Text.Substring(0, tb.SelectionStart) & e.KeyChar & tb.Text.Substring(tb.SelectionStart + tb.SelectionLength)
            If Not m.IsAcceptable(proposed) Then e.Handled = True
        End Sub

        Private Sub InnerTextChanged(sender As Object, e As EventArgs)
            If _userTyping Then Return
            _userTyping = True
            Try
                SetEditValue(ParseText(TextBox.Text), True)
            Finally
                _userTyping = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>The value typed text stands for.</summary>
        Protected Overridable Function ParseText(text As String) As Object
            Dim m = Properties.ActiveMask()
            If m.MaskType = MaskType.Numeric Then Return Properties.RaiseParse(m.Parse(text))
            Return Properties.RaiseParse(text)
        End Function

        ''' <summary>Text shown for the value: edit format while focused, display format otherwise.</summary>
        Protected Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim m = Properties.ActiveMask()
            If m.MaskType = MaskType.Numeric AndAlso Not String.IsNullOrEmpty(m.EditMask) AndAlso TypeOf value IsNot String Then
                Try
                    Return Convert.ToDecimal(value).ToString(m.EditMask)
                Catch ex As FormatException
                End Try
            End If
            If Not ContainsFocus AndAlso Properties.DisplayFormat.FormatType <> FormatType.None Then Return Properties.DisplayFormat.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function

        Protected Overrides Sub UpdateDisplay()
            If _userTyping OrElse Inner Is Nothing Then Return
            _userTyping = True
            Try
                Dim t = FormatValue(EditValue)
                If TextBox.Text <> t Then TextBox.Text = t
            Finally
                _userTyping = False
            End Try
        End Sub

        ''' <summary>
        ''' While the inner TextBox exists, this returns its text unchanged, so the
        ''' CustomDisplayText event that the base DisplayText raises never fires for a TextEdit or
        ''' any editor derived from it. DevExpress raises that event for these editors as well.
        ''' </summary>
        Public Overrides ReadOnly Property DisplayText As String
            Get
                Return If(Inner Is Nothing, MyBase.DisplayText, TextBox.Text)
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return If(Inner Is Nothing, "", TextBox.Text)
            End Get
            Set(value As String)
                If Inner Is Nothing Then Return
                TextBox.Text = If(value, "")
            End Set
        End Property

        Public Property SelectionStart As Integer
            Get
                Return TextBox.SelectionStart
            End Get
            Set(value As Integer)
                TextBox.SelectionStart = value
            End Set
        End Property
        Public Property SelectionLength As Integer
            Get
                Return TextBox.SelectionLength
            End Get
            Set(value As Integer)
                TextBox.SelectionLength = value
            End Set
        End Property
        Public Property SelectedText As String
            Get
                Return TextBox.SelectedText
            End Get
            Set(value As String)
                TextBox.SelectedText = value
            End Set
        End Property
        Public Sub Clear()
            TextBox.Clear()
        End Sub
        Public Sub DeselectAll()
            TextBox.DeselectAll()
        End Sub
        Public Sub Cut()
            TextBox.Cut()
        End Sub
        Public Sub Copy()
            TextBox.Copy()
        End Sub
        Public Sub Paste()
            TextBox.Paste()
        End Sub
        Public Sub [Select](start As Integer, length As Integer)
            TextBox.Select(start, length)
        End Sub
        Public Sub ScrollToCaret()
            TextBox.ScrollToCaret()
        End Sub
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            TextBox.Multiline = True
            TextBox.AcceptsReturn = True
            TextBox.ScrollBars = ScrollBars.Vertical
            TextBox.WordWrap = True
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(Inner, TextBox)
            If tb Is Nothing Then Return
            tb.ScrollBars = Properties.ScrollBars
            tb.WordWrap = Properties.WordWrap
            tb.AcceptsTab = Properties.AcceptsTab
        End Sub
        Public Sub AppendText(text As String)
            TextBox.AppendText(text)
        End Sub
        Public ReadOnly Property Lines As String()
            Get
                Return TextBox.Lines
            End Get
        End Property
    End Class

    ''' <summary>A text editor with buttons beside it; a click raises ButtonClick / ButtonPressed.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _buttonPanel As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            Controls.Add(_buttonPanel)
            _buttonPanel.SendToBack()
            Inner.BringToFront()
            RebuildButtons()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overrides Function IsTextLocked() As Boolean
            Return Properties.TextEditStyle <> TextEditStyles.Standard
        End Function
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If _buttonPanel Is Nothing Then Return
            RebuildButtons()
            If Inner IsNot Nothing Then
                Dim showText = ShowsText()
                Inner.Visible = showText
                _buttonPanel.Dock = If(showText, DockStyle.Right, DockStyle.Fill)
            End If
        End Sub

        ''' <summary>Whether the text shows beside the buttons (HideTextEditor: the buttons fill the editor).</summary>
        Protected Overridable Function ShowsText() As Boolean
            Return Properties.TextEditStyle <> TextEditStyles.HideTextEditor
        End Function

        ''' <summary>Buttons shown: the editor's own (SpinEdit) or those in Properties.Buttons.</summary>
        Protected Overridable Function ShownButtons() As IEnumerable(Of EditorButton)
            Return Properties.Buttons
        End Function

        Private _shown As New List(Of EditorButton)
        Private Sub RebuildButtons()
            If _buttonPanel Is Nothing Then Return
            Dim wanted = ShownButtons().Where(Function(b) b.Visible).ToList()
            If wanted.SequenceEqual(_shown) AndAlso _buttonPanel.Controls.Count = wanted.Count Then
                For i = 0 To wanted.Count - 1
                    _buttonPanel.Controls(i).Enabled = wanted(i).Enabled
                Next
                Return
            End If
            _shown = wanted
            _buttonPanel.Controls.Clear()
            For Each eb In wanted
                Dim b As New Button With {.Margin = Padding.Empty, .Tag = eb, .Enabled = eb.Enabled, .TabStop = False}
                Dim img = eb.ImageOptions?.Image
                Dim arrow = eb.ArrowDirection()
                If img IsNot Nothing Then
                    b.Image = img
                ElseIf arrow <> 0 Then
                    AddHandler b.Paint, Sub(s, pe) DrawArrow(pe.Graphics, b.ClientRectangle, arrow, b.Enabled)
                Else
                    b.Text = eb.GlyphText()
                End If
                b.Width = If(eb.Width > 0, eb.Width, If(eb.Caption <> "", TextRenderer.MeasureText(eb.Caption, Font).Width + 10, 20))
                b.Height = Math.Max(16, Height - 2)
                Dim captured = eb
                AddHandler b.Click, Sub() PerformClick(captured)
                _buttonPanel.Controls.Add(b)
            Next
        End Sub

        ''' <summary>A small filled triangle: up (1) or down (-1).</summary>
        Private Shared Sub DrawArrow(g As Graphics, r As Rectangle, direction As Integer, enabled As Boolean)
            Dim cx = r.Left + r.Width \ 2, cy = r.Top + r.Height \ 2
            Dim pts = If(direction > 0, {New Point(cx - 4, cy + 2), New Point(cx + 4, cy + 2), New Point(cx, cy - 2)},
                                        {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
            g.FillPolygon(If(enabled, SystemBrushes.ControlText, SystemBrushes.GrayText), pts)
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _buttonPanel Is Nothing Then Return
            For Each c As Control In _buttonPanel.Controls
                c.Height = Math.Max(16, Height - 2)
            Next
        End Sub

        ''' <summary>Acts as if the user clicked the button.</summary>
        Public Overridable Sub PerformClick(button As EditorButton)
            If Properties.ReadOnly AndAlso Not TypeOf Me Is PopupBaseEdit Then Return
            RaiseEvent ButtonPressed(Me, New ButtonPressedEventArgs(button))
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
            Properties.RaiseButtonClick(Me, button)
            If Properties.ButtonClickSource IsNot Nothing Then Properties.ButtonClickSource.RaiseButtonClick(Me, button)
            OnButtonClick(button)
        End Sub
        Protected Overridable Sub OnButtonClick(button As EditorButton)
        End Sub
    End Class

    ''' <summary>A button editor with a drop-down shown under it.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Private _drop As ToolStripDropDown
        Public Event QueryPopUp As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Private ReadOnly _defaultButtons As New List(Of EditorButton) From {New EditorButton(ButtonPredefines.Combo)}
        ''' <summary>With no buttons given, the editor shows its drop-down button.</summary>
        Protected Overrides Function ShownButtons() As IEnumerable(Of EditorButton)
            If Properties.Buttons.Count = 0 AndAlso _defaultButtons IsNot Nothing Then Return _defaultButtons
            Return Properties.Buttons
        End Function

        Protected Overrides Sub OnButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.Combo OrElse button.Kind = ButtonPredefines.DropDown Then
                If IsPopupOpen Then ClosePopup() Else ShowPopup()
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If (e.KeyCode = Keys.Down AndAlso e.Alt) OrElse e.KeyCode = Keys.F4 Then ShowPopup() : e.Handled = True
        End Sub

        ''' <summary>A click on text that cannot be typed opens the drop-down.</summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If TextBox.ReadOnly AndAlso Not Properties.ReadOnly AndAlso Not IsPopupOpen Then ShowPopup()
        End Sub

        ''' <summary>The control shown in the drop-down (Nothing: no drop-down).</summary>
        Protected Overridable Function CreatePopupControl() As Control
            Return Nothing
        End Function

        ''' <summary>The value the drop-down holds when it closes.</summary>
        Protected Overridable Function PopupValue() As Object
            Return EditValue
        End Function

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _drop IsNot Nothing AndAlso _drop.Visible
            End Get
        End Property

        Public Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled Then Return
            Dim q As New CancelEventArgs()
            RaiseEvent QueryPopUp(Me, q)
            If q.Cancel OrElse Not Properties.RaiseQueryPopUp(Me) Then Return
            Dim c = CreatePopupControl()
            If c Is Nothing Then Return
            _drop?.Dispose()
            _drop = New ToolStripDropDown With {.AutoSize = False, .Padding = Padding.Empty}
            Dim host As New ToolStripControlHost(c) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False}
            host.Size = c.Size
            _drop.Items.Add(host)
            _drop.Size = c.Size
            AddHandler _drop.Closed, Sub(s, e)
                                         If Not _closingByCode Then FinishPopup(False)
                                     End Sub
            RaiseEvent Popup(Me, EventArgs.Empty)
            Properties.RaisePopup(Me)
            _drop.Show(Me, New Point(0, Height))
            c.Focus()
        End Sub

        Private _closingByCode As Boolean
        Private Sub FinishPopup(accept As Boolean)
            Dim e As New CloseUpEventArgs(PopupValue()) With {.AcceptValue = accept}
            RaiseEvent CloseUp(Me, e)
            Properties.RaiseCloseUp(Me, e)
            If e.AcceptValue Then SetEditValue(e.Value, False) : IsModified = True
            RaiseEvent Closed(Me, New ClosedEventArgs With {.CloseMode = If(accept, PopupCloseMode.Normal, PopupCloseMode.Cancel)})
            Inner?.Focus()
        End Sub

        ''' <summary>Closes the drop-down taking its value.</summary>
        Public Sub ClosePopup()
            If Not IsPopupOpen Then Return
            _closingByCode = True
            Try
                _drop.Close()
            Finally
                _closingByCode = False
            End Try
            FinishPopup(True)
        End Sub

        Public Sub CancelPopup()
            If Not IsPopupOpen Then Return
            _closingByCode = True
            _drop.Close()
            _closingByCode = False
            FinishPopup(False)
        End Sub

    End Class

    ''' <summary>A text editor with a list of items in its drop-down.</summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Private _list As ListBox
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected Overridable Function ItemValue(item As Object) As Object
            Return item
        End Function
        Protected Overridable Function ItemText(item As Object) As String
            Return Convert.ToString(item)
        End Function

        Public Property SelectedIndex As Integer
            Get
                Dim items = Properties.Items
                For i = 0 To items.Count - 1
                    If ListSource.SameValue(ItemValue(items(i)), EditValue) Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = ItemValue(Properties.Items(value))
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i < 0, If(Properties.TextEditStyle = TextEditStyles.Standard, EditValue, Nothing), Properties.Items(i))
            End Get
            Set(value As Object)
                EditValue = If(value Is Nothing, Nothing, ItemValue(value))
            End Set
        End Property

        Private _lastIndex As Integer = -1
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me)
            End If
        End Sub

        Protected Overrides Function FormatValue(value As Object) As String
            Dim i = SelectedIndex
            If i >= 0 Then Return ItemText(Properties.Items(i))
            Return MyBase.FormatValue(value)
        End Function

        Protected Overrides Function CreatePopupControl() As Control
            _list = New ListBox With {.IntegralHeight = False, .BorderStyle = Windows.Forms.BorderStyle.FixedSingle, .Font = Font}
            For Each it In Properties.Items
                _list.Items.Add(ItemText(it))
            Next
            _list.SelectedIndex = SelectedIndex
            Dim rows = Math.Max(1, Math.Min(Properties.Items.Count, Properties.DropDownRows))
            _list.Size = New Size(Math.Max(Width, Properties.PopupWidth), rows * _list.ItemHeight + 4)
            AddHandler _list.MouseClick, Sub() ClosePopup()
            AddHandler _list.KeyDown, Sub(s, e)
                                          If e.KeyCode = Keys.Enter Then ClosePopup()
                                          If e.KeyCode = Keys.Escape Then CancelPopup()
                                      End Sub
            Return _list
        End Function

        Protected Overrides Function PopupValue() As Object
            If _list Is Nothing OrElse _list.SelectedIndex < 0 Then Return EditValue
            Return ItemValue(Properties.Items(_list.SelectedIndex))
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse IsPopupOpen OrElse Properties.Items.Count = 0 Then Return
            If e.KeyCode = Keys.Down Then SelectedIndex = Math.Min(Properties.Items.Count - 1, SelectedIndex + 1) : e.Handled = True
            If e.KeyCode = Keys.Up Then SelectedIndex = Math.Max(0, SelectedIndex - 1) : e.Handled = True
        End Sub

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Properties IsNot Nothing AndAlso Inner IsNot Nothing Then UpdateDisplay()
        End Sub

        ''' <summary>A pick-only combo (HideTextEditor) shows the chosen item's text, read-only.</summary>
        Protected Overrides Function ShowsText() As Boolean
            Return True
        End Function

        Private ReadOnly _comboButton As New EditorButton(ButtonPredefines.Combo)
        ''' <summary>Buttons added to the combo go beside its own drop-down button, which stays.</summary>
        Protected Overrides Function ShownButtons() As IEnumerable(Of EditorButton)
            Dim given = MyBase.ShownButtons()
            If _comboButton Is Nothing OrElse given.Any(Function(b) b.Kind = ButtonPredefines.Combo OrElse b.Kind = ButtonPredefines.DropDown) Then Return given
            Return {_comboButton}.Concat(given)
        End Function
    End Class

    ''' <summary>A combo whose items carry a value behind the shown text.</summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property
        Protected Overrides Function IsTextLocked() As Boolean
            Return True
        End Function
        Protected Overrides Function ItemValue(item As Object) As Object
            Dim i = TryCast(item, ImageComboBoxItem)
            Return If(i Is Nothing, item, i.Value)
        End Function
        Protected Overrides Function ItemText(item As Object) As String
            Dim i = TryCast(item, ImageComboBoxItem)
            Return If(i Is Nothing, Convert.ToString(item), i.Description)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Return EditValue
        End Function
    End Class

    ''' <summary>A combo of check boxes; EditValue is the checked values joined by the separator.</summary>
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit
        Private _list As CheckedListBox
        Private _items As List(Of CheckedListBoxItem)
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Protected Overrides Function IsTextLocked() As Boolean
            Return True
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Return EditValue
        End Function
        Private Function Sep() As String
            Return Properties.SeparatorChar & " "
        End Function
        Private Function CheckedValues() As List(Of String)
            Dim v = Convert.ToString(EditValue)
            Return v.Split(Properties.SeparatorChar).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            Dim vals = CheckedValues()
            Dim items = Properties.EffectiveItems()
            Return String.Join(Sep(), vals.Select(Function(v) If(items.FirstOrDefault(Function(i) Convert.ToString(i.Value) = v)?.ToString(), v)))
        End Function
        Protected Overrides Function CreatePopupControl() As Control
            _items = Properties.EffectiveItems()
            Dim vals = CheckedValues()
            _list = New CheckedListBox With {.CheckOnClick = True, .IntegralHeight = False, .Font = Font}
            For Each i In _items
                _list.Items.Add(i.ToString(), vals.Contains(Convert.ToString(i.Value)) OrElse (EditValue Is Nothing AndAlso i.Checked))
            Next
            AddHandler _list.ItemCheck, Sub(s, e) Properties.RaiseItemCheck(Me, e)
            _list.Size = New Size(Math.Max(Width, 150), Math.Min(Properties.DropDownRows, Math.Max(1, _items.Count)) * _list.ItemHeight + 8)
            Return _list
        End Function
        Protected Overrides Function PopupValue() As Object
            If _list Is Nothing Then Return EditValue
            Dim vals As New List(Of String)
            For i = 0 To _items.Count - 1
                If _list.GetItemChecked(i) Then vals.Add(Convert.ToString(_items(i).Value))
            Next
            Return String.Join(Sep(), vals)
        End Function
        Public Sub SetEditValue(value As Object)
            EditValue = value
        End Sub
    End Class

    ''' <summary>Lookup editor: EditValue is the ValueMember of a DataSource row, the box shows its DisplayMember;
    ''' the drop-down lists the rows in the Columns given.</summary>
    Public Class LookUpEditBase
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Protected Overrides Function ParseText(text As String) As Object
            Return EditValue
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            Return Properties.GetDisplayText(value)
        End Function
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Inner IsNot Nothing Then UpdateDisplay()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            AcceptTypedText()
            MyBase.OnLeave(e)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled OrElse IsPopupOpen Then Return
            Select Case e.KeyCode
                Case Keys.Enter
                    AcceptTypedText()
                Case Keys.Down, Keys.Up
                    Dim rows = Properties.GetRows()
                    If rows.Count = 0 Then Return
                    Dim i = Properties.GetIndexByKeyValue(EditValue) + If(e.KeyCode = Keys.Down, 1, -1)
                    ItemIndex = Math.Max(0, Math.Min(rows.Count - 1, i))
                    e.Handled = True
                Case Keys.Delete
                    If e.Control Then EditValue = Nothing : e.Handled = True
            End Select
        End Sub

        ''' <summary>Typed text picks the first row whose shown text starts with it.</summary>
        Private Sub AcceptTypedText()
            If Inner Is Nothing OrElse TextBox.ReadOnly Then Return
            Dim t = TextBox.Text
            If t = Properties.GetDisplayText(EditValue) Then Return
            If t = "" Then EditValue = Nothing : Return
            For Each r In Properties.GetRows()
                Dim shown = Convert.ToString(ListSource.GetValue(r, Properties.ShownMember))
                If shown.StartsWith(t, StringComparison.CurrentCultureIgnoreCase) Then
                    SetEditValue(ListSource.GetValue(r, Properties.KeyMember), False)
                    IsModified = True
                    Return
                End If
            Next
            Dim pv = Properties.RaiseProcessNewValue(Me, t)
            If pv.Handled Then EditValue = pv.DisplayValue Else UpdateDisplay()
        End Sub

        ''' <summary>Index of the current row in the data source.</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.GetIndexByKeyValue(EditValue)
            End Get
            Set(value As Integer)
                Dim rows = Properties.GetRows()
                If value < 0 OrElse value >= rows.Count Then
                    EditValue = Nothing
                Else
                    EditValue = ListSource.GetValue(rows(value), Properties.KeyMember)
                End If
            End Set
        End Property

        ''' <summary>The data source row of the current value.</summary>
        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function

        ''' <summary>A field of the current row.</summary>
        Public Function GetColumnValue(fieldName As String) As Object
            Dim r = GetSelectedDataRow()
            Return If(r Is Nothing, Nothing, ListSource.GetValue(r, fieldName))
        End Function

    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase
        Private _grid As ListView
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        Private Function ShownColumns() As List(Of LookUpColumnInfo)
            Dim cols = Properties.Columns.Where(Function(c) c.Visible).ToList()
            If cols.Count = 0 Then cols.Add(New LookUpColumnInfo(Properties.ShownMember, ""))
            Return cols
        End Function

        Protected Overrides Function CreatePopupControl() As Control
            _grid = New ListView With {.View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False, .Font = Font,
                                       .HeaderStyle = If(Properties.ShowHeader, ColumnHeaderStyle.Nonclickable, ColumnHeaderStyle.None)}
            Dim cols = ShownColumns()
            Dim total = 0
            For Each c In cols
                Dim w = Math.Max(60, c.Width * 2)
                total += w
                _grid.Columns.Add(If(c.Caption <> "", c.Caption, c.FieldName), w, If(c.Alignment = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
            Next
            Dim rows = Properties.GetRows()
            Dim fmt As New FormatInfo()
            For i = 0 To rows.Count - 1
                Dim values = cols.Select(Function(c)
                                             fmt.FormatType = c.FormatType : fmt.FormatString = c.FormatString
                                             Return fmt.GetDisplayText(ListSource.GetValue(rows(i), c.FieldName))
                                         End Function).ToArray()
                _grid.Items.Add(New ListViewItem(values) With {.Tag = i})
            Next
            Dim cur = Properties.GetIndexByKeyValue(EditValue)
            If cur >= 0 Then _grid.Items(cur).Selected = True : _grid.Items(cur).EnsureVisible()
            Dim rowsShown = Math.Max(1, Math.Min(rows.Count, Properties.DropDownRows))
            _grid.Size = New Size(Math.Max(Width, Math.Max(Properties.PopupWidth, Math.Min(total + 24, 800))), rowsShown * (Font.Height + 6) + If(Properties.ShowHeader, Font.Height + 10, 6))
            AddHandler _grid.MouseClick, Sub() ClosePopup()
            AddHandler _grid.KeyDown, Sub(s, e)
                                          If e.KeyCode = Keys.Enter Then ClosePopup()
                                          If e.KeyCode = Keys.Escape Then CancelPopup()
                                      End Sub
            Return _grid
        End Function

        Protected Overrides Function PopupValue() As Object
            If _grid Is Nothing OrElse _grid.SelectedItems.Count = 0 Then Return EditValue
            Dim i = CInt(_grid.SelectedItems(0).Tag)
            Return ListSource.GetValue(Properties.GetRows()(i), Properties.KeyMember)
        End Function
    End Class

    ''' <summary>A date editor: the text shows the date, the drop-down is a month calendar.</summary>
    Public Class DateEdit
        Inherits PopupBaseEdit
        Private _cal As MonthCalendar
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Protected Overrides Function ConvertValue(value As Object) As Object
            If TypeOf value Is String Then
                Dim d As DateTime
                If DateTime.TryParse(CStr(value), d) Then Return d
                If DateTime.TryParseExact(CStr(value), Properties.ShownFormat(), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) Then Return d
                Return Nothing
            End If
            Return value
        End Function

        Protected Overrides Function ParseText(text As String) As Object
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Dim d As DateTime
            If DateTime.TryParseExact(text, Properties.ShownFormat(), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) Then Return d
            If DateTime.TryParse(text, d) Then Return d
            Return EditValue
        End Function

        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToString(Properties.ShownFormat())
            Return ""
        End Function

        Public Property DateTime As DateTime
            Get
                Return If(TypeOf EditValue Is DateTime, DirectCast(EditValue, DateTime), DateTime.MinValue)
            End Get
            Set(value As DateTime)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function CreatePopupControl() As Control
            _cal = New MonthCalendar With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is DateTime Then _cal.SetDate(DateTime)
            If Properties.MinValue > DateTime.MinValue Then _cal.MinDate = Properties.MinValue
            If Properties.MaxValue > DateTime.MinValue Then _cal.MaxDate = Properties.MaxValue
            AddHandler _cal.DateSelected, Sub() ClosePopup()
            _cal.Size = _cal.PreferredSize
            Return _cal
        End Function

        Protected Overrides Function PopupValue() As Object
            If _cal Is Nothing Then Return EditValue
            Dim d = _cal.SelectionStart.Date
            If TypeOf EditValue Is DateTime Then d = d.Add(DirectCast(EditValue, DateTime).TimeOfDay)
            Return d
        End Function
    End Class

    ''' <summary>A time editor (text in the time format; Up/Down step the hour).</summary>
    Public Class TimeEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property
        Private Function Fmt() As String
            Dim m = Properties.ActiveMask()
            If Not String.IsNullOrEmpty(m.EditMask) AndAlso m.EditMask.Length > 1 Then Return m.EditMask
            If Not String.IsNullOrEmpty(Properties.DisplayFormat.FormatString) AndAlso Properties.DisplayFormat.FormatString.Length > 1 Then Return Properties.DisplayFormat.FormatString
            Return "HH:mm:ss"
        End Function
        Protected Overrides Function ConvertValue(value As Object) As Object
            If TypeOf value Is TimeSpan Then Return DateTime.Today.Add(DirectCast(value, TimeSpan))
            If TypeOf value Is String Then Return ParseText(CStr(value))
            Return value
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As DateTime
            If DateTime.TryParseExact(text, Fmt(), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) Then Return d
            If DateTime.TryParse(text, d) Then Return d
            Return EditValue
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToString(Fmt())
            Return ""
        End Function
        Public Property Time As DateTime
            Get
                Return If(TypeOf EditValue Is DateTime, DirectCast(EditValue, DateTime), DateTime.MinValue)
            End Get
            Set(value As DateTime)
                EditValue = value
            End Set
        End Property
        ''' <summary>
        ''' Up and Down always move the value by a whole hour in this stub, wherever the caret
        ''' stands. The DevExpress TimeEdit steps the part of the time (hours, minutes or seconds)
        ''' that holds the caret.
        ''' </summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Up Then Time = Time.AddHours(1) : e.Handled = True
            If e.KeyCode = Keys.Down Then Time = Time.AddHours(-1) : e.Handled = True
        End Sub
    End Class

    ''' <summary>A number editor with up/down buttons, Up/Down keys and the mouse wheel; EditValue is a Decimal.</summary>
    Public Class SpinEdit
        Inherits ButtonEdit
        Private ReadOnly _spin As New List(Of EditorButton) From {New EditorButton(ButtonPredefines.SpinUp), New EditorButton(ButtonPredefines.SpinDown)}
        Public Sub New()
            EditValue = 0D
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property
        Protected Overrides Function ShownButtons() As IEnumerable(Of EditorButton)
            Return If(_spin, New List(Of EditorButton))
        End Function
        Protected Overrides Function ConvertValue(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return value
            Dim d As Decimal
            If TypeOf value Is String Then
                If Not Decimal.TryParse(CStr(value), d) Then Return 0D
            Else
                Try
                    d = Convert.ToDecimal(value)
                Catch ex As Exception
                    Return 0D
                End Try
            End If
            Return Properties.CheckValue(d)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Decimal
            If String.IsNullOrWhiteSpace(text) Then Return 0D
            If Decimal.TryParse(text.Replace(" ", ""), d) Then Return d
            If Decimal.TryParse(text.Replace(",", "."), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            Return EditValue
        End Function
        Protected Overrides Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim m = Properties.ActiveMask()
            If m.MaskType = MaskType.Numeric AndAlso Not String.IsNullOrEmpty(m.EditMask) Then Return Convert.ToDecimal(value).ToString(m.EditMask)
            If Not ContainsFocus AndAlso Properties.DisplayFormat.FormatType <> FormatType.None AndAlso Properties.DisplayFormat.FormatString <> "" Then Return Properties.DisplayFormat.GetDisplayText(value)
            Return Convert.ToDecimal(value).ToString()
        End Function
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing OrElse TypeOf EditValue Is DBNull, 0D, Convert.ToDecimal(EditValue))
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
        Private Sub Spin(up As Boolean)
            If Properties.ReadOnly Then Return
            Value = Properties.CheckValue(Value + If(up, Properties.Increment, -Properties.Increment))
            IsModified = True
        End Sub
        Protected Overrides Sub OnButtonClick(button As EditorButton)
            If button.Kind = ButtonPredefines.SpinUp Then Spin(True)
            If button.Kind = ButtonPredefines.SpinDown Then Spin(False)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Up Then Spin(True) : e.Handled = True
            If e.KeyCode = Keys.Down Then Spin(False) : e.Handled = True
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            If e.KeyChar = "-"c OrElse ((e.KeyChar = "."c OrElse e.KeyChar = ","c) AndAlso Properties.IsFloatValue) Then Return
            e.Handled = True
        End Sub
        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Properties.AllowMouseWheel AndAlso ContainsFocus Then Spin(e.Delta > 0)
        End Sub
    End Class

    ''' <summary>A number editor (typed, no calculator pad); EditValue is a Decimal.</summary>
    Public Class CalcEdit
        Inherits PopupBaseEdit
        ''' <summary>
        ''' No drop-down control is created for this editor, so its drop-down button, F4 and
        ''' Alt+Down open nothing in this stub. The DevExpress CalcEdit opens a calculator pad
        ''' there.
        ''' </summary>
        Public Sub New()
            EditValue = 0D
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property
        Protected Overrides Function ConvertValue(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return value
            Dim d As Decimal
            If Decimal.TryParse(Convert.ToString(value), d) Then Return d
            Return 0D
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Decimal
            If String.IsNullOrWhiteSpace(text) Then Return 0D
            If Decimal.TryParse(text, d) Then Return d
            Return EditValue
        End Function
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing OrElse TypeOf EditValue Is DBNull, 0D, Convert.ToDecimal(EditValue))
            End Get
            Set(v As Decimal)
                EditValue = v
            End Set
        End Property
    End Class

    ''' <summary>A check box editor; EditValue follows ValueChecked / ValueUnchecked.</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Private _sync As Boolean
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Sub New()
            Dim cb As New CheckBox With {.AutoSize = False, .UseVisualStyleBackColor = True}
            SetInner(cb)
            AddHandler cb.CheckStateChanged, Sub()
                                                 If _sync Then Return
                                                 SetEditValue(If(cb.CheckState = CheckState.Checked, Properties.ValueChecked, If(cb.CheckState = CheckState.Indeterminate, Properties.ValueGrayed, Properties.ValueUnchecked)), True)
                                             End Sub
            EditValue = Properties.ValueUnchecked
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property
        Protected ReadOnly Property Box As CheckBox
            Get
                Return CType(Inner, CheckBox)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Inner Is Nothing Then Return
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
            Box.ThreeState = Properties.AllowGrayed
            If Properties.GlyphAlignment = HorzAlignment.Far Then Box.CheckAlign = ContentAlignment.MiddleRight
            If Properties.GlyphAlignment = HorzAlignment.Center Then Box.CheckAlign = ContentAlignment.MiddleCenter
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            _sync = True
            Try
                Box.CheckState = CheckStateOf(EditValue)
            Finally
                _sync = False
            End Try
        End Sub
        Private Function CheckStateOf(v As Object) As CheckState
            If Properties.AllowGrayed AndAlso (v Is Nothing OrElse TypeOf v Is DBNull OrElse ListSource.SameValue(v, Properties.ValueGrayed)) Then Return CheckState.Indeterminate
            Return If(Properties.IsChecked(v), CheckState.Checked, CheckState.Unchecked)
        End Function
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
            Properties.RaiseCheckedChanged(Me)
        End Sub
        Public Property Checked As Boolean
            Get
                Return Properties.IsChecked(EditValue)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return CheckStateOf(EditValue)
            End Get
            Set(value As CheckState)
                EditValue = If(value = CheckState.Checked, Properties.ValueChecked, If(value = CheckState.Indeterminate, Properties.ValueGrayed, Properties.ValueUnchecked))
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property
        Public Sub Toggle()
            Checked = Not Checked
        End Sub
    End Class

    ''' <summary>An on/off switch (a check box shown as a button with OnText / OffText).</summary>
    Public Class ToggleSwitch
        Inherits CheckEdit
        Public Event Toggled As EventHandler
        Public Sub New()
            Box.Appearance = Appearance.Button
            Box.TextAlign = ContentAlignment.MiddleCenter
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemToggleSwitch()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return CType(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Inner Is Nothing OrElse Properties Is Nothing Then Return
            Dim onText = If(TryCast(MyBase.Properties, RepositoryItemToggleSwitch)?.OnText, "On")
            Dim offText = If(TryCast(MyBase.Properties, RepositoryItemToggleSwitch)?.OffText, "Off")
            Box.Text = If(Properties.Caption <> "", Properties.Caption & " ", "") & If(IsOn, onText, offText)
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            ApplyProperties()
            RaiseEvent Toggled(Me, EventArgs.Empty)
        End Sub
        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property
    End Class

    ''' <summary>A group of radio buttons, one per item; EditValue is the chosen item's value.</summary>
    Public Class RadioGroup
        Inherits BaseEdit
        Private _sync As Boolean
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            SetInner(New TableLayoutPanel With {.AutoScroll = True})
            AddHandler Properties.Items.CollectionChanged, Sub() BuildButtons()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return CType(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property
        Private ReadOnly Property Table As TableLayoutPanel
            Get
                Return CType(Inner, TableLayoutPanel)
            End Get
        End Property
        Private Sub BuildButtons()
            Dim t = Table
            t.SuspendLayout()
            t.Controls.Clear()
            Dim items = Properties.Items
            Dim cols = If(Properties.Columns > 0, Properties.Columns, Math.Max(1, items.Count))
            t.ColumnCount = cols
            t.RowCount = Math.Max(1, CInt(Math.Ceiling(items.Count / cols)))
            t.ColumnStyles.Clear()
            For i = 0 To cols - 1
                t.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / cols))
            Next
            For i = 0 To items.Count - 1
                Dim idx = i
                Dim rb As New RadioButton With {.Text = items(i).Description, .Enabled = items(i).Enabled, .AutoSize = True, .Tag = i}
                AddHandler rb.CheckedChanged, Sub()
                                                  If _sync OrElse Not rb.Checked Then Return
                                                  SetEditValue(Properties.Items(idx).Value, True)
                                              End Sub
                t.Controls.Add(rb, i Mod cols, i \ cols)
            Next
            t.ResumeLayout()
            UpdateDisplay()
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            _sync = True
            Try
                Dim sel = SelectedIndex
                For Each rb In Table.Controls.OfType(Of RadioButton)()
                    rb.Checked = (CInt(rb.Tag) = sel)
                Next
            Finally
                _sync = False
            End Try
        End Sub
        Private _last As Integer = -1
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _last Then
                _last = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me)
            End If
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property
    End Class

    ''' <summary>A picture editor (PictureBox); EditValue is the image, or its bytes when bound to a byte column.</summary>
    Public Class PictureEdit
        Inherits BaseEdit
        Private ReadOnly _menu As New ContextMenuStrip()
        Public Event ImageChanged As EventHandler
        Public Sub New()
            Dim pb As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
            SetInner(pb)
            _menu.Items.Add("Load...", Nothing, Sub() LoadImage())
            _menu.Items.Add("Cut", Nothing, Sub() CutImage())
            _menu.Items.Add("Copy", Nothing, Sub() CopyImage())
            _menu.Items.Add("Paste", Nothing, Sub() PasteImage())
            _menu.Items.Add("Save...", Nothing, Sub() SaveImage())
            pb.ContextMenuStrip = _menu
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property
        Private ReadOnly Property Box As PictureBox
            Get
                Return CType(Inner, PictureBox)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Inner Is Nothing Then Return
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : Box.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Clip : Box.SizeMode = PictureBoxSizeMode.CenterImage
                Case Else : Box.SizeMode = PictureBoxSizeMode.Zoom
            End Select
            _menu.Enabled = Properties.ShowMenu
            If Not Properties.Appearance.BackColor.IsEmpty Then Box.BackColor = Properties.Appearance.BackColor
        End Sub
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Box.Image = ToImage(EditValue)
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ImageChanged(Me, EventArgs.Empty)
        End Sub
        Private Shared Function ToImage(v As Object) As Image
            If TypeOf v Is Image Then Return DirectCast(v, Image)
            Dim bytes = TryCast(v, Byte())
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                Try
                    Return Image.FromStream(New IO.MemoryStream(bytes))
                Catch ex As ArgumentException
                    Return Nothing
                End Try
            End If
            Return Nothing
        End Function
        ''' <summary>Stores an image as the editor holds values: bytes when bound to bytes or asked to, else the image.</summary>
        Private Function StoreValue(img As Image) As Object
            If img Is Nothing Then Return Nothing
            If Properties.PictureStoreMode = PictureStoreMode.ByteArray OrElse TypeOf EditValue Is Byte() Then
                Using ms As New IO.MemoryStream()
                    img.Save(ms, Imaging.ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End If
            Return img
        End Function
        Public Property Image As Image
            Get
                Return ToImage(EditValue)
            End Get
            Set(value As Image)
                EditValue = StoreValue(value)
            End Set
        End Property
        Public Sub LoadImage()
            Using dlg As New OpenFileDialog With {.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif|All files|*.*"}
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    Using fs = IO.File.OpenRead(dlg.FileName)
                        SetEditValue(StoreValue(New Bitmap(Image.FromStream(fs))), False)
                        IsModified = True
                    End Using
                End If
            End Using
        End Sub
        Public Sub SaveImage()
            If Image Is Nothing Then Return
            Using dlg As New SaveFileDialog With {.Filter = "PNG|*.png|JPEG|*.jpg"}
                If dlg.ShowDialog(Me) = DialogResult.OK Then Image.Save(dlg.FileName)
            End Using
        End Sub
        Public Sub CutImage()
            CopyImage()
            EditValue = Nothing
        End Sub
        Public Sub CopyImage()
            If Image IsNot Nothing Then Clipboard.SetImage(Image)
        End Sub
        Public Sub PasteImage()
            If Clipboard.ContainsImage() Then EditValue = StoreValue(Clipboard.GetImage())
        End Sub
        ''' <summary>No camera is reached here: the user picks a picture file instead.</summary>
        Public Sub ShowTakePictureDialog()
            LoadImage()
        End Sub
    End Class

    ''' <summary>A progress bar (ProgressBar); Position is the value.</summary>
    Public Class ProgressBarControl
        Inherits BaseEdit
        Public Sub New()
            SetInner(New ProgressBar())
            EditValue = 0
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property
        Private ReadOnly Property Bar As ProgressBar
            Get
                Return CType(Inner, ProgressBar)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Inner Is Nothing Then Return
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum)
            Bar.Maximum = Math.Max(Properties.Minimum, Properties.Maximum)
            Bar.Step = Properties.Step
            UpdateDisplay()
        End Sub
        Protected Overrides Function ConvertValue(value As Object) As Object
            Dim i As Integer
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse Not Integer.TryParse(Convert.ToString(value), i) Then
                Dim d As Double
                If Double.TryParse(Convert.ToString(value), d) Then Return CInt(d)
                Return 0
            End If
            Return i
        End Function
        Protected Overrides Sub UpdateDisplay()
            If Inner Is Nothing Then Return
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Position))
        End Sub
        Public Property Position As Integer
            Get
                Return If(EditValue Is Nothing, 0, CInt(EditValue))
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property
        Public Sub Increment(value As Integer)
            Position = Math.Min(Properties.Maximum, Position + value)
        End Sub
    End Class

    ''' <summary>A progress bar that runs without end (marquee) while shown.</summary>
    Public Class MarqueeProgressBarControl
        Inherits BaseEdit
        Public Sub New()
            SetInner(New ProgressBar With {.Style = ProgressBarStyle.Marquee, .MarqueeAnimationSpeed = 100})
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMarqueeProgressBar()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return CType(MyBase.Properties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim pb = TryCast(Inner, ProgressBar)
            If pb Is Nothing OrElse Properties Is Nothing Then Return
            pb.MarqueeAnimationSpeed = If(Properties.Paused, 0, Math.Max(1, Properties.MarqueeAnimationSpeed))
        End Sub
    End Class

End Namespace
