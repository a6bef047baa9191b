' Handles the PIN login screen: startup database checks, the on-screen keypad, license status and
' moving between tab pages whose headers are hidden. baglanti runs schema migrations, unless the
' stored connection is a demo one, and then fills the user and company tables; a failure disables
' the keypad panel and shows an error text. terminalyukle loads terminal settings from a local
' Access file. The Enter button compares an encrypted form of the input with a fixed list and
' opens the connection dialog on a match; otherwise it calls giriscontrol. lisenziyakontrolayliq
' sets kecerli and the license captions, and hands modes 3 and 4 to ayliqyoxla and Serviscontrol.
Imports System.Windows.Forms
Imports System.Drawing

Imports DevExpress.XtraEditors
Imports System.Text

Imports System.Security.Cryptography
Imports System.Runtime.Remoting.Messaging
Imports System.Data.OleDb
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Internal.WinApi
Imports DbProcesses

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Hidden is added with a bitwise Or, so attributes already on the folder, such as ReadOnly,
    ''' are kept. A missing folder does nothing, and any error is swallowed.
    ''' </summary>
    Private Sub HideFolder(ByVal folderPath As String)
        Try

            ' Qovluğun mövcud olub olmadığını yoxlayın
            If IO.Directory.Exists(folderPath) Then

                ' Qovluq atributlarını alın
                Dim folderInfo As New IO.DirectoryInfo(folderPath)

                ' Qovluq atributlarını gizli olaraq təyin edin
                folderInfo.Attributes = folderInfo.Attributes Or IO.FileAttributes.Hidden

            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The result is logged and returned. On failure the exception is logged with the connection
    ''' string and rethrown, so baglanti's DatabaseMigrationException handler can show the version
    ''' it reached.
    ''' </summary>
    Private Function SetDbMigrations() As DatabaseMigrationResult
        Dim connectionString As String = CStr(My.Settings("datamagazaConnectionString"))
        Try
            Dim migrationResult As DatabaseMigrationResult = DatabaseMigrationRunner.UpdateWithResult(connectionString, Nothing)
            DatabaseMigrationLogger.WriteSuccess(migrationResult, connectionString)
            Return migrationResult
        Catch ex As Exception
            DatabaseMigrationLogger.WriteFailure(ex, connectionString)
            Throw
        End Try
    End Function

    Public Sub baglanti()
        Try
            ' The stored connection string only decides whether migrations run. Demo connections
            ' skip them, but the two table fills below still run.
            Dim currentConnectionString As String = DbConnectionStore.ReadConnectionString(ConnectionStringFilePath, False)
            If Not Foundation.Runtime.DemoEnvironment.IsDemoConnectionString(currentConnectionString) Then
                SetDbMigrations()
            End If
            ' The fills come after the migrations, so they query the updated schema. A failure
            ' here lands in the general handler.
            Me.IstifadecilerTableAdapter.Fill(Me.Setgiris.istifadeciler)
            Me.SirketTableAdapter.Fill(Me.Setgiris.sirket)

        Catch ex As DatabaseMigrationException
            ' Both handlers store the text in _databaseInitializationErrorMessage, which
            ' InitializeUI later puts in LabelControl1. They also disable TableLayoutPanel2, which
            ' giris_KeyDown checks, so neither the keypad nor the Enter key works afterwards.
            _databaseInitializationErrorMessage = "Məlumat bazası yenilənmədi (son versiya: " & ex.CurrentVersion.ToString() & "). Log: " & DatabaseMigrationLogger.CurrentLogPath
            Me.TableLayoutPanel2.Enabled = False
            LabelControl1.Text = _databaseInitializationErrorMessage
            LabelControl1.Show()
        Catch ex As Exception
            ' A DatabaseConnectionException keeps its own message, and any other exception gets
            ' the fixed text.
            _databaseInitializationErrorMessage = If(TypeOf ex Is DatabaseConnectionException,
                ex.Message,
                "Məlumat bazası ilə əlaqə qurulmadı. Miterodb TXT bağlantısını yoxlayın.")
            Me.TableLayoutPanel2.Enabled = False
            LabelControl1.Text = _databaseInitializationErrorMessage
            LabelControl1.Show()
        End Try
    End Sub


    ''' <summary>
    ''' One handler serves all ten digit buttons. Focus has to move to the PIN box first, because
    ''' SendKeys types into whichever control holds focus. The digit typed is the clicked button's
    ''' Text.
    ''' </summary>
    Private Sub btnLoginPasswordNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoginPasswordNumber9.Click, btnLoginPasswordNumber8.Click, btnLoginPasswordNumber7.Click, btnLoginPasswordNumber6.Click, btnLoginPasswordNumber5.Click, btnLoginPasswordNumber4.Click, btnLoginPasswordNumber3.Click, btnLoginPasswordNumber2.Click, btnLoginPasswordNumber1.Click, btnLoginPasswordNumber0.Click
        Try
            Guna2TextBox1.Focus()
            Dim enteredNumber As String = CType(sender, Guna.UI2.WinForms.Guna2GradientButton).Text
            SendKeys.Send(enteredNumber)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub terminalyukle()
        Try
            ' The Jet data source is a relative file name, so terminal.mdb is resolved against the
            ' process working directory.
            Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=terminal.mdb;"
            My.Settings("termalayar") = connectionString
            Me.TerminalayarTableAdapter.Fill(Me.TerminalDataSet.terminalayar)
            Me.NbaayarTableAdapter.Fill(Me.TerminalDataSet.nbaayar)
        Catch ex As Exception
            ' On any failure the keypad panel and the PIN box are both disabled, so no login can
            ' go ahead without terminal settings.
            CustomMessageError.Show("Terminal ayar xətası " & ex.Message)
            Me.TableLayoutPanel2.Enabled = False
            Guna2TextBox1.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' The whole form is disabled even when SplashScreenManager1 is Nothing, so each call must be
    ''' paired with CloseSplash.
    ''' </summary>
    Private Sub ShowSplash(ByVal message As String)
        Me.Enabled = False
        If SplashScreenManager1 IsNot Nothing Then
            SplashScreenManager.ShowForm(Me, GetType(WaitForm3), True, True, False)
            SplashScreenManager.Default.SetWaitFormDescription(message)
        End If
    End Sub

    ''' <summary>
    ''' Me.Enabled is restored whether or not a splash form was visible, so calling this without a
    ''' prior ShowSplash still re-enables the form.
    ''' </summary>
    Private Sub CloseSplash()
        If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager.Default IsNot Nothing AndAlso SplashScreenManager.Default.IsSplashFormVisible Then
            SplashScreenManager.CloseForm(False)
        End If

        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' When append is True and the label already has text, the message goes on a new line;
    ''' otherwise it replaces the text.
    ''' </summary>
    Private Sub SetLabelLogin(ByVal message As String, Optional ByVal color As Drawing.Color = Nothing, Optional ByVal append As Boolean = False)
        If append AndAlso Not String.IsNullOrEmpty(LabelLogin.Text) Then
            LabelLogin.Text += Environment.NewLine & message
        Else
            LabelLogin.Text = message
        End If


        ' The optional color defaults to Nothing, which is Color.Empty, so omitting it keeps the
        ' current ForeColor.
        If color <> Nothing Then
            LabelLogin.ForeColor = color
        End If
    End Sub


    ''' <summary>
    ''' The open-shift and close-shift buttons are always set opposite to each other, while sales
    ''' and the X report follow the shift state.
    ''' </summary>
    Private Sub SetControlsState(ByVal isShiftOpen As Boolean)
        Buttonsales.Enabled = isShiftOpen
        XReportbutton.Enabled = isShiftOpen

        If isShiftOpen Then
            ButtonOpenShift.Enabled = False
            ButtonCloseShift.Enabled = True
        Else
            ButtonOpenShift.Enabled = True
            ButtonCloseShift.Enabled = False
        End If
    End Sub


    Sub selahiyetyoxla()
        Try
            ' Only the record whose idistifadeci equals 1 enables the parameters button and tile
            ' button 3. If there is no current record, the exception is shown as a stack trace.
            If SelahiyetlerBindingSource.Current("idistifadeci") = 1 Then
                btnparametr.Enabled = True
                GunaAdvenceTileButton3.Enabled = True
            Else
                btnparametr.Enabled = False
                GunaAdvenceTileButton3.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Activated, Shown and Resize all return focus to the PIN box, so typed keys and keypad digits
    ''' land there.
    ''' </summary>
    Private Sub giris_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Try
            Guna2TextBox1.Focus()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub giris_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try

            Guna2TextBox1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarStaticItem7_ItemClick(sender As Object, e As ItemClickEventArgs)
        OpenSelviRoWebsite()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            Process.Start("wyUpdate.exe")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            ' This is the VB default form instance; disposing it after the modal dialog closes
            ' means the next access creates a fresh form.
            sqlbaglanti.ShowDialog()
            sqlbaglanti.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub giris_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Exits requested through the shutdown coordinator close the form whichever tab is
            ' showing.
            If ApplicationShutdownCoordinator.ShouldBypassCloseGuard(e) Then
                e.Cancel = False
                Return
            End If

            ' With no selected page, Cancel is left unchanged, so the close goes ahead.
            If XtraTabControl1.SelectedTabPage Is Nothing Then
                Return
            End If

            Dim selectedTabName As String = XtraTabControl1.SelectedTabPage.Name
            Select Case selectedTabName
                Case XtraTabPage1.Name
                    e.Cancel = False
                Case Else
                    ' Only a user close is turned into navigation; other close reasons fall
                    ' through with Cancel unchanged. For example, closing from the report tab goes
                    ' back one tab instead of closing the program.
                    If e.CloseReason = CloseReason.UserClosing Then
                        Select Case selectedTabName

                            Case XtraTabPage2.Name
                                e.Cancel = True
                                ShowFirstTab()

                            Case reporttapbage.Name
                                ' From the report tab the form returns to the cash POS tab when
                                ' the fiscal register is enabled, and to the menu tab otherwise.
                                If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
                                    e.Cancel = True
                                    ShowCashPosTab()
                                Else
                                    e.Cancel = True
                                    ShowSecondTab()
                                End If

                            Case cashpostabpage.Name
                                e.Cancel = True
                                ShowFirstTab()

                            ' The parameters page is created at run time, so it is matched by this
                            ' constant name rather than by a designer field.
                            Case ParametersTabPageName
                                e.Cancel = True
                                ReturnFromParameters()

                            Case Else

                        End Select

                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("Xəta: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' Returning to the login page also clears the title captions and hides the footer panel,
    ''' restoring the state before login.
    ''' </summary>
    Private Sub ShowFirstTab()

        XtraTabControl1.SelectedTabPage = XtraTabPage1
        LabelControl1.Visible = False
        lisensebarctaticitem.Caption = ""
        BarStaticItem2.Caption = ""
        PanelControl1.Hide()
        BarStaticItem1.Caption = ""
    End Sub


    Private Sub ShowSecondTab()

        XtraTabControl1.SelectedTabPage = XtraTabPage2
        LabelControl1.Visible = False
    End Sub


    Private Sub ShowCashPosTab()

        XtraTabControl1.SelectedTabPage = cashpostabpage
        LabelControl1.Visible = False
    End Sub

    ''' <summary>
    ''' This is the same choice the report tab makes on close, so both paths lead back to the same
    ''' page.
    ''' </summary>
    Private Sub ReturnFromParameters()

        If FiscalRegisterSettings.IsFiscalRegisterEnabled() Then
            ShowCashPosTab()
        Else
            ShowSecondTab()
        End If
    End Sub


    Private Sub EnsureParametersTab()

        ' Creation is skipped only when both the page and the control exist, so the CloseRequested
        ' handler is attached once.
        If _parametersTabPage IsNot Nothing AndAlso _parametersControl IsNot Nothing Then
            Return
        End If


        _parametersControl = New PerakendeAyarControl() With {
            .Dock = DockStyle.Fill
        }
        ' A close request from the control follows the same route as the form's close button on
        ' this tab.
        AddHandler _parametersControl.CloseRequested, AddressOf ParametersControl_CloseRequested


        _parametersTabPage = New DevExpress.XtraTab.XtraTabPage() With {
            .Name = ParametersTabPageName,
            .Text = "Parametrlər"
        }
        _parametersTabPage.Appearance.PageClient.BackColor = Color.FromArgb(245, 247, 250)
        _parametersTabPage.Appearance.PageClient.Options.UseBackColor = True
        _parametersTabPage.Controls.Add(_parametersControl)


        XtraTabControl1.TabPages.Add(_parametersTabPage)
    End Sub


    Private Sub ShowParametersTab()

        EnsureParametersTab()


        ' Settings are reloaded every time the tab is shown, not only when the control is first
        ' created.
        _parametersControl.ReloadSettings()


        XtraTabControl1.SelectedTabPage = _parametersTabPage
        LabelControl1.Visible = False
    End Sub


    Private Sub ParametersControl_CloseRequested(sender As Object, e As EventArgs)

        ReturnFromParameters()
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As ItemClickEventArgs)
        Try
            sqlbaglanti.ShowDialog()
            sqlbaglanti.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            Process.Start("wyUpdate.exe")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLoginPasswordEnter_Click(sender As Object, e As EventArgs) Handles btnLoginPasswordEnter.Click
        Try
            ' The trimmed input is encrypted and compared as Base64 with the fixed list. A match
            ' clears the box and opens a new connection dialog; anything else goes to the normal
            ' PIN check in giriscontrol.
            Dim userInput As String = Guna2TextBox1.Text.Trim()
            Dim encryptedPasswords As New List(Of String) From {
            "<ENCRYPTED_PASSWORD_1>",
            "<ENCRYPTED_PASSWORD_2>",
            "<ENCRYPTED_PASSWORD_3>",
            "<ENCRYPTED_PASSWORD_4>"
            }

            ' PadRight only lengthens a shorter key. If the UTF-8 byte count is not a valid AES
            ' key size, assigning the key throws and the error box is shown.
            Dim key As String = "<AES_KEY>".PadRight(16)
            Dim encryptedUserInput As String = EncryptAES(userInput, key)

            If encryptedPasswords.Contains(encryptedUserInput) Then
                Guna2TextBox1.Text = ""
                Dim repform As New sqlbaglanti()
                repform.ShowDialog()
                Guna2TextBox1.Focus()
            Else
                giriscontrol()
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' With PaddingMode.None the input must come to exactly one 16-byte block. A PIN such as "1234"
    ''' is space-padded to 16 bytes, but a 17-character input or multi-byte characters exceed 16
    ''' bytes and TransformFinalBlock throws. ECB without an IV gives the same output for the same
    ''' text, which the list comparison depends on.
    ''' </summary>
    Private Function EncryptAES(ByVal text As String, ByVal key As String) As String
        Dim aes As New AesCryptoServiceProvider()
        aes.Key = Encoding.UTF8.GetBytes(key)
        aes.Mode = CipherMode.ECB
        aes.Padding = PaddingMode.None

        Dim textBytes As Byte() = Encoding.UTF8.GetBytes(text.PadRight(16))
        Dim encryptor As ICryptoTransform = aes.CreateEncryptor()
        Dim encryptedBytes As Byte() = encryptor.TransformFinalBlock(textBytes, 0, textBytes.Length)

        Return Convert.ToBase64String(encryptedBytes)
    End Function


    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Try
            ' Exit goes through the shutdown coordinator, so FormClosing lets it through. A
            ' failure is logged and shown instead of propagating.
            ApplicationShutdownCoordinator.RequestExit("giris.LoginExitButton")
        Catch ex As Exception
            PerakendeSatisLogger.Write("giris.LoginExitButton", ex, "")
            DevExpress.XtraEditors.XtraMessageBox.Show("Proqram bağlanarkən xəta baş verdi: " & ex.Message,
                                                       "Çıxış", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnLoginPasswordCleanNumbers_Click(sender As Object, e As EventArgs) Handles btnLoginPasswordCleanNumbers.Click
        Try
            Guna2TextBox1.Clear()
            Guna2TextBox1.Focus()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Demo mode counts as valid at once. Otherwise a missing snapshot, an inactive runtime or a
    ''' node-key mismatch each set the unlicensed texts, clear kecerli and disable the shift
    ''' buttons.
    ''' </summary>
    Public Sub lisenziyakontrolayliq()
        Try
            If IsDemoModeActive() Then
                kecerli = True
                ApplyDemoModeVisualState()
                Return
            End If

            Dim runtime As Foundation.Runtime.RuntimePacket = Foundation.Runtime.NodeVault.LoadSnapshot()

            If runtime Is Nothing Then
                lisensebarctaticitem.Caption = "Lisenziyasız Versiya"
                lisencelabel.ForeColor = Color.Blue
                lisencelabel.Text = "Lisenziya Məlumatları Tapılmadı"

                kecerli = False
                DisableAllButtons()
                Return
            End If

            If Not runtime.Active Then
                lisensebarctaticitem.Caption = "Lisenziyasız Versiya"
                lisencelabel.ForeColor = Color.Blue
                lisencelabel.Text = "Lisenziya Məlumatları Tapılmadı"

                kecerli = False
                DisableAllButtons()
                Return
            End If

            ' Object.Equals accepts Nothing on either side, and two Nothing keys count as equal.
            If Not Object.Equals(runtime.NodeKey, Foundation.Runtime.NodeVault.GetNodeKey()) Then
                lisensebarctaticitem.Caption = "Lisenziyasız Versiya"
                lisencelabel.ForeColor = Color.Blue
                lisencelabel.Text = "Lisenziya Məlumatları Tapılmadı"

                kecerli = False
                DisableAllButtons()
                Return
            End If

            ' Mode 1 is passive and blocked, and mode 2 is valid with no date check. Modes 3 and 4
            ' leave the label text and kecerli to ayliqyoxla and Serviscontrol.
            Select Case runtime.Policy.ModeId
                Case 1
                    lisensebarctaticitem.Caption = "Passiv Lisenziya"
                    lisencelabel.Text = "Lisenziyanız Passivdir,Texniki Dəstəklə Əlaqə Yaradın"
                    lisencelabel.ForeColor = Color.Red

                    kecerli = False
                    DisableAllButtons()
                    Return
                Case 2
                    lisensebarctaticitem.Caption = "Lisenziya " & runtime.Account.Title
                    lisencelabel.Text = "Daimi Lisenziya"
                    lisencelabel.ForeColor = Color.Green

                    kecerli = True
                    Return
                Case 3
                    lisensebarctaticitem.Caption = "Lisenziya " & runtime.Account.Title

                    ayliqyoxla()
                    Return
                Case 4
                    lisensebarctaticitem.Caption = "Lisenziya " & runtime.Account.Title

                    Serviscontrol()
                    Return
            End Select

            ' Any other ModeId only sets the texts; kecerli and the buttons keep whatever state
            ' they had.
            lisensebarctaticitem.Caption = "Lisenziyasız Versiya"
            lisencelabel.Text = "Lisenziya Məlumatları Yoxdur"
            lisencelabel.ForeColor = Color.Red

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub ayliqyoxla()
        Try
            ' The snapshot is loaded again here rather than passed in. If it is Nothing, the
            ' resulting exception is swallowed and kecerli is left unchanged.
            Dim runtime As Foundation.Runtime.RuntimePacket = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim curTime As Date = Foundation.Runtime.NodeVault.Today
            Dim validDate As Date = runtime.ValidUntil.Date
            ' Days truncates to whole days. A date 10 days ahead gives the first branch, 2 days
            ' gives "2 gün qalıb", and 0 or a past date falls to the expired branch.
            Dim totalDays As Integer = (validDate - curTime).Days

            If totalDays > 2 Then
                Dim strOk As String = "Yenilənəcək Bu Tarixde: " & validDate.ToString("yyyy-MM-dd")
                Dim okColor As Color = ColorTranslator.FromHtml("#e74c3c")

                lisencelabel.Text = strOk
                lisencelabel.ForeColor = okColor

                kecerli = True

            ElseIf totalDays > 0 Then
                Dim strOk As String = "Bitməsinə " & totalDays & " gün qalıb: " & validDate.ToString("yyyy-MM-dd")
                Dim okColor As Color = ColorTranslator.FromHtml("#ff0000")

                lisencelabel.Text = strOk
                lisencelabel.ForeColor = okColor

                kecerli = True

            Else
                ' After expiry, SalesEnabled keeps the system usable with a warning; otherwise the
                ' buttons are disabled and kecerli is cleared.
                If runtime.Policy.SalesEnabled = True Then
                    Dim strOk As String = "Lisenziya bitib, amma sistem aktivdir."
                    Dim okColor As Color = ColorTranslator.FromHtml("#ff4500")

                    lisencelabel.Text = strOk
                    lisencelabel.ForeColor = okColor

                    kecerli = True
                Else
                    Dim fullColor As Color = ColorTranslator.FromHtml("#ff4500")

                    lisencelabel.Text = "Lisenziya müddəti bitmişdir"
                    lisencelabel.ForeColor = fullColor

                    DisableAllButtons()
                    kecerli = False
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    Public Sub Serviscontrol()
        Try
            Dim runtime As Foundation.Runtime.RuntimePacket = Foundation.Runtime.NodeVault.LoadSnapshot()
            Dim curTime As Date = Foundation.Runtime.NodeVault.Today
            Dim validDate As Date = runtime.ValidUntil.Date

            ' This mode uses HasElapsed instead of counting days, and it shows Policy.Note1 as the
            ' label text in both expired cases.
            If Foundation.Runtime.NodeVault.HasElapsed(validDate) Then
                If runtime.Policy.SalesEnabled = True Then
                    lisencelabel.Text = runtime.Policy.Note1
                    lisencelabel.ForeColor = Color.Orange

                    kecerli = True
                Else
                    lisencelabel.Text = runtime.Policy.Note1
                    lisencelabel.ForeColor = Color.Red

                    kecerli = False
                    DisableAllButtons()
                End If
            Else
                lisensebarctaticitem.Caption = "Lisenziya " & runtime.Account.Title
                lisencelabel.Text = "Daimi Lisenziya"
                lisencelabel.ForeColor = Color.Green

                kecerli = True
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Only the four sales and shift buttons are disabled; SetControlsState can enable them again.
    ''' </summary>
    Public Sub DisableAllButtons()
        Buttonsales.Enabled = False
        ButtonOpenShift.Enabled = False
        ButtonCloseShift.Enabled = False
        XReportbutton.Enabled = False
    End Sub


    Private Sub giris_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' After a database startup failure the Enter key is ignored. Otherwise Enter takes the
            ' same path as clicking the Enter button.
            If TableLayoutPanel2.Enabled = False Then Return

            If e.KeyCode = Keys.Enter Then
                btnLoginPasswordEnter.PerformClick()

            End If


        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' The registration dialog is not offered in demo mode.
            If IsDemoModeActive() Then
                Return
            End If
            registerinformation.ShowDialog()
            registerinformation.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            haqqindaform.ShowDialog()
            haqqindaform.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)
        Try
            readlogform.ShowDialog()
            readlogform.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles lisencelabel.Click
        Try
            ' A click shows a message only while the license is not valid; a valid license makes
            ' the click do nothing.
            If (Not kecerli) Then
                Lisencemesage.Show("Lisenziyaniz aktiv deyil")
                Return
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub giris_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Try
            Guna2TextBox1.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LabelControl4_Click(sender As Object, e As EventArgs)
        ' The address goes straight to Process.Start with no Try, so a failure here reaches the
        ' click event, unlike the footer link helper.
        Dim site As String = "http://www.evrenia.example/"
        Process.Start(site)
    End Sub

End Class
