Imports System.IO.Ports
Imports System.Net
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.Management
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Collections.Concurrent
Imports System.Net.Mail
Imports DbProcesses.DbConnectionData
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports DbProcesses
Imports System.Drawing
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Makes WizarPOS exclusive: checking it clears the other provider boxes. The guard is raised
    ''' first so the CheckedChanged events fired by those clears return immediately, leaving a
    ''' single SwitchFiscalProviderFromUi call here. Unchecking it changes no other box, so the
    ''' switch then sees no provider selected. On an exception the guard is lowered so later clicks
    ''' still work, and the error is logged.
    ''' </summary>
    Private Sub CheckEdit11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit11.CheckedChanged
        Try
            If _loadingFiscalProvider OrElse _switchingFiscalProvider Then Return
            _switchingFiscalProvider = True
            If CheckEdit11.Checked Then
                CheckEdit10.Checked = False
                If CheckEditDataPay IsNot Nothing Then CheckEditDataPay.Checked = False
                If CheckEditOmnitech IsNot Nothing Then CheckEditOmnitech.Checked = False
                If CheckEditNba IsNot Nothing Then CheckEditNba.Checked = False
            End If
            _switchingFiscalProvider = False
            SwitchFiscalProviderFromUi()
        Catch ex As Exception
            _switchingFiscalProvider = False
            PerakendeSatisLogger.Write(ex, "WizarPOS provayder seçimi dəyişdirilə bilmədi.", "CheckEdit11_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive pattern as the WizarPOS handler, applied to DataPay; it also clears
    ''' CheckEdit10, which SelectedFiscalProvider maps to CashPOS.
    ''' </summary>
    Private Sub CheckEditDataPay_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditDataPay.CheckedChanged
        Try
            If _loadingFiscalProvider OrElse _switchingFiscalProvider Then Return
            _switchingFiscalProvider = True
            If CheckEditDataPay.Checked Then
                CheckEdit10.Checked = False
                CheckEdit11.Checked = False
                If CheckEditOmnitech IsNot Nothing Then CheckEditOmnitech.Checked = False
                If CheckEditNba IsNot Nothing Then CheckEditNba.Checked = False
            End If
            _switchingFiscalProvider = False
            SwitchFiscalProviderFromUi()
        Catch ex As Exception
            _switchingFiscalProvider = False
            PerakendeSatisLogger.Write(ex, "DataPay provayder seçimi dəyişdirilə bilmədi.", "CheckEditDataPay_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive pattern for Omnitech; the provider boxes that may not exist yet are
    ''' null-checked before being cleared.
    ''' </summary>
    Private Sub CheckEditOmnitech_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditOmnitech.CheckedChanged
        Try
            If _loadingFiscalProvider OrElse _switchingFiscalProvider Then Return
            _switchingFiscalProvider = True
            If CheckEditOmnitech.Checked Then
                CheckEdit10.Checked = False
                CheckEdit11.Checked = False
                If CheckEditDataPay IsNot Nothing Then CheckEditDataPay.Checked = False
                If CheckEditNba IsNot Nothing Then CheckEditNba.Checked = False
            End If
            _switchingFiscalProvider = False
            SwitchFiscalProviderFromUi()
        Catch ex As Exception
            _switchingFiscalProvider = False
            PerakendeSatisLogger.Write(ex, "Omnitech provayder seçimi dəyişdirilə bilmədi.", "CheckEditOmnitech_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive pattern for NBA. Like the other provider handlers, this one logs a failure
    ''' instead of silently dropping it.
    ''' </summary>
    Private Sub CheckEditNba_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEditNba.CheckedChanged
        Try
            If _loadingFiscalProvider OrElse _switchingFiscalProvider Then Return
            _switchingFiscalProvider = True
            If CheckEditNba.Checked Then
                CheckEdit10.Checked = False
                CheckEdit11.Checked = False
                If CheckEditDataPay IsNot Nothing Then CheckEditDataPay.Checked = False
                If CheckEditOmnitech IsNot Nothing Then CheckEditOmnitech.Checked = False
            End If
            _switchingFiscalProvider = False
            SwitchFiscalProviderFromUi()
        Catch ex As Exception
            _switchingFiscalProvider = False
            PerakendeSatisLogger.Write(ex, "NBA provayder seçimi dəyişdirilə bilmədi.", "CheckEditNba_CheckedChanged")
        End Try
    End Sub

    ' Label'ı thread-safe bir şekilde güncelleyen yardımcı metot
    Private Sub UpdateLabel(ByVal message As String, ByVal color As Color)
        ' Off the UI thread, Invoke runs the same update on the thread that owns LabelControl10
        ' and waits for it to finish. On the UI thread the label is set directly.
        If LabelControl10.InvokeRequired Then
            LabelControl10.Invoke(Sub()
                                      LabelControl10.Text = message
                                      LabelControl10.ForeColor = color
                                  End Sub)
        Else
            LabelControl10.Text = message
            LabelControl10.ForeColor = color
        End If
    End Sub

    ''' <summary>
    ''' Builds the DataPay, Omnitech, NBA and legacy-model boxes and the DataPay port hint at run
    ''' time, once. If the three provider boxes already exist, it returns without touching anything.
    ''' CheckEdit10 and CheckEdit11 are moved left so all provider boxes form one row at y 20.
    ''' </summary>
    Private Sub EnsureFiscalProviderControls()
        If CheckEditDataPay IsNot Nothing AndAlso CheckEditOmnitech IsNot Nothing AndAlso CheckEditNba IsNot Nothing Then Return

        CheckEdit10.Location = New Point(15, 20)
        CheckEdit11.Location = New Point(145, 20)
        ' Assigning a new control to a WithEvents field hooks up its Handles-bound CheckedChanged
        ' handler, so the box reacts as soon as it is added.
        CheckEditDataPay = New DevExpress.XtraEditors.CheckEdit()
        CheckEditDataPay.Location = New Point(285, 20)
        CheckEditDataPay.Name = "CheckEditDataPay"
        CheckEditDataPay.Properties.Caption = "DataPay"
        CheckEditDataPay.Size = New Size(90, 20)
        CheckEditDataPay.TabIndex = 10
        TabPage1.Controls.Add(CheckEditDataPay)
        CheckEditOmnitech = New DevExpress.XtraEditors.CheckEdit()
        CheckEditOmnitech.Location = New Point(390, 20)
        CheckEditOmnitech.Name = "CheckEditOmnitech"
        CheckEditOmnitech.Properties.Caption = "Omnitech"
        CheckEditOmnitech.Size = New Size(105, 20)
        CheckEditOmnitech.TabIndex = 10
        TabPage1.Controls.Add(CheckEditOmnitech)
        CheckEditNba = New DevExpress.XtraEditors.CheckEdit()
        CheckEditNba.Location = New Point(510, 20)
        CheckEditNba.Name = "CheckEditNba"
        CheckEditNba.Properties.Caption = "NBA"
        CheckEditNba.Size = New Size(70, 20)
        CheckEditNba.TabIndex = 10
        TabPage1.Controls.Add(CheckEditNba)
        ' The legacy box stays hidden until NBA is selected. ApplyFiscalProviderFieldState toggles
        ' it, and its state travels in the profile as UseLegacyPaymentFields.
        CheckEditNbaLegacy = New DevExpress.XtraEditors.CheckEdit()
        CheckEditNbaLegacy.Location = New Point(585, 20)
        CheckEditNbaLegacy.Name = "CheckEditNbaLegacy"
        CheckEditNbaLegacy.Properties.Caption = "Köhnə model"
        CheckEditNbaLegacy.Size = New Size(125, 20)
        CheckEditNbaLegacy.TabIndex = 11
        CheckEditNbaLegacy.Visible = False
        TabPage1.Controls.Add(CheckEditNbaLegacy)
        ' Hint shown only while DataPay is selected. Its text states the fixed port 2222, which
        ' matches the default applied to DataPay profiles and the fallback of DataPayPortValue.
        LabelControlDataPayPortHint = New DevExpress.XtraEditors.LabelControl()
        LabelControlDataPayPortHint.Appearance.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        LabelControlDataPayPortHint.Appearance.ForeColor = Color.OrangeRed
        LabelControlDataPayPortHint.Appearance.Options.UseFont = True
        LabelControlDataPayPortHint.Appearance.Options.UseForeColor = True
        LabelControlDataPayPortHint.Location = New Point(393, 146)
        LabelControlDataPayPortHint.Name = "LabelControlDataPayPortHint"
        LabelControlDataPayPortHint.Size = New Size(205, 15)
        LabelControlDataPayPortHint.Text = "DataPay port static 2222 olmalıdır"
        LabelControlDataPayPortHint.Visible = False
        TabPage1.Controls.Add(LabelControlDataPayPortHint)
    End Sub

    ''' <summary>
    ''' Enables, relabels and orders the credential editors from the checked boxes. It makes no
    ''' changes until EnsureFiscalProviderControls has created the extra boxes. With no box checked,
    ''' every editor except endpoint and port is disabled and the help label is hidden.
    ''' </summary>
    Private Sub ApplyFiscalProviderFieldState()
        If CheckEditDataPay Is Nothing OrElse CheckEditOmnitech Is Nothing OrElse CheckEditNba Is Nothing Then Return
        Dim isCashPOS As Boolean = CheckEdit10.Checked
        Dim isWizarPOS As Boolean = CheckEdit11.Checked
        Dim isDataPay As Boolean = CheckEditDataPay.Checked
        Dim isOmnitech As Boolean = CheckEditOmnitech.Checked
        Dim isNba As Boolean = CheckEditNba.Checked

        ' Factory number is used by CashPOS, Omnitech and NBA. The password editor serves every
        ' provider, and the user name editor serves all but WizarPOS. These are the same rules
        ' ValidateFiscalSettings enforces.
        TextBoxFactoryNumber.Enabled = isCashPOS OrElse isOmnitech OrElse isNba
        TextBoxPin.Enabled = isCashPOS OrElse isWizarPOS OrElse isDataPay OrElse isOmnitech OrElse isNba
        TextBoxRole.Enabled = isCashPOS OrElse isDataPay OrElse isOmnitech OrElse isNba
        LabelControl9.Enabled = TextBoxPin.Enabled
        LabelControl8.Enabled = TextBoxRole.Enabled
        LabelControl11.Enabled = TextBoxFactoryNumber.Enabled
        LabelControl13.Visible = isWizarPOS
        LabelControlDataPayPortHint.Visible = isDataPay
        CheckEditNbaLegacy.Visible = isNba

        ' Only DataPay shows user name above password. Every other provider passes False, which
        ' puts both editors back in their captured slots, so leaving DataPay undoes the swap.
        ApplyCredentialFieldLayout(isDataPay)

        ' The captions change per provider, for example PIN and role for NBA. The values still
        ' always land in PasswordKey and UserName through TextBoxPin and TextBoxRole.
        If isDataPay Then
            LabelControl9.Text = "Şifrə :"
            LabelControl8.Text = "İstifadəçi adı :"
            LabelControl12.Text = "DataPay üçün istifadəçi adı və şifrə kassadakı API login məlumatları ilə eyni olmalıdır"
            LabelControl12.Visible = True
        ElseIf isWizarPOS Then
            LabelControl9.Text = "API Key :"
            LabelControl8.Text = "User Name :"
            LabelControl12.Text = "Kassada və terminalda API açarı eyni olmalıdır"
            LabelControl12.Visible = True
        ElseIf isCashPOS Then
            LabelControl9.Text = "Password Key :"
            LabelControl8.Text = "User Name :"
            LabelControl12.Text = "CashPOS üçün seriya, istifadəçi adı və şifrə kassadakı məlumatlarla eyni olmalıdır"
            LabelControl12.Visible = True
        ElseIf isOmnitech Then
            LabelControl9.Text = "Şifrə :"
            LabelControl8.Text = "İstifadəçi adı :"
            LabelControl12.Text = "Omnitech üçün port/yol nümunəsi: 8989/v2. Login və kassa seriyası kassadakı məlumatlarla eyni olmalıdır"
            LabelControl12.Visible = True
        ElseIf isNba Then
            LabelControl9.Text = "PIN :"
            LabelControl8.Text = "Rol :"
            LabelControl12.Text = "NBA ZeroMQ bağlantısıdır. Köhnə model seçimi yalnız köhnə ödəniş sahələrini tələb edən kassalar üçündür"
            LabelControl12.Visible = True
        Else
            LabelControl9.Text = "Password Key :"
            LabelControl8.Text = "User Name :"
            LabelControl12.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Swaps the positions and tab order of the user name pair (TextBoxRole, LabelControl8) and the
    ''' password pair (TextBoxPin, LabelControl9). With True, the user name pair takes the slot the
    ''' password pair had at capture, and vice versa. With False, both return to their captured
    ''' slots, so repeated calls give the same layout.
    ''' </summary>
    Private Sub ApplyCredentialFieldLayout(userNameFirst As Boolean)
        CaptureCredentialFieldLayout()
        If userNameFirst Then
            LabelControl8.Location = _pinLabelDefaultLocation
            TextBoxRole.Location = _pinTextDefaultLocation
            LabelControl9.Location = _roleLabelDefaultLocation
            TextBoxPin.Location = _roleTextDefaultLocation
            TextBoxRole.TabIndex = _pinTextDefaultTabIndex
            TextBoxPin.TabIndex = _roleTextDefaultTabIndex
        Else
            LabelControl9.Location = _pinLabelDefaultLocation
            TextBoxPin.Location = _pinTextDefaultLocation
            LabelControl8.Location = _roleLabelDefaultLocation
            TextBoxRole.Location = _roleTextDefaultLocation
            TextBoxPin.TabIndex = _pinTextDefaultTabIndex
            TextBoxRole.TabIndex = _roleTextDefaultTabIndex
        End If
    End Sub

    ''' <summary>
    ''' Records designer positions and tab indexes only once. If it captured again after a swap, the
    ''' swapped slots would become the defaults and the original order could never be restored.
    ''' </summary>
    Private Sub CaptureCredentialFieldLayout()
        If _credentialLayoutCaptured Then Return
        _pinLabelDefaultLocation = LabelControl9.Location
        _pinTextDefaultLocation = TextBoxPin.Location
        _roleLabelDefaultLocation = LabelControl8.Location
        _roleTextDefaultLocation = TextBoxRole.Location
        _pinTextDefaultTabIndex = TextBoxPin.TabIndex
        _roleTextDefaultTabIndex = TextBoxRole.TabIndex
        _credentialLayoutCaptured = True
    End Sub

    ''' <summary>
    ''' Reads the provider in fixed priority: NBA, Omnitech, DataPay, WizarPOS, then CashPOS, so
    ''' even two checked boxes give a single answer. Boxes not yet created count as unchecked, and
    ''' nothing checked gives None.
    ''' </summary>
    Private Function SelectedFiscalProvider() As FiscalRegisterProvider
        If CheckEditNba IsNot Nothing AndAlso CheckEditNba.Checked Then Return FiscalRegisterProvider.NBA
        If CheckEditOmnitech IsNot Nothing AndAlso CheckEditOmnitech.Checked Then Return FiscalRegisterProvider.Omnitech
        If CheckEditDataPay IsNot Nothing AndAlso CheckEditDataPay.Checked Then Return FiscalRegisterProvider.DataPay
        If CheckEdit11.Checked Then Return FiscalRegisterProvider.WizarPOS
        If CheckEdit10.Checked Then Return FiscalRegisterProvider.CashPOS
        Return FiscalRegisterProvider.None
    End Function

    ''' <summary>
    ''' Sets the starting provider and makes sure the store holds a profile for it. If the store has
    ''' nothing usable, a seed is built and saved after defaults fill its blanks. Omnitech and NBA
    ''' seeds start blank, while other providers start from whatever the text boxes already hold.
    ''' The profile is then loaded with current-field fallback allowed, and the field state is
    ''' applied.
    ''' </summary>
    Private Sub InitializeFiscalProviderProfile()
        _activeFiscalProvider = SelectedFiscalProvider()
        If _activeFiscalProvider = FiscalRegisterProvider.None Then
            ApplyFiscalProviderFieldState()
            Return
        End If
        Dim profile As FiscalRegisterProfile = FiscalRegisterProfileStore.Load(_activeFiscalProvider)
        If profile Is Nothing OrElse Not FiscalRegisterProfileStore.HasAnyValue(profile) Then
            Dim currentProfile As FiscalRegisterProfile = If(_activeFiscalProvider = FiscalRegisterProvider.Omnitech OrElse _activeFiscalProvider = FiscalRegisterProvider.NBA,
                                        New FiscalRegisterProfile(),
                                        CurrentFiscalProviderProfile())
            ApplyProviderDefaultValues(_activeFiscalProvider, currentProfile)
            FiscalRegisterProfileStore.Save(_activeFiscalProvider, currentProfile)
        End If
        LoadFiscalProviderProfile(_activeFiscalProvider, True)
        ApplyFiscalProviderFieldState()
    End Sub

    ''' <summary>
    ''' Runs after a provider box changes. If the selection is unchanged, only labels and layout are
    ''' refreshed. Otherwise the fields are saved under the old provider before the new profile
    ''' overwrites them; in the reverse order, the new values would be stored under the old
    ''' provider. Unchecking the active box leads to None: the old values are saved and the fields
    ''' keep their text.
    ''' </summary>
    Private Sub SwitchFiscalProviderFromUi()
        If _loadingFiscalProvider Then Return
        Dim selectedProvider As FiscalRegisterProvider = SelectedFiscalProvider()
        If selectedProvider = _activeFiscalProvider Then
            ApplyFiscalProviderFieldState()
            Return
        End If
        RememberCurrentFiscalProviderProfile(_activeFiscalProvider)
        LoadFiscalProviderProfile(selectedProvider, False)
        _activeFiscalProvider = selectedProvider
        ApplyFiscalProviderFieldState()
    End Sub

    ''' <summary>
    ''' Saves the fields under the given provider after filling its defaults. Defaults go in first,
    ''' so WizarPOS with an empty form still saves port 9876. A profile that HasAnyValue rejects is
    ''' not saved, so it cannot overwrite a stored one.
    ''' </summary>
    Private Sub RememberCurrentFiscalProviderProfile(provider As FiscalRegisterProvider)
        If provider = FiscalRegisterProvider.None Then Return
        Dim profile As FiscalRegisterProfile = CurrentFiscalProviderProfile()
        ApplyProviderDefaultValues(provider, profile)
        If Not FiscalRegisterProfileStore.HasAnyValue(profile) Then Return
        FiscalRegisterProfileStore.Save(provider, profile)
    End Sub

    ''' <summary>
    ''' Chooses the profile to show: the stored one if it has any value, otherwise a fallback.
    ''' Omnitech and NBA always fall back to a blank profile. With allowCurrentFieldsFallback, used
    ''' only at initialisation, others try the current fields, then a legacy copy, then blank. When
    ''' switching, the fields belong to the previous provider, so only the legacy copy or blank is
    ''' used. Example: an empty DataPay profile becomes port 2222 with the DataPay default login.
    ''' </summary>
    Private Sub LoadFiscalProviderProfile(provider As FiscalRegisterProvider, allowCurrentFieldsFallback As Boolean)
        If provider = FiscalRegisterProvider.None Then Return
        Dim profile As FiscalRegisterProfile = FiscalRegisterProfileStore.Load(provider)
        If profile Is Nothing OrElse Not FiscalRegisterProfileStore.HasAnyValue(profile) Then
            If provider = FiscalRegisterProvider.Omnitech OrElse provider = FiscalRegisterProvider.NBA Then
                profile = New FiscalRegisterProfile()
            ElseIf allowCurrentFieldsFallback Then
                Dim currentProfile As FiscalRegisterProfile = CurrentFiscalProviderProfile()
                If FiscalRegisterProfileStore.HasAnyValue(currentProfile) Then
                    profile = currentProfile
                ElseIf FiscalRegisterProfileStore.HasAnyValue(_legacyFiscalProfile) Then
                    ' A copy is used because ApplyProviderDefaultValues changes the profile in
                    ' place, which would otherwise alter _legacyFiscalProfile itself.
                    profile = CloneFiscalProfile(_legacyFiscalProfile)
                Else
                    profile = New FiscalRegisterProfile()
                End If
            ElseIf FiscalRegisterProfileStore.HasAnyValue(_legacyFiscalProfile) Then
                profile = CloneFiscalProfile(_legacyFiscalProfile)
            Else
                profile = New FiscalRegisterProfile()
            End If
        End If
        ApplyProviderDefaultValues(provider, profile)
        ApplyFiscalProfileToFields(profile)
    End Sub

    ''' <summary>
    ''' Snapshots the trimmed editor text, mapping TextBoxRole to UserName and TextBoxPin to
    ''' PasswordKey. The legacy flag reads False while its box does not exist.
    ''' </summary>
    Private Function CurrentFiscalProviderProfile() As FiscalRegisterProfile
        Return New FiscalRegisterProfile() With {
            .Endpoint = TextBoxEndpoint.Text.Trim(),
            .Port = TextBoxPort.Text.Trim(),
            .UserName = TextBoxRole.Text.Trim(),
            .PasswordKey = TextBoxPin.Text.Trim(),
            .FactoryNumber = TextBoxFactoryNumber.Text.Trim(),
            .UseLegacyPaymentFields = CheckEditNbaLegacy IsNot Nothing AndAlso CheckEditNbaLegacy.Checked
        }
    End Function

    ''' <summary>
    ''' Field-by-field copy. A Nothing input yields a blank profile rather than Nothing.
    ''' </summary>
    Private Function CloneFiscalProfile(profile As FiscalRegisterProfile) As FiscalRegisterProfile
        If profile Is Nothing Then Return New FiscalRegisterProfile()
        Return New FiscalRegisterProfile() With {
            .Endpoint = profile.Endpoint,
            .Port = profile.Port,
            .UserName = profile.UserName,
            .PasswordKey = profile.PasswordKey,
            .FactoryNumber = profile.FactoryNumber,
            .UseLegacyPaymentFields = profile.UseLegacyPaymentFields
        }
    End Function

    ''' <summary>
    ''' Writes a profile into the editors, turning Nothing strings into empty text. The legacy box
    ''' is set only when it exists, and a Nothing profile leaves the fields untouched.
    ''' </summary>
    Private Sub ApplyFiscalProfileToFields(profile As FiscalRegisterProfile)
        If profile Is Nothing Then Return
        TextBoxEndpoint.EditValue = If(profile.Endpoint, "")
        TextBoxPort.EditValue = If(profile.Port, "")
        TextBoxRole.EditValue = If(profile.UserName, "")
        TextBoxPin.EditValue = If(profile.PasswordKey, "")
        TextBoxFactoryNumber.EditValue = If(profile.FactoryNumber, "")
        If CheckEditNbaLegacy IsNot Nothing Then CheckEditNbaLegacy.Checked = profile.UseLegacyPaymentFields
    End Sub

    ''' <summary>
    ''' Fills missing values per provider, changing the profile in place; CashPOS and None get no
    ''' defaults. Only blank or whitespace values are replaced, except for DataPay, which also
    ''' replaces known placeholder values.
    ''' </summary>
    Private Sub ApplyProviderDefaultValues(provider As FiscalRegisterProvider, profile As FiscalRegisterProfile)
        If profile Is Nothing Then Return
        Select Case provider
            Case FiscalRegisterProvider.WizarPOS
                If String.IsNullOrWhiteSpace(profile.Port) Then profile.Port = "9876"
            Case FiscalRegisterProvider.DataPay
                ' DataPay also replaces 9876, the WizarPOS default, so a profile carried over from
                ' WizarPOS ends up on 2222 instead of keeping the other provider's port.
                If String.IsNullOrWhiteSpace(profile.Port) OrElse profile.Port = "9876" Then profile.Port = "2222"
                Dim currentDataPayUser As String = If(profile.UserName, "").Trim()
                Dim currentDataPayPassword As String = If(profile.PasswordKey, "").Trim()
                ' True only when the user name and the password both equal the same lowercase
                ' placeholder word, compared case-sensitively.
                Dim hasOldDataPayPlaceholder As Boolean = currentDataPayUser.Equals("admin", StringComparison.Ordinal) AndAlso currentDataPayPassword.Equals("admin", StringComparison.Ordinal)
                ' The double negation reduces to this: replace the user name when it is blank,
                ' when the old placeholder pair is present, or when it is the word username in any
                ' case. Example: user name Username with password 1234 takes
                ' DataPayDefaultUserName, while the password is kept.
                If Not (Not hasOldDataPayPlaceholder AndAlso Not String.IsNullOrWhiteSpace(currentDataPayUser)) OrElse currentDataPayUser.Equals("username", StringComparison.OrdinalIgnoreCase) Then profile.UserName = DataPayDefaultUserName
                ' Same rule for the password, with the word password as the extra placeholder. It
                ' uses the value read before the user name was replaced, so the placeholder test
                ' is not affected by that replacement.
                If Not (Not hasOldDataPayPlaceholder AndAlso Not String.IsNullOrWhiteSpace(currentDataPayPassword)) OrElse currentDataPayPassword.Equals("password", StringComparison.OrdinalIgnoreCase) Then profile.PasswordKey = DataPayDefaultPassword
            ' Omnitech and NBA get a fallback for every connection field, so a fresh profile for
            ' them is never left empty.
            Case FiscalRegisterProvider.Omnitech
                If String.IsNullOrWhiteSpace(profile.Endpoint) Then profile.Endpoint = "192.168.1.55"
                If String.IsNullOrWhiteSpace(profile.Port) Then profile.Port = "8989/v2"
                If String.IsNullOrWhiteSpace(profile.UserName) Then profile.UserName = "SuperApi"
                If String.IsNullOrWhiteSpace(profile.PasswordKey) Then profile.PasswordKey = "123"
                If String.IsNullOrWhiteSpace(profile.FactoryNumber) Then profile.FactoryNumber = "123456712345670"
            Case FiscalRegisterProvider.NBA
                If String.IsNullOrWhiteSpace(profile.Endpoint) Then profile.Endpoint = "203.0.113.10"
                If String.IsNullOrWhiteSpace(profile.Port) Then profile.Port = "6733"
                If String.IsNullOrWhiteSpace(profile.UserName) Then profile.UserName = "admin"
                If String.IsNullOrWhiteSpace(profile.PasswordKey) Then profile.PasswordKey = "12348765"
                If String.IsNullOrWhiteSpace(profile.FactoryNumber) Then profile.FactoryNumber = "123456712345670"
        End Select
    End Sub

    ''' <summary>
    ''' Checks the editors for the selected provider in screen order: endpoint, port, factory number
    ''' for CashPOS, Omnitech and NBA, user name for all but WizarPOS, then password. The first
    ''' empty editor gets a message and focus, and the method returns False, so each call reports at
    ''' most one problem. With no provider selected, nothing is required.
    ''' </summary>
    Private Function ValidateFiscalSettings() As Boolean
        Dim selectedProvider As FiscalRegisterProvider = SelectedFiscalProvider()
        If selectedProvider = FiscalRegisterProvider.None Then
            Return True
        End If
        If TextBoxEndpoint.Text = "" Then
            MessageBox.Show("Lütfən IP ünvanını daxil edin")
            TextBoxEndpoint.Focus()
            Return False
        End If
        If TextBoxPort.Text = "" Then
            MessageBox.Show("Lütfən port daxil edin")
            TextBoxPort.Focus()
            Return False
        End If
        Dim needsFactoryNumber As Boolean = selectedProvider = FiscalRegisterProvider.CashPOS OrElse
                                           selectedProvider = FiscalRegisterProvider.Omnitech OrElse
                                           selectedProvider = FiscalRegisterProvider.NBA
        If needsFactoryNumber AndAlso TextBoxFactoryNumber.Text = "" Then
            MessageBox.Show(FiscalRegisterSettings.ProviderName(selectedProvider) & " üçün kassa seriyasını daxil edin")
            TextBoxFactoryNumber.Focus()
            Return False
        End If
        If selectedProvider = FiscalRegisterProvider.CashPOS OrElse
           selectedProvider = FiscalRegisterProvider.DataPay OrElse
           selectedProvider = FiscalRegisterProvider.Omnitech OrElse
           selectedProvider = FiscalRegisterProvider.NBA Then
            If TextBoxRole.Text = "" Then
                MessageBox.Show("Lütfən istifadəçi adını daxil edin")
                TextBoxRole.Focus()
                Return False
            End If
        End If
        If selectedProvider <> FiscalRegisterProvider.None AndAlso TextBoxPin.Text = "" Then
            MessageBox.Show("Lütfən şifrə/API açarını daxil edin")
            TextBoxPin.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Port as an integer for DataPay. Any text that is not a positive whole number, such as empty
    ''' text, 0 or 8989/v2, yields 2222; the text 2223 yields 2223.
    ''' </summary>
    Private Function DataPayPortValue() As Integer
        Dim value As Integer
        If Integer.TryParse(TextBoxPort.Text, value) AndAlso value > 0 Then Return value
        Return 2222
    End Function

    Partial Private NotInheritable Class GeneralSettingsSnapshot
        ''' <summary>
        ''' Groups a central settings object, the terminal settings id, the warehouse and cash
        ''' register ids and name, and the sound flag. The two ids are nullable, so having no
        ''' selection is distinct from an id of zero.
        ''' </summary>
        Public Property OriginalCentralSettings As PerakendeCentralSettings
        Public Property TerminalSettingsId As Integer
        Public Property WarehouseId As Integer?
        Public Property CashRegisterId As Integer?
        Public Property CashRegisterName As String
        Public Property SoundEnabled As Boolean
    End Class
End Class
