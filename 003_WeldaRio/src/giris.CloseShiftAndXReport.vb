Imports System.IO.Compression
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.FluentDesignSystem
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports QRCoder
Imports ZeroMQ
Imports System.Security.Cryptography

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Closes the shift on the first configured register type, checked in a fixed order: cashpos,
    ''' wizarpos, datapay, omnitech, nba. The form is disabled for the whole operation and
    ''' re-enabled in Finally. That way every path restores the form and closes the splash,
    ''' including the early Return when no type is set and any exception.
    ''' </summary>
    Private Async Sub ButtonCloseShift_Click(sender As Object, e As EventArgs) Handles ButtonCloseShift.Click
        ' The licence check runs before the form is disabled or any splash is shown, so a refusal
        ' leaves the screen untouched.
        If Not kecerli Then
            Lisencemesage.Show("Lisenziyanız aktiv deyil")
            Return
        End If

        ' Each Await hands control back to the message loop while the register call runs.
        ' Disabling the whole form keeps the user from clicking this or any other button during
        ' that time.
        Me.Enabled = False
        Try

            ShowSplash("Növbənin vəziyyəti yoxlanılır...")

            ' Only one branch runs even when several flags are set, and earlier flags take
            ' precedence. For example, with both wizarpos and nba set, only the WizarPos close
            ' runs.
            If My.Settings.cashpos Then
                SetLabelLogin("Növbə bağlanır, lütfən gözləyin...",
                              Color.Black, False)
                ' The wait form label is written only while the splash is visible, so nothing
                ' changes if ShowSplash did not bring it up.
                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlanır, lütfən gözləyin..."
                End If

                ' The register address comes from the current row of NbaayarBindingSource, read as
                ' the ip and port columns.
                Dim ip As String = NbaayarBindingSource.Current("ip")
                Dim port As String = NbaayarBindingSource.Current("port")

                ' The command name "closeShift" selects the register operation. The request
                ' carries the session token and, as cashier, the istifadeci value of the current
                ' user row.
                Dim command = New CashRegisterCommand(Of CloseShiftParameters)("closeShift", ip, port, False) With {
                       .Data = New CloseShiftParameters() With {.AccessToken = token,
                            .cashier = IstifadecilerBindingSource.Current("istifadeci")}
                       }
                ' The value 10 is passed to ExecuteAsync along with the expected response type,
                ' and the handler resumes when the response arrives.
                Dim response = Await command.ExecuteAsync(Of CloseShiftResponseData)(10)

                ' A response code of 0 counts as success. Any other code throws with the response
                ' message, which the Catch below replaces with a generic failure label.
                If response.Code = 0 Then
                    ' Once the shift is closed, only opening a new one remains available. Sales
                    ' and the X report stay disabled until a shift is opened again.
                    ButtonOpenShift.Enabled = True
                    ButtonCloseShift.Enabled = False
                    Buttonsales.Enabled = False
                    XReportbutton.Enabled = False
                    SetLabelLogin("Növbə bağlıdır",
                             Color.Red, False)

                    If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                        WaitForm3.LabelControl1.Text = "Növbə bağlıdır"
                    End If
                Else
                    Throw New Exception(response.Message)
                End If

            ElseIf My.Settings.wizarpos Then
                SetLabelLogin("Növbə bağlanır, WizarPos lütfən gözləyin...",
                              Color.Black, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlanır, WizarPos lütfən gözləyin..."
                End If

                ' If the WizarPos close throws, control jumps to Catch and the button states set
                ' below are never applied.
                Await CloseShift_Wizarpos()

                ButtonOpenShift.Enabled = True
                ButtonCloseShift.Enabled = False
                Buttonsales.Enabled = False
                XReportbutton.Enabled = False
                SetLabelLogin("Növbə bağlandı (WizarPos)",
                         Color.Red, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlandı (WizarPos)"
                End If

            ElseIf My.Settings.datapay Then
                SetLabelLogin("Növbə bağlanır, DataPay lütfən gözləyin...",
                              Color.Black, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlanır, DataPay lütfən gözləyin..."
                End If

                ' The DataPay close is awaited before the buttons change, so a failure leaves the
                ' previous button states as they were.
                Await CloseShift_DataPay()
                ButtonOpenShift.Enabled = True
                ButtonCloseShift.Enabled = False
                Buttonsales.Enabled = False
                XReportbutton.Enabled = False
                SetLabelLogin("Növbə bağlıdır (DataPay)",
                             Color.Red, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlıdır (DataPay)"
                End If

            ElseIf My.Settings.omnitech Then
                SetLabelLogin("Növbə bağlanır, Omnitech lütfən gözləyin...",
                              Color.Black, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlanır, Omnitech lütfən gözləyin..."
                End If

                ' The Omnitech close follows the same pattern: buttons change only after the
                ' awaited call completes without an exception.
                Await CloseShift_Omnitech()
                ButtonOpenShift.Enabled = True
                ButtonCloseShift.Enabled = False
                Buttonsales.Enabled = False
                XReportbutton.Enabled = False

                SetLabelLogin("Növbə bağlıdır (Omnitech)",
                             Color.Red, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlıdır (Omnitech)"
                End If

            ElseIf My.Settings.nba Then
                SetLabelLogin("Növbə bağlanır, NBA lütfən gözləyin...",
                              Color.Black, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlanır, NBA lütfən gözləyin..."
                End If

                Await CloseShift_Nba()

                SetLabelLogin("Növbə bağlıdır (NBA)",
                             Color.Red, False)

                If SplashScreenManager1 IsNot Nothing AndAlso SplashScreenManager1.IsSplashFormVisible Then
                    WaitForm3.LabelControl1.Text = "Növbə bağlıdır (NBA)"
                End If

            Else
                ' The Return still passes through Finally, so the splash closes and the form is
                ' enabled again.
                CustomMessageError.Show("Heç bir POS tipi seçilməyib.")
                Return
            End If
        Catch ex As Exception
            ' A failure from any register branch ends here and shows only this label.
            SetLabelLogin("Növbə bağlana bilmədi", Color.Red, False)
        Finally
            ' Runs on success, on failure and on the early Return alike.
            CloseSplash()
            Me.Enabled = True
        End Try
    End Sub


    ''' <summary>
    ''' Requests an interim X report from the configured register, checking the types in the same
    ''' order as the shift close. This handler neither disables the form nor shows a splash.
    ''' </summary>
    Private Async Sub XReportbutton_Click(sender As Object, e As EventArgs) Handles XReportbutton.Click

        If Not kecerli Then
            Lisencemesage.Show("Lisenziyaniz aktiv deyil")
            Exit Sub
        End If

        If My.Settings.cashpos Then
            Dim ip As String = NbaayarBindingSource.Current("ip")
            Dim port As String = NbaayarBindingSource.Current("port")

            ' Built like the closeShift request, but with the command "getXReport" and only the
            ' access token as data.
            Dim command = New CashRegisterCommand(Of XReportParameters)("getXReport", ip, port, False) With {
               .Data = New XReportParameters() With {.AccessToken = token}
            }
            Try
                Dim response = Await command.ExecuteAsync(Of XReportResponseData)(10)
                If response.Code <> 0 Then
                    CustomMessageError.Show(response.Message)
                End If
            Catch ex As Exception
                CustomMessageError.Show(ex.Message)
            End Try
        ElseIf My.Settings.wizarpos Then
            Await XReport_Wizarpos()
        ElseIf My.Settings.datapay Then
            Await XReport_DataPay()
        ElseIf My.Settings.omnitech Then
            Await XReport_Omnitech()
        ElseIf My.Settings.nba Then
            Await XReport_Nba()
        End If

    End Sub

    ''' <summary>
    ''' Starts a backup through backupManager when the label is clicked. The Catch has an empty
    ''' body, so an exception from the backup produces no message here.
    ''' </summary>
    Private Async Sub backuplabel_Click(sender As Object, e As EventArgs) Handles backuplabel.Click
        Try
            Await backupManager.StartBackup()
        Catch ex As Exception

        End Try
    End Sub

End Class
