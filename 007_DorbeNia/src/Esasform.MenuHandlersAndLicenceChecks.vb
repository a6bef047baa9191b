Imports System.Data.SqlClient
Imports DevExpress.Drawing
Imports System.Diagnostics
Imports System.Drawing
Imports System.IO.Compression
Imports System.Linq
Imports System.Net.Http
Imports DevExpress.Sparkline.Core
Imports DevExpress.XtraEditors
Imports Foundation.Runtime
Partial Public Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Default-instance forms are shown modally and then disposed. The next access through the
    ''' default instance then builds a fresh form instead of reusing a disposed one.
    ''' </summary>
    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        Try
            Bizebraterezi.ShowDialog()
            Bizebraterezi.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem30.ItemClick

        Try
            casterezi.ShowDialog()
            casterezi.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        Try
            qiymetgore.ShowDialog()
            qiymetgore.Dispose()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Switches the main tab to index 4 first. yeni is then called on the default instance before
    ''' it is shown, and Dispose makes the next click start from a new instance.
    ''' </summary>
    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem32.ItemClick
        Try
            Me.SuperTabControl1.SelectedTabIndex = 4
            medaxil.yeni()
            medaxil.ShowDialog()
            medaxil.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        Try
            Me.SuperTabControl1.SelectedTabIndex = 4
            mexaric1.yeni()
            mexaric1.ShowDialog()
            mexaric1.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the two handlers above, but it selects tab index 5 before showing
    ''' kassacixis.
    ''' </summary>
    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick
        Try
            Me.SuperTabControl1.SelectedTabIndex = 5
            kassacixis.yeni()
            kassacixis.ShowDialog()
            kassacixis.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the audit centre directly on the cancelled-sales section, whereas OpenAuditCenter
    ''' opens it on the summary. Both use this form as owner.
    ''' </summary>
    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem31.ItemClick
        Try
            AuditCenterForm.ShowAudit(Me, AuditCenterSection.CancelledSales)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Nəzarət və arxiv", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub BarButtonItem16_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            passivmehsullar.ShowDialog()
            passivmehsullar.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem38_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem38.ItemClick
        Try
            RestartHelper.StartUpdaterAndExit(Nothing)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem37.ItemClick
        Try
            OpenCompanyWebsite()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem16_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        Try
            haqqinda.ShowDialog()
            haqqinda.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick
        OpenAuditCenter()
    End Sub

    ''' <summary>
    ''' Public so other screens can open the audit summary. Errors surface in a message box
    ''' captioned like the cancelled-sales entry.
    ''' </summary>
    Public Sub OpenAuditCenter()
        Try
            AuditCenterForm.ShowAudit(Me, AuditCenterSection.Summary)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Nəzarət və arxiv", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub autoUpdate_ClosingAborted(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each click builds a new instance and shows it owned by this form. Using disposes it once the
    ''' dialog closes, unlike the default-instance forms above.
    ''' </summary>
    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem40.ItemClick
        Try
            Using frm = New CariMenfeetHesablamaForm()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Cari Mənfəət Paneli", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem41.ItemClick
        Try
            Using frm = New TedarukcuQaliqWizardForm()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Tədarükçü qalan məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        OpenDayReport()
    End Sub

    ''' <summary>
    ''' Reached from BarButtonItem42 and, being Public, from outside this form. Each call creates
    ''' and disposes its own report window.
    ''' </summary>
    Public Sub OpenDayReport()
        Try
            Using frm = New GunHesabat()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The dataset table is prepared for the optional permission columns before the table adapter
    ''' is configured, so the adapter is set up against a table that already has them.
    ''' </summary>
    Private Sub ConfigurePermissionData()
        Setistifadeciler.Selahiyetyukle.EnsureOptionalPermissionColumns()
        SelahiyetyukleTableAdapter.ConfigureOptionalPermissionColumns()
    End Sub

    Private Sub BarButtonItem52_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem52.ItemClick
        Try
            Using frm = New CariHesabatReport()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BarButtonItem57_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem57.ItemClick
        Try
            Using frm = New Ambarmehsullar()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(
                Me,
                "Anbarda qalan məhsullar pəncərəsi açıla bilmədi." & Environment.NewLine & ex.Message,
                "Anbarda qalan məhsullar",
                MessageBoxButtons.OK,
                MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItem53_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem53.ItemClick
        Try
            Using frm = New TedarukcuSatisOdenisWizardForm()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, "Tədarükçü satış ödənişi", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub BarButtonItem56_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem56.ItemClick
        Try
            Using frm = New MuhasibatHesabati()
                frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' In demo mode the registration dialog is never shown. Otherwise the default instance is shown
    ''' and disposed like the other dialogs.
    ''' </summary>
    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        Try
            If IsDemoModeActive() Then
                Exit Sub
            End If

            register.ShowDialog()
            register.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Central payment prompt. Checks run in order: demo mode (suppress and return even when
    ''' forced), suppression (skipped when force is True), and an already open payment form. A
    ''' loaded Policy shows odemeforum; otherwise it shows a plain error. A user close on a
    ''' non-forced call silences later automatic prompts.
    ''' </summary>
    Private Sub ShowPaymentFormIfAllowed(message As String, Optional force As Boolean = False)
        Try
            If IsDemoModeActive() Then
                paymentSuppressed = True
                ApplyDemoModeVisualState()
                Return
            End If

            If Not force AndAlso paymentSuppressed Then
                Exit Sub
            End If

            ' Only one payment form may be open at a time. A repeated check while one is on screen
            ' returns without stacking a second dialog.
            If Application.OpenForms.OfType(Of odemeforum).Any() Then
                Exit Sub
            End If

            Dim snapshot = NodeVault.LoadSnapshot()

            If snapshot IsNot Nothing AndAlso snapshot.Policy IsNot Nothing Then
                ' UserClosed is reset before the dialog and read after it, so its value reflects
                ' only the dialog just shown.
                odemeforum.UserClosed = False
                Using odemeformcagir = New odemeforum(message)
                    odemeformcagir.ShowDialog()
                End Using
                ' Forced calls from the label click never set suppression. The user can reopen the
                ' form there without silencing the automatic checks.
                If odemeforum.UserClosed AndAlso Not force Then
                    paymentSuppressed = True
                End If
            ElseIf force OrElse Not paymentSuppressed Then
                CustomMessageError.Show(message)
            End If
        Catch
            If force OrElse Not paymentSuppressed Then
                CustomMessageError.Show(message)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Main subscription check. Demo mode unlocks everything. A missing, inactive or
    ''' node-mismatched snapshot locks the screens. Otherwise Policy.ModeId picks the case: 1
    ''' passive (lock and prompt), 2 permanent (unlock), 3 monthly (ayliqyoxla), anything else
    ''' locked. With silent True, label and buttons still update but no dialog appears.
    ''' </summary>
    Sub lisenziyakontrolayliq(Optional silent As Boolean = False)
        Try

            If IsDemoModeActive() Then
                kecerli = True
                paymentSuppressed = True
                EnableButton()
                ApplyDemoModeVisualState()
                Exit Sub
            End If

            Dim snapshot = NodeVault.LoadSnapshot()
            If snapshot Is Nothing OrElse Not snapshot.Active Then
                lisencelabel.ForeColor = Color.Blue
                lisencelabel.Text = "Abunəlik məlumatları tapılmadı"
                kecerli = False
                DisableAllButtons()
                If Not silent Then
                    CustomMessageError.Show("Abunəlik məlumatı tapılmadı!")
                End If
                Exit Sub
            End If

            ' The snapshot's node key must equal the one NodeVault.GetNodeKey returns now. A
            ' mismatch is handled exactly like a missing or inactive snapshot.
            If Not Object.Equals(snapshot.NodeKey, NodeVault.GetNodeKey()) Then
                lisencelabel.ForeColor = Color.Blue
                lisencelabel.Text = "Abunəlik məlumatları tapılmadı"
                kecerli = False
                DisableAllButtons()
                If Not silent Then
                    CustomMessageError.Show("Abunəlik məlumatı tapılmadı!")
                End If
                Exit Sub
            End If

            ' Policy is read without a null check. If it is Nothing, the exception goes to the
            ' Catch below, which shows its text unless silent and leaves the label and buttons as
            ' they were.
            Dim modeId As Long = snapshot.Policy.ModeId

            Select Case modeId

                Case Is = 1
                    Dim passiveMessage As String = "Abunəliyiniz passivdir. Lütfən texniki dəstəklə əlaqə yaradın."

                    lisencelabel.Text = passiveMessage
                    lisencelabel.ForeColor = Color.Red
                    kecerli = False

                    DisableAllButtons()
                    If Not silent Then
                        ShowPaymentFormIfAllowed(passiveMessage)
                    End If

                Case Is = 2
                    lisencelabel.Text = "Daimi abunəlik"
                    lisencelabel.ForeColor = Color.Green
                    EnableButton()
                    kecerli = True
                    ' A permanent subscription clears suppression, so a later change to a locked
                    ' mode prompts again.
                    paymentSuppressed = False
                Case Is = 3
                    ' The monthly case passes the same silent flag on. ayliqyoxla reloads the
                    ' snapshot itself instead of reusing this one.
                    ayliqyoxla(silent)
                Case Is = 4
                    Dim noLicenseMessage As String = "Abunəlik məlumatları yoxdur"
                    lisencelabel.Text = noLicenseMessage
                    lisencelabel.ForeColor = Color.Red
                    kecerli = False
                    DisableAllButtons()
                    If Not silent Then
                        ShowPaymentFormIfAllowed(noLicenseMessage)
                    End If
                ' Mode 0, negative and unknown values are all treated like mode 4: locked, with
                ' the same message and a payment prompt.
                Case Else
                    Dim emptyLicenseMessage As String = "Abunəlik məlumatları yoxdur"
                    lisencelabel.Text = emptyLicenseMessage
                    lisencelabel.ForeColor = Color.Red
                    kecerli = False
                    DisableAllButtons()
                    If Not silent Then
                        ShowPaymentFormIfAllowed(emptyLicenseMessage)
                    End If
            End Select


        Catch ex As Exception
            If Not silent Then
                MessageBox.Show(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Monthly check based on whole days from NodeVault.Today to ValidUntil's date. Expiry five
    ''' days ahead gives 5, which unlocks with no prompt. One day ahead gives 1, which unlocks and
    ''' prompts. Expiry today gives 0, and any past date gives a negative value; both lock and
    ''' prompt.
    ''' </summary>
    Sub ayliqyoxla(Optional silent As Boolean = False)
        Try
            Dim snapshot = NodeVault.LoadSnapshot()
            Dim today = NodeVault.Today
            Dim validUntil As Date = snapshot.ValidUntil.Date
            Dim remainingDays As Integer = (validUntil - today).Days

            If remainingDays > 1 Then
                Dim infoMessage = "Abunəliyiniz bu tarixdə bitəcək: " & validUntil.ToString("yyyy-MM-dd")
                lisencelabel.Text = infoMessage
                lisencelabel.ForeColor = ColorTranslator.FromHtml("#e74c3c")
                kecerli = True
                EnableButton()
                ' Clearing suppression in both unlocked branches means the one-day warning below
                ' appears on every non-silent check, even if the user closed the payment form
                ' earlier.
                paymentSuppressed = False
            ElseIf remainingDays = 1 Then
                Dim warningMessage = "Abunəliyinizin bitməsinə 1 gün qalıb: " & validUntil.ToString("yyyy-MM-dd")
                lisencelabel.Text = warningMessage
                lisencelabel.ForeColor = ColorTranslator.FromHtml("#ff0000")
                kecerli = True
                EnableButton()
                paymentSuppressed = False
                If Not silent Then
                    ShowPaymentFormIfAllowed(warningMessage)
                End If
            Else
                ' The locked message spans three lines: the notice, the expiry date, and the
                ' payment instruction.
                Dim blockedMessage = "Sisteminiz borca görə bağlanıb." & Environment.NewLine &
                                   "Tarix: " & validUntil.ToString("yyyy-MM-dd") & Environment.NewLine &
                                   "Ödəniş üçün lütfən QR kodu oxudun."
                lisencelabel.Text = blockedMessage
                lisencelabel.ForeColor = ColorTranslator.FromHtml("#ff4500")
                DisableAllButtons()
                kecerli = False
                If Not silent Then
                    ShowPaymentFormIfAllowed(blockedMessage)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Locks the tab panels 2 to 9 and BarSubItem2. It must list the same controls as EnableButton
    ''' so that a lock can be fully undone.
    ''' </summary>
    Public Sub DisableAllButtons()
        SuperTabControlPanel2.Enabled = False
        SuperTabControlPanel3.Enabled = False
        SuperTabControlPanel4.Enabled = False
        SuperTabControlPanel5.Enabled = False
        SuperTabControlPanel6.Enabled = False
        SuperTabControlPanel7.Enabled = False
        SuperTabControlPanel8.Enabled = False
        SuperTabControlPanel9.Enabled = False
        BarSubItem2.Enabled = False

    End Sub

    ''' <summary>
    ''' Exact reverse of DisableAllButtons. It is always called alongside kecerli being set True.
    ''' </summary>
    Public Sub EnableButton()
        SuperTabControlPanel2.Enabled = True
        SuperTabControlPanel3.Enabled = True
        SuperTabControlPanel4.Enabled = True
        SuperTabControlPanel5.Enabled = True
        SuperTabControlPanel6.Enabled = True
        SuperTabControlPanel7.Enabled = True
        SuperTabControlPanel8.Enabled = True
        SuperTabControlPanel9.Enabled = True
        BarSubItem2.Enabled = True
    End Sub

    ''' <summary>
    ''' Lets the user reopen the payment prompt on demand. The message is rebuilt by mode: nothing
    ''' for mode 2, the current label text for mode 3 (recomputed with ayliqyoxla's thresholds only
    ''' if blank), and the label text or a default otherwise. It is then passed with force True.
    ''' Demo mode still blocks the prompt inside ShowPaymentFormIfAllowed.
    ''' </summary>
    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles lisencelabel.Click
        Try
            Dim snapshot = NodeVault.LoadSnapshot()

            ' With no snapshot or Policy, the click does nothing, because no mode can be
            ' determined.
            If snapshot Is Nothing OrElse snapshot.Policy Is Nothing Then
                Exit Sub
            End If

            Dim modeId As Long = snapshot.Policy.ModeId
            ' Starts empty and is shown only if a branch fills it with non-blank text.
            Dim message As String = ""

            Select Case modeId
                Case Is = 1

                    message = "Abunəliyiniz passivdir. Lütfən texniki dəstəklə əlaqə yaradın."

                Case Is = 2
                    Exit Sub

                Case Is = 3
                    message = lisencelabel.Text
                    If String.IsNullOrWhiteSpace(message) Then
                        Dim today = NodeVault.Today
                        Dim validUntil As Date = snapshot.ValidUntil.Date
                        Dim remainingDays As Integer = (validUntil - today).Days

                        If remainingDays > 1 Then
                            message = "Abunəliyiniz bu tarixdə bitəcək: " & validUntil.ToString("yyyy-MM-dd")
                        ElseIf remainingDays = 1 Then
                            message = "Abunəliyinizin bitməsinə 1 gün qalıb: " & validUntil.ToString("yyyy-MM-dd")
                        Else
                            message = "Sisteminiz borca görə bağlanıb." & Environment.NewLine &
                                      "Tarix: " & validUntil.ToString("yyyy-MM-dd") & Environment.NewLine &
                                      "Ödəniş üçün lütfən QR kodu oxudun."
                        End If
                    End If

                Case Else
                    message = If(String.IsNullOrWhiteSpace(lisencelabel.Text), "Abunəlik məlumatları yoxdur", lisencelabel.Text)
            End Select

            If Not String.IsNullOrWhiteSpace(message) Then
                ShowPaymentFormIfAllowed(message, True)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Closes the assistant windows first, then the splash screen, while the main form is still
    ''' closing.
    ''' </summary>
    Private Sub Esasform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            StoreAssistantWindows.Close()
            SplashScreen1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' m_SplashScreen1 is the backing field of the My.Forms default instance. Checking it first
    ''' avoids creating a new splash screen only to close it.
    ''' </summary>
    Private Sub Esasform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            If My.Forms.m_SplashScreen1 IsNot Nothing Then
                SplashScreen1.Close()
            End If
            ' During a restart, shutdown is left to RestartHelper. Otherwise closing the main form
            ' ends the whole application.
            If Not RestartHelper.Restarting Then
                Application.Exit()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Builds the department caption from the stored connection string. ApplicationName is
    ''' preferred unless blank or a known provider default; then InitialCatalog is used; otherwise
    ''' "-". For example, ApplicationName ".Net SqlClient Data Provider" with catalog Sales shows
    ''' Sales.
    ''' </summary>
    Private Sub SetSobeBar()

        Try
            Dim sobelRaw As String = "-"
            If DbConnectionStore.Exists(ConnectionStringLocation) Then
                Dim masterDecrypted As String = DbConnectionStore.ReadConnectionString(ConnectionStringLocation, False)
                Dim masterBuilder As New SqlConnectionStringBuilder(masterDecrypted)
                ' If with two arguments turns Nothing into an empty string, so Trim never runs on
                ' Nothing.
                Dim applicationName As String = If(masterBuilder.ApplicationName, "").Trim()
                Dim initialCatalog As String = If(masterBuilder.InitialCatalog, "").Trim()

                ' SqlConnectionStringBuilder reports ".Net SqlClient Data Provider" (Mono's: "Core .Net
                ' SqlClient Data Provider") when no application name is set. Without this list, such
                ' connections would show the provider name instead of the catalog. The comparison ignores case.
                Dim technicalValues As New List(Of String) From {
                ".Net SqlClient Data Provider",
                "Core .Net SqlClient Data Provider",
                ".NET SqlClient Data Provider",
                "Microsoft .NET Framework Data Provider for SQL Server",
                ".NET Framework Data Provider for SQL Server",
                "System.Data.SqlClient",
                "SqlClient",
                "EntityFramework",
                "Entity Framework",
                "Microsoft EntityFrameworkCore"
            }

                If Not String.IsNullOrWhiteSpace(applicationName) AndAlso Not technicalValues.Exists(Function(v) String.Equals(v, applicationName, StringComparison.OrdinalIgnoreCase)) Then
                    sobelRaw = applicationName
                ElseIf Not String.IsNullOrWhiteSpace(initialCatalog) Then
                    sobelRaw = initialCatalog
                End If
            End If
            BarStaticItem2.Caption = "Şöbə : " & sobelRaw
        Catch
            BarStaticItem2.Caption = "Şöbə : -"
        End Try

    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem44.ItemClick
        Try
            ' The tab is made visible before it is selected, so the selection lands on a shown
            ' tab.
            SuperTabItem8.Visible = True
            SuperTabControl1.SelectedTab = SuperTabItem8
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick
        Try
            sayimraporforum.ShowDialog()
            sayimraporforum.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem46.ItemClick
        Try
            sayilmiyanlarrapor.ShowDialog()
            sayilmiyanlarrapor.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BarStaticItem2_ItemDoubleClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarStaticItem2.ItemDoubleClick
        Try
            ' The dialog result is captured before Dispose. Only OK restarts the application, so
            ' the new database takes effect after the restart, while Cancel leaves the current
            ' session running.
            Dim result = DbDeyisdir.ShowDialog()
            DbDeyisdir.Dispose()
            If result = System.Windows.Forms.DialogResult.OK Then
                RestartHelper.RestartApp()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Asks AutomaticApiUpdateService whether an update is due and, if so, shows the progress
    ''' dialog owned by this form. The form is activated, brought to front and repainted first, so
    ''' the owner is visible behind the dialog.
    ''' </summary>
    Private Sub RunAutomaticApiUpdateIfNeeded()
        ' Declared outside Try so the Catch can dispose an operation that was obtained before the
        ' failure.
        Dim operation As AutomaticApiUpdateOperation = Nothing

        Try
            Dim preparation As AutomaticApiUpdatePreparation = AutomaticApiUpdateService.PrepareCurrentUpdate()

            If Not preparation.ShouldUpdate Then
                Exit Sub
            End If

            operation = preparation.Operation
            Me.Activate()
            Me.BringToFront()
            Me.Update()
            AutomaticApiUpdateProgressForm.ShowUpdateDialog(Me, operation)
        Catch ex As Exception
            ' Failures are written only to trace output. The user sees no message and the form
            ' keeps running.
            Trace.WriteLine("Automatic API update window failed: " & ex.ToString())
            ' The operation is disposed only on the failure path. After a successful
            ' ShowUpdateDialog call, this method does not dispose it.
            If operation IsNot Nothing Then
                operation.Dispose()
            End If
        End Try
    End Sub


End Class
