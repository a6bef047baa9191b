Imports System.IO
Imports DevComponents.DotNetBar
Partial Public Class Esasform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' ResolveWyUpdateProbe fills this with the executable to run, the directory to run it from and
    ''' the path shown while checking. It returns Nothing when nothing is found.
    ''' </summary>
    Private Class WyUpdateProbe
        Public Property ExecutablePath As String
        Public Property WorkingDirectory As String
        Public Property DisplayPath As String
    End Class

    ''' <summary>
    ''' ExitCode decides the status shown: 2 means a newer version exists, 0 means up to date, and
    ''' any other code is reported with Message.
    ''' </summary>
    Private Class WyUpdateProbeResult
        Public Property ExitCode As Integer
        Public Property Message As String
    End Class

    ''' <summary>
    ''' The guard order matters. A missing probe is reported even while a check is running. A check
    ''' already in progress is never started twice. Unless force is True, a call is dropped if the
    ''' last check began less than UpdateStatusCheckInterval ago; with a 30 minute interval, a call
    ''' 10 minutes later returns without work.
    ''' </summary>
    Private Async Sub BeginWyUpdateStatusCheck(Optional force As Boolean = False)
        Dim probe = ResolveWyUpdateProbe()

        If probe Is Nothing Then
            SetUpdateStatus("Yeniləmə yoxlanmadı", "wyUpdate.exe və client.wyc tapılmadı.", False)
            Return
        End If

        If UpdateStatusCheckInProgress Then
            Return
        End If

        ' MinValue means no check has run yet, so the first call always passes this throttle.
        If Not force AndAlso LastUpdateStatusCheckUtc <> DateTime.MinValue AndAlso DateTime.UtcNow - LastUpdateStatusCheckUtc < UpdateStatusCheckInterval Then
            Return
        End If

        Try
            UpdateStatusCheckInProgress = True
            ' The time is recorded when the check starts, not when it ends, so a failed check
            ' still counts toward the interval.
            LastUpdateStatusCheckUtc = DateTime.UtcNow
            UpdateStatusWyUpdatePath = probe.ExecutablePath
            SetUpdateStatus("Yeniləmə yoxlanılır", "Yoxlanılır: " & probe.DisplayPath, False)

            ' RunWyUpdateQuickCheck runs on a thread-pool thread. After the Await, this method
            ' resumes on the UI thread, so the SetUpdateStatus calls below update controls from
            ' that thread.
            Dim result As WyUpdateProbeResult = Await Task.Run(Function() RunWyUpdateQuickCheck(probe))

            ' The flag is cleared before the status is shown so later calls are not blocked. The
            ' Catch also clears it, so an exception never leaves it set.
            UpdateStatusCheckInProgress = False

            Select Case result.ExitCode
                Case 2
                    SetUpdateStatus("YENİLƏMƏ VAR", "Yeni versiya tapıldı. Yeniləməni başlatmaq üçün klikləyin.", True)
                Case 0
                    SetUpdateStatus("Ən son versiya", "Proqram ən son versiyadadır.", False)
                Case Else
                    SetUpdateStatus("Yeniləmə yoxlanmadı", result.Message, False)
            End Select
        Catch ex As Exception
            UpdateStatusCheckInProgress = False
            SetUpdateStatus("Yeniləmə yoxlanmadı", ex.Message, False)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception from StartBackup is caught here and its message is shown to the user.
    ''' </summary>
    Private Async Sub backuplabel_Click(sender As Object, e As EventArgs) Handles backuplabel.Click

        Try

            Await backupManager.StartBackup()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The 300 ms delay returns control to the message loop, so the window paints before the
    ''' startup work below runs.
    ''' </summary>
    Private Async Sub Esasform_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Await Task.Delay(300)
        RunAutomaticApiUpdateIfNeeded()
        Try
            ' backuplabel_Click uses the backupManager created here.
            backupManager = New BackupManager

            lisenziyakontrolayliq(False)
            ' Licence synchronisation is skipped in demo mode.
            If Not IsDemoModeActive() Then
                LicenseDatabaseSyncService.SyncCurrentLicense()
            End If
            CheckBackupStatus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This call sits outside the Try and passes force True. The update check therefore runs
        ' even if licence or backup setup threw, and it ignores the interval.
        Me.BeginWyUpdateStatusCheck(True)

    End Sub
    Private Sub SuperTabControl1_SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs) Handles SuperTabControl1.SelectedTabChanged
        Try

            Dim tabItem = TryCast(e.NewValue, SuperTabItem)
            If tabItem Is Nothing Then Exit Sub

            ' Tabs are matched by their Name string, so a renamed SuperTabItem matches no Case and
            ' its data never loads.
            Select Case tabItem.Name
                Case "SuperTabItem2"
                    Try
                        If Not Stoklarcontrol1.IsDataLoaded Then
                            Stoklarcontrol1.EnsureDataLoaded()
                        End If

                        Stoklarcontrol1.ResetFiltersAndSearch(False)
                    Catch
                        If File.Exists("xml\stoksiyahi.xml") Then
                            File.Delete("xml\stoksiyahi.xml")
                        End If

                        Stoklarcontrol1.IsDataLoaded = False
                        Stoklarcontrol1.EnsureDataLoaded()
                        Stoklarcontrol1.ResetFiltersAndSearch(False)
                    End Try

                Case "SuperTabItem3"
                    ' This tab and the ones below set IsDataLoaded only after gridyukle returns.
                    ' If gridyukle throws, the flag stays False and the next selection tries
                    ' again.
                    If Not Caricontrol1.IsDataLoaded Then
                        Caricontrol1.gridyukle()
                        Caricontrol1.IsDataLoaded = True
                    End If
                Case "SuperTabItem4"
                    If Not Alislarcontrol1.IsDataLoaded Then
                        Alislarcontrol1.gridyukle()
                        Alislarcontrol1.IsDataLoaded = True
                    End If
                Case "SuperTabItem5"
                    If Not Satiscontrol1.IsDataLoaded Then
                        Satiscontrol1.gridyukle()
                        ' Both dates are set before yukle, so the first load reads a range of
                        ' today at midnight.
                        Satiscontrol1.DateEdit1.EditValue = DateTime.Today
                        Satiscontrol1.DateEdit2.EditValue = DateTime.Today
                        Satiscontrol1.yukle()


                        Satiscontrol1.IsDataLoaded = True
                    End If
                Case "SuperTabItem6"
                    If Not Qebzlercontrol1.IsDataLoaded Then

                        Qebzlercontrol1.gridyukle()
                        Qebzlercontrol1.DateEdit1.EditValue = DateTime.Today
                        ' The end date is today at 23:59:59, so the range covers the whole day,
                        ' from 00:00:00 to 23:59:59. The sales tab uses midnight for both dates.
                        Qebzlercontrol1.DateEdit2.EditValue = DateTime.Today.AddHours(23).AddMinutes(59).AddSeconds(59)
                        Qebzlercontrol1.yukle()
                        Qebzlercontrol1.IsDataLoaded = True
                    End If


            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub BarButtonItem48_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem48.ItemClick
        Try
            Dim baseDirectory As String = Application.StartupPath
            ' The path is built from Application.StartupPath, so unlike the stock cache file it
            ' does not depend on the current directory.
            Dim sendMailPath As String = Path.Combine(baseDirectory, "emailsend\Sendmail.exe")

            If File.Exists(sendMailPath) Then
                Process.Start(sendMailPath)
            Else
                MessageBox.Show("Sendmail.exe tapılmadı!", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BarButtonItem49_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem49.ItemClick


        Try

            ' Dispose runs once the modal dialog closes. Any exception from either call is
            ' discarded.
            Excelimport.ShowDialog()
            Excelimport.Dispose()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem51.ItemClick
        Try
            Dim snapshot = Foundation.Runtime.NodeVault.LoadSnapshot()
            If snapshot Is Nothing OrElse snapshot.Policy Is Nothing Then Exit Sub

            ' Mode 2 shows nothing. Mode 1 shows a fixed message. Mode 3 prefers the label text
            ' and otherwise builds a message from the days left. Any other mode uses the label
            ' text, or a fallback message when the label is blank.
            Dim currentMode As Long = snapshot.Policy.ModeId
            Dim displayText As String = ""

            Select Case currentMode
                Case 1
                    displayText = "Abunəliyiniz passivdir. Lütfən texniki dəstəklə əlaqə yaradın."
                Case 2
                    Exit Sub
                Case 3
                    displayText = lisencelabel.Text

                    If String.IsNullOrWhiteSpace(displayText) Then
                        ' Days are counted between dates only, so the time of day is ignored. If
                        ' ValidUntil is 5 days after Today, daysLeft is 5 and the end date is
                        ' shown. If it is 1, the one-day message is shown. At 0 or below, the
                        ' expired message is shown.
                        Dim daysLeft As Integer = (snapshot.ValidUntil.Date - Foundation.Runtime.NodeVault.Today).Days

                        If daysLeft > 1 Then
                            displayText = "Abunəliyiniz bu tarixdə bitəcək: " & snapshot.ValidUntil.Date.ToString("yyyy-MM-dd")
                        ElseIf daysLeft = 1 Then
                            displayText = "Abunəliyinizin bitməsinə 1 gün qalıb: " & snapshot.ValidUntil.Date.ToString("yyyy-MM-dd")
                        Else
                            displayText = "Sisteminiz borca görə bağlanıb." & Environment.NewLine & "Abunəliyinizin müddəti bu tarixdə bitmişdir: " & snapshot.ValidUntil.Date.ToString("yyyy-MM-dd")
                        End If
                    End If

                Case Else
                    displayText = If(String.IsNullOrWhiteSpace(lisencelabel.Text), "Abunəlik məlumatları yoxdur", lisencelabel.Text)
            End Select

            ' Only non-blank text reaches ShowPaymentFormIfAllowed, always with False. Any
            ' exception in this handler is discarded.
            If Not String.IsNullOrWhiteSpace(displayText) Then
                ShowPaymentFormIfAllowed(displayText, False)
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
