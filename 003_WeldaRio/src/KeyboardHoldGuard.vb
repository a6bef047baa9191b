Option Strict On
Option Explicit On

Imports System.Diagnostics
Imports System.Windows.Forms

''' <summary>
''' A message filter for the thread's key messages. It records when each key went down, and a UI
''' timer checks how long it has been held. Once a key passes the threshold, a warning is shown and
''' that key's further key-downs are swallowed until it is released. Start and Stop manage one
''' shared instance.
''' </summary>
Public NotInheritable Class KeyboardHoldGuard
    Implements IMessageFilter

    ''' <summary>
    ''' DownAt is the Stopwatch timestamp of the first key-down. Warned stops the same hold from
    ''' warning twice.
    ''' </summary>
    Private Class KeyState
        Public DownAt As Long
        Public Warned As Boolean
    End Class

    Private Shared _instance As KeyboardHoldGuard
    Private Shared _started As Boolean

    Private ReadOnly _states As New Dictionary(Of Keys, KeyState)()
    ''' <summary>
    ''' Keys whose key-downs are swallowed. An entry stays until that key's key-up arrives.
    ''' </summary>
    Private ReadOnly _suppressed As New HashSet(Of Keys)()
    ''' <summary>
    ''' A Windows Forms timer, so Tick runs on the UI thread alongside PreFilterMessage and the
    ''' shared collections need no locking.
    ''' </summary>
    Private ReadOnly _timer As New Timer()
    Private _thresholdTicks As Long
    Private _warningActive As Boolean

    Private Sub New(holdSeconds As Integer)
        ' The threshold is in Stopwatch ticks. For example, 5 seconds at a frequency of 10,000,000
        ' ticks per second is 50,000,000.
        _thresholdTicks = holdSeconds * Stopwatch.Frequency
        _timer.Interval = 500
        AddHandler _timer.Tick, AddressOf Timer_Tick
    End Sub

    Public Shared Sub Start(Optional holdSeconds As Integer = 5)
        ' Repeated Start calls are ignored, so the holdSeconds of the first call stays in effect
        ' until Stop.
        If _started Then Exit Sub
        _instance = New KeyboardHoldGuard(holdSeconds)
        Application.AddMessageFilter(_instance)
        AddHandler Application.ApplicationExit, AddressOf OnAppExit
        _instance._timer.Start()
        _started = True
    End Sub

    ''' <summary>
    ''' Detaches the filter and forgets all key state. A later Start builds a fresh instance.
    ''' </summary>
    Public Shared Sub [Stop]()
        If Not _started Then Exit Sub
        Try
            RemoveHandler Application.ApplicationExit, AddressOf OnAppExit
        Catch
        End Try
        If _instance IsNot Nothing Then
            _instance._timer.Stop()
            Application.RemoveMessageFilter(_instance)
            _instance._states.Clear()
            _instance._suppressed.Clear()
        End If
        _instance = Nothing
        _started = False
    End Sub

    Private Shared Sub OnAppExit(sender As Object, e As EventArgs)
        [Stop]()
    End Sub

    Private Const WM_KEYDOWN As Integer = &H100
    Private Const WM_KEYUP As Integer = &H101
    Private Const WM_SYSKEYDOWN As Integer = &H104
    Private Const WM_SYSKEYUP As Integer = &H105

    Private Declare Function GetAsyncKeyState Lib "user32" (vKey As Integer) As Short

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Select Case m.Msg
            Case WM_KEYDOWN, WM_KEYUP, WM_SYSKEYDOWN, WM_SYSKEYUP
            Case Else
                Return False
        End Select

        ' The low word of wParam is the virtual-key code, which matches the Keys values for plain
        ' keys.
        Dim k As Keys = CType(m.WParam.ToInt32() And &HFFFF, Keys)

        If m.Msg = WM_KEYDOWN OrElse m.Msg = WM_SYSKEYDOWN Then
            ' Returning True removes the message. Auto-repeated key-downs of a warned key, and all
            ' key-downs while a warning is open, never reach the controls.
            If _warningActive OrElse _suppressed.Contains(k) Then Return True
            ' Only the first key-down sets DownAt. Auto-repeat key-downs keep the original time,
            ' so the hold is measured from the initial press.
            If Not _states.ContainsKey(k) Then
                _states(k) = New KeyState() With {
                    .DownAt = Stopwatch.GetTimestamp(),
                    .Warned = False
                }
            End If
        ElseIf m.Msg = WM_KEYUP OrElse m.Msg = WM_SYSKEYUP Then
            ' Key-ups are always passed through and clear both the tracking and the suppression,
            ' so releasing the key restores it at once.
            If _states.ContainsKey(k) Then _states.Remove(k)
            If _suppressed.Contains(k) Then _suppressed.Remove(k)
        End If

        Return False
    End Function

    Private Sub Timer_Tick(sender As Object, e As EventArgs)
        If _warningActive Then Exit Sub
        If _states.Count = 0 Then Exit Sub

        Dim now As Long = Stopwatch.GetTimestamp()
        ' The loop runs over a copy, so _states may change during it without breaking the
        ' enumeration. Key messages handled while the warning is shown are one way it can change.
        For Each kv In New List(Of KeyValuePair(Of Keys, KeyState))(_states)
            Dim k As Keys = kv.Key
            Dim st As KeyState = kv.Value
            ' A key released while another window had focus sends no key-up here, so its entry
            ' is dropped once the key is no longer physically down.
            If GetAsyncKeyState(CInt(k)) >= 0 Then
                _states.Remove(k)
                _suppressed.Remove(k)
                Continue For
            End If
            If st.Warned Then Continue For

            Dim held As Long = now - st.DownAt
            If held >= _thresholdTicks Then
                st.Warned = True
                _suppressed.Add(k)
                ' The flag is set around the Show call. For as long as that call runs,
                ' PreFilterMessage drops every key-down and further ticks return early.
                _warningActive = True

                Dim msg As String = BuildAzerbaijaniMessage(k)

                CustomMessageError.Show(msg)

                _warningActive = False
            End If
        Next
    End Sub

    Private Shared Function BuildAzerbaijaniMessage(key As Keys) As String
        Dim name As String = FriendlyKeyName(key)
        Return $"Klaviaturanızda ""{name}"" düyməsi 5 saniyədən çox basılı qalır." &
               Environment.NewLine & "Çox güman ki, düymə ilişib." &
               Environment.NewLine & "Zəhmət olmasa həmin düyməni buraxın. Lazımdırsa klaviaturanı ayırıb yenidən qoşun."
    End Function

    ''' <summary>
    ''' Keys not listed here fall back to the enum name.
    ''' </summary>
    Private Shared Function FriendlyKeyName(k As Keys) As String
        Select Case k
            Case Keys.Enter : Return "Enter"
            Case Keys.Space : Return "Boşluq (Space)"
            Case Keys.Back : Return "Backspace"
            Case Keys.Tab : Return "Tab"
            Case Keys.Escape : Return "Esc"
            Case Keys.Delete : Return "Delete"
            Case Keys.Insert : Return "Insert"
            Case Keys.Home : Return "Home"
            Case Keys.End : Return "End"
            Case Keys.PageUp : Return "Page Up"
            Case Keys.PageDown : Return "Page Down"
            Case Keys.Up : Return "Yuxarı ox"
            Case Keys.Down : Return "Aşağı ox"
            Case Keys.Left : Return "Sol ox"
            Case Keys.Right : Return "Sağ ox"
            Case Keys.LShiftKey, Keys.RShiftKey : Return "Shift"
            Case Keys.LControlKey, Keys.RControlKey : Return "Ctrl"
            Case Keys.LMenu, Keys.RMenu : Return "Alt"
            Case Else : Return k.ToString()
        End Select
    End Function

End Class
