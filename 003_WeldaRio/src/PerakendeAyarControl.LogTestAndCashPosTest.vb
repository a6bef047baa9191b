Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Saves the log settings first and stops if that returns False. Then it sends one test log
    ''' e-mail on a worker thread and shows the returned status text in the log status label.
    ''' </summary>
    Private Async Sub SimpleButtonLogTest_Click(sender As Object, e As EventArgs) Handles SimpleButtonLogTest.Click
        Try
            ' This returns before the button is disabled. The Finally block still runs and sets
            ' Enabled again from the two log check boxes.
            If Not LogAyarlariSaxla(True, False) Then
                Return
            End If

            LabelControlLogStatus.Text = "Test email gonderilir..."
            ' Disabled while sending, so a second click cannot start another send.
            SimpleButtonLogTest.Enabled = False

            ' Read here on the UI thread, because the lambda below runs on a thread-pool thread
            ' where controls must not be touched.
            Dim testEmail As String = TextEditLogEmail.Text.Trim()

            ' Task.Run keeps the blocking send off the UI thread. After Await, the code goes on in
            ' the UI context, so the label can be set.
            Dim status As String = Await Task.Run(Of String)(Function() PerakendeLogEmailService.SendTestEmail(testEmail))
            ' Shows whatever text SendTestEmail returned, whether the send succeeded or not.
            LabelControlLogStatus.Text = status
        Catch ex As Exception
            ' Any exception, from saving or from sending, is written through the logger and its
            ' message is shown in the status label.
            PerakendeSatisLogger.Write(ex, "Test log email gonderilmedi.", "SimpleButtonLogTest_Click")
            LabelControlLogStatus.Text = "Test email gonderilmedi: " & ex.Message
        Finally
            ' The button is re-enabled only when both logging and log e-mail are checked, e.g.
            ' logging on with e-mail off leaves it disabled.
            SimpleButtonLogTest.Enabled = CheckEditLogEnabled.Checked AndAlso CheckEditLogEmailEnabled.Checked
        End Try
    End Sub

    Partial Private NotInheritable Class GeneralSettingsSnapshot
        ''' <summary>
        ''' Plain properties with no logic, holding the general, interaction and log settings as one
        ''' set of values.
        ''' </summary>
        Public Property ReceiptEnabled As Boolean
        Public Property FullScreen As Boolean
        Public Property CombineProducts As Boolean
        Public Property DifferentPaymentEnabled As Boolean
        Public Property PreventOutOfStockSale As Boolean
        Public Property ShowRemainingQuantity As Boolean
        Public Property ShowNoteWindow As Boolean
        Public Property BarcodeReaderEnabled As Boolean
        Public Property LargeProductNames As Boolean
        Public Property BackupWarningEnabled As Boolean
        Public Property InteractionSettings As PerakendeSatisInteractionSettings
        Public Property LogEnabled As Boolean
        Public Property LogEmailEnabled As Boolean
        Public Property LogEmail As String
        Public Property LogIntervalHours As Integer
        Public Property LogRetentionDays As Integer
    End Class

    ''' <summary>
    ''' Shows a wait form, calls InitializeCashRegister, then logs in through
    ''' cashRegister.KasLoginAsync. The returned access token is stored in token.
    ''' </summary>
    Public Async Function Login_Wizarpos() As Task
        Dim ownerForm As Form = Me.FindForm
        ' FindForm returns Nothing while the control is not on a form. Then no splash is shown,
        ' but the labels are still updated.
        If ownerForm IsNot Nothing Then
            SplashScreenManager.ShowForm(ownerForm, GetType(WaitForm3), True, True, False)
        End If
        WaitForm3.LabelControl1.Text = "Kassa ilə əlaqə qurulur, lütfən gözləyin..."
        ' Runs outside the Try, so an exception from it goes to the caller instead of the Catch
        ' below.
        InitializeCashRegister()
        Try


            WaitForm3.LabelControl1.Text = "Kassaya giriş olunur, lütfən gözləyin..."
            LabelControl10.Text = "Kassaya giriş olunur, lütfən gözləyin..."

            ' Əmri icra et və cavabı al
            Dim loginResponse As KasLoginResponse = Await cashRegister.KasLoginAsync()

            ' Uğurlu olarsa, istifadəçini bildir
            token = loginResponse.Data.AccessToken
            ' Reached only when KasLoginAsync completed and its response had Data. A Nothing Data
            ' throws and goes to the Catch.
            WaitForm3.LabelControl1.Text = "Giriş uğurlu"
            LabelControl10.Text = "Giriş uğurlu"
            LabelControl10.ForeColor = Color.Green

            SplashScreenManager.CloseForm(False)

        Catch ex As Exception
            ' Xəta halında
            SplashScreenManager.CloseForm(False)
            WaitForm3.LabelControl1.Text = "Xəta baş verdi"
            LabelControl10.Text = "Kassa ilə əlaqə yoxdur"
            LabelControl10.ForeColor = Color.Red
            ' The modal box comes after the label has already turned red.
            MessageBox.Show("Kassaya giriş zamanı bir səhv baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

    ''' <summary>
    ''' Checks the endpoint, pings it, then sends a "toLogin" command with factory number, PIN and
    ''' role to the endpoint and port. A returned access token is stored in token.
    ''' </summary>
    Public Async Sub Cashpostest()
        Try
            ' Only the endpoint box is tested. A non-numeric port fails at CInt below and goes to
            ' the outer Catch, which also shows a message box.
            If TextBoxEndpoint.Text = "" Then


                MessageBox.Show("Bütün xanaları doldurmağınız şərtdir.")
                LabelControl10.Text = "Bütün xanaları doldurmağınız şərtdir."
                LabelControl10.ForeColor = Color.Red
                Return

            End If
            ' A host that does not answer the ping gets the network-failure text, and no login is
            ' tried.
            If My.Computer.Network.Ping(TextBoxEndpoint.Text) Then

                LabelControl10.Show()
                LabelControl10.Text = "Əlaqə qurulur, zəhmət olmasa gözləyin..."
                LabelControl10.ForeColor = Color.Black
                Dim cashRegisterLogin As New CashRegisterCommand(Of LoginParameters)("toLogin", TextBoxEndpoint.Text, CInt(TextBoxPort.Text), False)
                cashRegisterLogin.Data = New LoginParameters With
     {
         .CashregisterFactoryNumber = TextBoxFactoryNumber.Text,
         .password = TextBoxPin.Text,
         .username = TextBoxRole.Text
     }
                ' This inner Catch turns any failure of the command, including a response with no
                ' Data, into the device-failure text, with no message box.
                Try


                    ' Send the command asynchronously
                    Dim response As ResponseModel(Of LoginResponseData) = Await cashRegisterLogin.ExecuteAsync(Of LoginResponseData)(10)

                    ' A response with Data but no token counts as a failed test, and token keeps
                    ' its previous value.
                    If Not response.Data.AccessToken Is Nothing Then
                        token = response.Data.AccessToken
                        LabelControl10.Text = "Test uğurlu. Əlaqə quruldu."
                        LabelControl10.ForeColor = Color.Green
                    Else
                        LabelControl10.Text = "Test uğursuz."
                        LabelControl10.ForeColor = Color.Red
                    End If

                Catch ex As Exception
                    LabelControl10.Text = "Cihaz ilə əlaqə qurulmadı. Test uğursuz."
                    LabelControl10.ForeColor = Color.Red
                End Try
            Else
                LabelControl10.Text = "Şəbəkə bağlantısı uğursuzdur."
                LabelControl10.ForeColor = Color.Red
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            LabelControl10.Text = "Xəta baş verdi: " & ex.Message
            LabelControl10.ForeColor = Color.Red
        End Try
    End Sub

    ''' <summary>
    ''' Tests the first checked register type, in the order Cashpos, Wizarpos, DataPay, Omnitech,
    ''' NBA. The starting text is replaced at once by the brand text.
    ''' </summary>
    Private Async Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        UpdateLabel("Əməliyyat başlayır...", Color.Black)

        ' CheckEdit10 and CheckEdit11 are used without the Nothing check that the last three get.
        If CheckEdit10.Checked Then

            UpdateLabel("Cashpos Sunmi ilə əlaqə qurulur zəhmət olmasa gözləyin..", Color.Black)
            ' Cashpostest is an Async Sub and is not awaited. The handler ends while its ping and
            ' login are still running and updating the label.
            Cashpostest()

        ElseIf CheckEdit11.Checked Then
            UpdateLabel("Wizarpos Sunmi ilə əlaqə qurulur zəhmət olmasa gözləyin..", Color.Black)

            Await Login_Wizarpos()
        ElseIf Not (CheckEditDataPay Is Nothing) AndAlso CheckEditDataPay.Checked Then

            UpdateLabel("DataPay kassa ilə əlaqə qurulur, zəhmət olmasa gözləyin..", Color.Black)

            Await TestLogin_DataPay()


        ElseIf Not (CheckEditOmnitech Is Nothing) AndAlso CheckEditOmnitech.Checked Then

            UpdateLabel("Omnitech kassa ilə əlaqə qurulur, zəhmət olmasa gözləyin..", Color.Black)

            Await TestLogin_Omnitech()


        ElseIf Not (CheckEditNba Is Nothing) AndAlso CheckEditNba.Checked Then

            UpdateLabel("NBA kassa ilə əlaqə qurulur, zəhmət olmasa gözləyin..", Color.Black)

            Await TestLogin_Nba()


        Else
            ' Shown when no type is checked, and nothing is sent.
            UpdateLabel("Zəhmət olmasa, əməliyyat növünü seçin.", Color.Red)
            Return

        End If

    End Sub

End Class
