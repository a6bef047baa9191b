''' <summary>
''' A shared-only service: every read and write passes through the Normalize helpers below. Callers
''' therefore always get one of the constants declared here, never stored text with other casing or
''' spacing.
''' </summary>
Public NotInheritable Class PerakendeSatisInteractionSettingsService

    ''' <summary>
    ''' Shortcut ids are compared case-insensitively everywhere. NormalizeShortcutId also collapses
    ''' any blank or unknown id to "None", so this value doubles as the "no shortcut" result.
    ''' </summary>
    Public Const ShortcutNone As String = "None"
    Public Const ShortcutSpace As String = "Space"
    Public Const ShortcutF12 As String = "F12"
    Public Const ShortcutEnter As String = "Enter"
    Public Const ShortcutControlEnter As String = "Ctrl+Enter"
    Public Const ShortcutF11 As String = "F11"

    ''' <summary>
    ''' NormalizePolicy maps anything other than Confirm or Disabled, including Nothing, to Legacy.
    ''' </summary>
    Public Const PolicyLegacy As String = "Legacy"
    Public Const PolicyConfirm As String = "Confirm"
    Public Const PolicyDisabled As String = "Disabled"

    ''' <summary>
    ''' The private constructor blocks instantiation, since every member is Shared.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Builds a new object on each call, so a caller can change it without affecting later
    ''' defaults. LoadFrom and Save use these values as per-field fallbacks.
    ''' </summary>
    Public Shared Function LegacyDefaults() As PerakendeSatisInteractionSettings
        Return New PerakendeSatisInteractionSettings() With {
            .CashPaymentShortcut = ShortcutSpace,
            .ReceiptPaymentShortcut = ShortcutSpace,
            .ReceiptlessPaymentShortcut = ShortcutEnter,
            .ReceiptlessSalePolicy = PolicyLegacy
        }
    End Function

    Public Shared Function Load() As PerakendeSatisInteractionSettings
        Return LoadFrom(My.Settings)
    End Function

    ''' <summary>
    ''' Blank and unknown values are handled differently. A blank cash value loads as "Space" (the
    ''' default). A stored "F11" is a known id but is not in MainCashShortcutOptions, so it also
    ''' falls back to "Space". Unrecognised text such as "xyz" normalises to "None", which every
    ''' list contains, so that shortcut loads as switched off.
    ''' </summary>
    Friend Shared Function LoadFrom(settings As My.MySettings) As PerakendeSatisInteractionSettings
        If settings Is Nothing Then Throw New ArgumentNullException(NameOf(settings))

        Dim defaults = LegacyDefaults()
        Return New PerakendeSatisInteractionSettings() With {
            .CashPaymentShortcut = NormalizeShortcut(settings.perakendeCashPaymentShortcut, MainCashShortcutOptions(), defaults.CashPaymentShortcut),
            .ReceiptPaymentShortcut = NormalizeShortcut(settings.perakendeReceiptPaymentShortcut, ReceiptShortcutOptions(), defaults.ReceiptPaymentShortcut),
            .ReceiptlessPaymentShortcut = NormalizeShortcut(settings.perakendeReceiptlessPaymentShortcut, ReceiptlessShortcutOptions(), defaults.ReceiptlessPaymentShortcut),
            .ReceiptlessSalePolicy = NormalizePolicy(settings.perakendeReceiptlessSalePolicy)
        }
    End Function

    ''' <summary>
    ''' Applies the same normalisation as LoadFrom, so a saved value reloads unchanged. When
    ''' persistImmediately is False, only the in-memory My.Settings values change until
    ''' My.Settings.Save is called later.
    ''' </summary>
    Public Shared Sub Save(settings As PerakendeSatisInteractionSettings, Optional persistImmediately As Boolean = True)
        If settings Is Nothing Then Throw New ArgumentNullException(NameOf(settings))

        Dim defaults = LegacyDefaults()
        My.Settings.perakendeCashPaymentShortcut = NormalizeShortcut(settings.CashPaymentShortcut, MainCashShortcutOptions(), defaults.CashPaymentShortcut)
        My.Settings.perakendeReceiptPaymentShortcut = NormalizeShortcut(settings.ReceiptPaymentShortcut, ReceiptShortcutOptions(), defaults.ReceiptPaymentShortcut)
        My.Settings.perakendeReceiptlessPaymentShortcut = NormalizeShortcut(settings.ReceiptlessPaymentShortcut, ReceiptlessShortcutOptions(), defaults.ReceiptlessPaymentShortcut)
        My.Settings.perakendeReceiptlessSalePolicy = NormalizePolicy(settings.ReceiptlessSalePolicy)

        If persistImmediately Then
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' A new list is built on each call, so callers may bind to it or modify it freely. The Id
    ''' values also serve as the allowed set that NormalizeShortcut checks for this field, so adding
    ''' an entry here is what lets a new id load and save for it.
    ''' </summary>
    Public Shared Function MainCashShortcutOptions() As List(Of PerakendeSettingOption)
        Return New List(Of PerakendeSettingOption) From {
            New PerakendeSettingOption(ShortcutSpace, "Space (mövcud davranış)"),
            New PerakendeSettingOption(ShortcutF12, ShortcutF12),
            New PerakendeSettingOption(ShortcutNone, "Qısayol bağlıdır (yalnız düymə)")
        }
    End Function

    Public Shared Function ReceiptShortcutOptions() As List(Of PerakendeSettingOption)
        Return New List(Of PerakendeSettingOption) From {
            New PerakendeSettingOption(ShortcutSpace, "Space (mövcud davranış)"),
            New PerakendeSettingOption(ShortcutF12, ShortcutF12),
            New PerakendeSettingOption(ShortcutNone, "Qısayol bağlıdır (yalnız düymə)")
        }
    End Function

    ''' <summary>
    ''' Apart from None, these ids do not overlap the cash and receipt lists. So through these lists
    ''' the receiptless shortcut can never share a key with those two, although cash and receipt can
    ''' share Space or F12 with each other.
    ''' </summary>
    Public Shared Function ReceiptlessShortcutOptions() As List(Of PerakendeSettingOption)
        Return New List(Of PerakendeSettingOption) From {
            New PerakendeSettingOption(ShortcutEnter, "Enter (mövcud davranış)"),
            New PerakendeSettingOption(ShortcutControlEnter, "Ctrl + Enter"),
            New PerakendeSettingOption(ShortcutF11, ShortcutF11),
            New PerakendeSettingOption(ShortcutNone, "Qısayol bağlıdır (yalnız düymə)")
        }
    End Function

    Public Shared Function ReceiptlessPolicyOptions() As List(Of PerakendeSettingOption)
        Return New List(Of PerakendeSettingOption) From {
            New PerakendeSettingOption(PolicyLegacy, "Açıq, təsdiqsiz (mövcud davranış)"),
            New PerakendeSettingOption(PolicyConfirm, "Açıq, əlavə təsdiq soruşulsun"),
            New PerakendeSettingOption(PolicyDisabled, "Tam bağlı")
        }
    End Function

    ''' <summary>
    ''' The modifiers must match exactly. Space with Shift held returns False, and Ctrl+Shift+Enter
    ''' does not match Ctrl+Enter. "None", blank and unknown ids match no key, which is how a
    ''' switched-off shortcut behaves. The id is not checked against any field's option list.
    ''' </summary>
    Public Shared Function Matches(shortcutId As String, e As KeyEventArgs) As Boolean
        If e Is Nothing Then Return False

        Select Case NormalizeShortcutId(shortcutId)
            Case ShortcutSpace
                Return e.KeyCode = Keys.Space AndAlso e.Modifiers = Keys.None
            Case ShortcutF12
                Return e.KeyCode = Keys.F12 AndAlso e.Modifiers = Keys.None
            Case ShortcutEnter
                Return e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None
            Case ShortcutControlEnter
                Return e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.Control
            Case ShortcutF11
                Return e.KeyCode = Keys.F11 AndAlso e.Modifiers = Keys.None
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' "None", blank and unknown ids all produce the no-shortcut label.
    ''' </summary>
    Public Shared Function ShortcutDisplayName(shortcutId As String) As String
        Select Case NormalizeShortcutId(shortcutId)
            Case ShortcutSpace
                Return "SPACE"
            Case ShortcutF12
                Return ShortcutF12
            Case ShortcutEnter
                Return "ENTER"
            Case ShortcutControlEnter
                Return "CTRL+ENTER"
            Case ShortcutF11
                Return ShortcutF11
            Case Else
                Return "QISAYOL YOXDUR"
        End Select
    End Function

    ''' <summary>
    ''' Nothing counts as disabled. RequiresReceiptlessConfirmation treats Nothing as not needing
    ''' confirmation. The match ignores case but does not trim, so " Disabled" with a leading space
    ''' is not disabled.
    ''' </summary>
    Public Shared Function IsReceiptlessDisabled(settings As PerakendeSatisInteractionSettings) As Boolean
        Return settings Is Nothing OrElse String.Equals(settings.ReceiptlessSalePolicy, PolicyDisabled, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Shared Function RequiresReceiptlessConfirmation(settings As PerakendeSatisInteractionSettings) As Boolean
        Return settings IsNot Nothing AndAlso String.Equals(settings.ReceiptlessSalePolicy, PolicyConfirm, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Nothing is described as the legacy defaults. Shortcut fields go through NormalizeShortcutId
    ''' only, not the per-field lists, so "F11" in the cash field appears here as F11 even though
    ''' LoadFrom would turn it into Space. The defaults give "CashShortcut=Space;
    ''' ReceiptShortcut=Space; ReceiptlessShortcut=Enter; ReceiptlessPolicy=Legacy;
    ''' Storage=My.Settings".
    ''' </summary>
    Public Shared Function Describe(settings As PerakendeSatisInteractionSettings) As String
        If settings Is Nothing Then settings = LegacyDefaults()

        Dim builder As New System.Text.StringBuilder()
        builder.Append("CashShortcut=").Append(NormalizeShortcutId(settings.CashPaymentShortcut))
        builder.Append("; ReceiptShortcut=").Append(NormalizeShortcutId(settings.ReceiptPaymentShortcut))
        builder.Append("; ReceiptlessShortcut=").Append(NormalizeShortcutId(settings.ReceiptlessPaymentShortcut))
        builder.Append("; ReceiptlessPolicy=").Append(NormalizePolicy(settings.ReceiptlessSalePolicy))
        builder.Append("; Storage=My.Settings")
        Return builder.ToString()
    End Function

    ''' <summary>
    ''' Works in two steps: first canonicalise the id, then accept it only if the field's options
    ''' list it. Otherwise the fallback is returned. Blank input skips both steps and returns the
    ''' fallback directly.
    ''' </summary>
    Private Shared Function NormalizeShortcut(value As String, options As IEnumerable(Of PerakendeSettingOption), fallback As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return fallback

        Dim normalized = NormalizeShortcutId(value)
        For Each [option] In options
            If String.Equals([option].Id, normalized, StringComparison.OrdinalIgnoreCase) Then
                ' Returns the option's own Id so the stored casing always equals the constant.
                Return [option].Id
            End If
        Next

        Return fallback
    End Function

    ''' <summary>
    ''' Trims before comparing, so " f12 " becomes "F12".
    ''' </summary>
    Private Shared Function NormalizeShortcutId(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return ShortcutNone

        Dim normalized = value.Trim()
        If normalized.Equals(ShortcutSpace, StringComparison.OrdinalIgnoreCase) Then Return ShortcutSpace
        If normalized.Equals(ShortcutF12, StringComparison.OrdinalIgnoreCase) Then Return ShortcutF12
        If normalized.Equals(ShortcutEnter, StringComparison.OrdinalIgnoreCase) Then Return ShortcutEnter
        If normalized.Equals(ShortcutControlEnter, StringComparison.OrdinalIgnoreCase) Then Return ShortcutControlEnter
        If normalized.Equals(ShortcutF11, StringComparison.OrdinalIgnoreCase) Then Return ShortcutF11

        Return ShortcutNone
    End Function

    ''' <summary>
    ''' Unlike NormalizeShortcutId, this does not trim, so " Confirm" with a leading space becomes
    ''' Legacy. String.Equals returns False for Nothing, so Nothing also ends as Legacy.
    ''' </summary>
    Private Shared Function NormalizePolicy(value As String) As String
        If String.Equals(value, PolicyConfirm, StringComparison.OrdinalIgnoreCase) Then Return PolicyConfirm
        If String.Equals(value, PolicyDisabled, StringComparison.OrdinalIgnoreCase) Then Return PolicyDisabled
        Return PolicyLegacy
    End Function

End Class
