''' <summary>
''' Static holder with a private constructor; the active provider is held as five boolean user
''' settings, one per provider.
''' </summary>
Friend NotInheritable Class FiscalRegisterSettings
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Checks the flags in a fixed order and returns the first one that is true. If several are
    ''' set, CashPOS wins over WizarPOS, and so on down to NBA. With none true the result is None.
    ''' </summary>
    Public Shared Function CurrentProvider() As FiscalRegisterProvider
        If SettingBool("cashpos") Then Return FiscalRegisterProvider.CashPOS
        If SettingBool("wizarpos") Then Return FiscalRegisterProvider.WizarPOS
        If SettingBool("datapay") Then Return FiscalRegisterProvider.DataPay
        If SettingBool("omnitech") Then Return FiscalRegisterProvider.Omnitech
        If SettingBool("nba") Then Return FiscalRegisterProvider.NBA
        Return FiscalRegisterProvider.None
    End Function

    Public Shared Function IsFiscalRegisterEnabled() As Boolean
        Return CurrentProvider() <> FiscalRegisterProvider.None
    End Function

    ''' <summary>
    ''' An argument of None means "use the current provider", so None can never be named directly.
    ''' If the current provider is also None, the result is "Normal".
    ''' </summary>
    Public Shared Function ProviderName(Optional provider As FiscalRegisterProvider = FiscalRegisterProvider.None) As String
        If provider = FiscalRegisterProvider.None Then provider = CurrentProvider()
        Select Case provider
            Case FiscalRegisterProvider.CashPOS : Return "CashPOS"
            Case FiscalRegisterProvider.WizarPOS : Return "WizarPOS"
            Case FiscalRegisterProvider.DataPay : Return "DataPay"
            Case FiscalRegisterProvider.Omnitech : Return "Omnitech"
            Case FiscalRegisterProvider.NBA : Return "NBA"
            Case Else : Return "Normal"
        End Select
    End Function

    ''' <summary>
    ''' Writes all five flags so that at most one stays true, and passing None clears them all. With
    ''' save False the change stays in memory until a later My.Settings.Save.
    ''' </summary>
    Public Shared Sub SetCurrentProvider(provider As FiscalRegisterProvider, Optional save As Boolean = True)
        My.Settings.cashpos = provider = FiscalRegisterProvider.CashPOS
        My.Settings.wizarpos = provider = FiscalRegisterProvider.WizarPOS
        My.Settings.datapay = provider = FiscalRegisterProvider.DataPay
        My.Settings.omnitech = provider = FiscalRegisterProvider.Omnitech
        My.Settings.nba = provider = FiscalRegisterProvider.NBA
        If save Then My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Any exception from reading or converting the setting counts as false instead of propagating,
    ''' so CurrentProvider never throws on a bad setting.
    ''' </summary>
    Private Shared Function SettingBool(settingName As String) As Boolean
        Try
            Return Convert.ToBoolean(My.Settings(settingName))
        Catch
            Return False
        End Try
    End Function
End Class

''' <summary>
''' Connection data for one provider, stored as JSON by FiscalRegisterProfileStore. The properties
''' are plain strings with no validation.
''' </summary>
Friend Class FiscalRegisterProfile
    Public Property Endpoint As String
    Public Property Port As String
    Public Property UserName As String
    Public Property PasswordKey As String
    Public Property FactoryNumber As String
    Public Property UseLegacyPaymentFields As Boolean
End Class
