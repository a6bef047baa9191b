Imports DevExpress.XtraBars
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports Guna.UI2.WinForms
Imports System.IO

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' Any exception here, including a non-boolean tarixce value failing Convert.ToBoolean, is
    ''' swallowed by the empty Catch, so the click just does nothing.
    ''' </summary>
    Private Sub btntarixce_Click_1(sender As Object, e As EventArgs) Handles btntarixce.Click
        Try
            If kecerli = False Then
                Lisencemesage.Show("Lisenziyaniz aktiv deyil")
                Exit Sub
            End If
            ' skip stays False when there is no current permission row or the tarixce column is
            ' DBNull, so those users always get the parol dialog.
            Dim skip As Boolean = False
            Dim view As DataRowView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If view IsNot Nothing Then
                If Not IsDBNull(view("tarixce")) Then
                    skip = Convert.ToBoolean(view("tarixce"))
                End If
            End If
            If skip Then
                TarixceAc()
            Else
                ' On the password path this form never opens history itself; TarixceAc goes to
                ' parol as TarixceCallback, and KaynakForm tells the dialog which screen asked.
                Dim psdform As New parol()
                psdform.KaynakForm = "Tarixce"
                psdform.TarixceCallback = AddressOf TarixceAc
                psdform.ShowDialog()
                ' Disposed right after the modal dialog closes, so every click builds a fresh
                ' parol.
                psdform.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TarixceAc()
        ' tarixce is used through its default instance; disposing it after ShowDialog makes the
        ' next access create a new form with fresh state.
        tarixce.ShowDialog()
        tarixce.Dispose()
    End Sub

    Private Sub btnhesabat_Click(sender As Object, e As EventArgs) Handles btnhesabat.Click
        Try
            If kecerli = False Then
                Lisencemesage.Show("Lisenziyaniz aktiv deyil")
                Exit Sub
            End If
            ' Same gate as history but on the nbxreport column; a missing row or DBNull sends the
            ' user to parol, which gets RaporAc as HesabatCallback.
            Dim skip As Boolean = False
            Dim view As DataRowView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If view IsNot Nothing Then
                If Not IsDBNull(view("nbxreport")) Then
                    skip = Convert.ToBoolean(view("nbxreport"))
                End If
            End If
            If skip Then
                RaporAc()
            Else
                Dim psdform As New parol()
                psdform.KaynakForm = "Hesabat"
                psdform.HesabatCallback = AddressOf RaporAc
                psdform.ShowDialog()
                psdform.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaporAc()
        ' Report tab-ını aç, listBox, comboBox və reports siyahısını yenilə
        reporttapbage.Show()
        ' Both lists are cleared before reloading, because the user control keeps its items
        ' between openings and would otherwise show every entry again.
        Reportsusercontrol1.ListBoxControl1.Items.Clear()
        Reportsusercontrol1.ComboBox1.Items.Clear()
        Reportsusercontrol1.printeryukle()
        ' Set after printeryukle has filled the combo, so the saved report printer from terminal
        ' settings record 0 is shown as the current choice.
        Reportsusercontrol1.ComboBox1.Text = TerminalPrinterSettingsRepository.Load(0).ReportPrinterName
        Reportsusercontrol1.listdoldur()
        Reportsusercontrol1.tarix()
        Reportsusercontrol1.reportsyukle()
    End Sub


    Private Sub btnsatis_Click(sender As Object, e As EventArgs) Handles btnsatis.Click
        Try
            If kecerli = False Then
                Lisencemesage.Show("Lisenziyaniz aktiv deyil")
                Exit Sub
            End If

            ' The vattype column is always hidden on this path, whatever fiscal device is
            ' configured.
            perakendesatis.GridView1.Columns("vattype").Visible = False

            perakendesatis.ShowDialog()
            ' Disposing the default instance means the next sales button click gets a new
            ' perakendesatis, so column visibility set here does not carry over.
            perakendesatis.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnparametr_Click(sender As Object, e As EventArgs) Handles btnparametr.Click
        Try
            ShowParametersTab()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnlogout_Click(sender As Object, e As EventArgs) Handles btnlogout.Click
        Try
            ' Logout returns to the first tab, clears and hides the status-bar items, hides the
            ' main panel and puts focus back in the numeric code box.
            XtraTabPage1.Show()
            lisensebarctaticitem.Caption = ""
            BarStaticItem2.Caption = ""
            BarStaticItem3.Caption = ""
            lisensebarctaticitem.Visibility = BarItemVisibility.Never
            BarStaticItem2.Visibility = BarItemVisibility.Never
            BarStaticItem3.Visibility = BarItemVisibility.Never
            BarButtonItem1.Visibility = BarItemVisibility.Never
            BarStaticItem5.Visibility = BarItemVisibility.Never
            PanelControl1.Hide()
            Guna2TextBox1.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Guna2TileButton1_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Try
            ' The string passed is a source tag for the shutdown coordinator; on failure the error
            ' is logged under the same tag and then shown to the user.
            ApplicationShutdownCoordinator.RequestExit("giris.MainMenuExitButton")
        Catch ex As Exception
            PerakendeSatisLogger.Write("giris.MainMenuExitButton", ex, "")
            XtraMessageBox.Show("Proqram bağlanarkən xəta baş verdi: " & ex.Message, "Çıxış", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub SimpleButton15_Click_1(sender As Object, e As EventArgs) Handles Buttonsales.Click
        Try
            If kecerli = False Then
                Lisencemesage.Show("Lisenziyaniz aktiv deyil")
                Exit Sub
            End If
            ' The token is handed over before ShowDialog so the sales form has it while it loads.
            perakendesatis.token = token

            ' The cashpos, datapay and omnitech flags show the VAT type column, and the wizarpos
            ' and nba flags hide it; if no flag is set, visibility is left as the new instance has
            ' it.
            If My.Settings.cashpos OrElse My.Settings.datapay OrElse My.Settings.omnitech Then
                perakendesatis.GridView1.Columns("vattype").Visible = True
            ElseIf My.Settings.wizarpos OrElse My.Settings.nba Then
                perakendesatis.GridView1.Columns("vattype").Visible = False
            End If

            perakendesatis.ShowDialog()
            perakendesatis.Dispose()

        Catch ex As Exception
            ' Unlike the other buttons, a failure here is reported to the user with the exception
            ' message.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Guna2TileButton_Click(sender As Object, e As EventArgs) Handles GunaAdvenceTileButton4.Click
        Try
            ' PerformClick goes through btnhesabat_Click, so this tile gets the same licence and
            ' permission checks as the report button.
            btnhesabat.PerformClick()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub GunaAdvenceTileButton3_Click(sender As Object, e As EventArgs) Handles GunaAdvenceTileButton3.Click
        Try
            ' Forwards to btnparametr, whose handler opens the parameters tab.
            btnparametr.PerformClick()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Guna2TileButton8_Click(sender As Object, e As EventArgs) Handles Gunazethesabat.Click
        Try
            zhesabat.ShowDialog()
            ' Disposing the default instance makes the next open start with a new zhesabat form.
            zhesabat.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Guna2TileButton7_Click(sender As Object, e As EventArgs) Handles Guna2TileButton7.Click
        Try
            ' Same shutdown path as the main exit button but under its own tag; errors are only
            ' shown, not logged.
            ApplicationShutdownCoordinator.RequestExit("giris.SecondaryExitButton")
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Guna2TileButton1_Click_1(sender As Object, e As EventArgs) Handles Guna2TileButton1.Click
        Try
            readlogform.ShowDialog()
            readlogform.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub giris_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' Integer division centres the flow panel horizontally, rounding down when the spare width
        ' is odd; its top is fixed at 70 pixels.
        FlowLayoutPanel2.Location = New System.Drawing.Point((Me.ClientSize.Width - FlowLayoutPanel2.Width) \ 2, 70)
        CenterTableLayoutPanel()
    End Sub

    Private Sub CenterTableLayoutPanel()
        TableLayoutPanel1.Left = (Me.ClientSize.Width - TableLayoutPanel1.Width) \ 2
        ' The top margin is 7% of the client height but never under 40: a height of 800 gives 56,
        ' and a height of 500 gives 35, which is raised to 40.
        Dim topMargin As Integer = Math.Max(40, CInt(Me.ClientSize.Height * 0.07))
        TableLayoutPanel1.Top = topMargin
    End Sub

    Private Sub Guna2TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles Guna2TextBox1.KeyDown
        Try
            ' The admin code is read only while TableLayoutPanel2 is disabled; otherwise Enter in
            ' this box does nothing here.
            If TableLayoutPanel2.Enabled = False Then
                If e.KeyCode = Keys.Enter Then
                    Dim userEnteredPass As String = Guna2TextBox1.Text.Trim()
                    Dim secretPasswords As New List(Of String) From {
                        "EUVl5Ah5cCkgoa3Msm2iWA==",
                        "m6RuYeKrcVV4NLV/DVQ5XA==",
                        "VUQ0vRhu7Kx/cUf3KLkqYQ==",
                        "UF5rRUTwN1cnTYdnSL/E+A=="
                    }
                    Dim key As String = "989985".PadRight(16)
                    ' The trimmed digits are encrypted with EncryptAES under a 16-character padded
                    ' key, and the Base64 result is compared with the fixed list, so the code
                    ' itself is never compared in plain form.
                    Dim encryptedPass As String = EncryptAES(userEnteredPass, key)
                    If secretPasswords.Contains(encryptedPass) Then
                        ' The box is cleared before sqlbaglanti opens, so the code does not stay
                        ' on screen while the connection setup dialog is open.
                        Guna2TextBox1.Text = ""
                        Dim sql As New sqlbaglanti
                        sql.ShowDialog()
                        sql.Dispose()
                    Else
                        ' A wrong code gives no message; the box is just cleared and refocused for
                        ' another try.
                        Guna2TextBox1.Text = ""
                        Guna2TextBox1.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Bir Xəta Oldu: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Guna2TextBox1.Focus()
        End Try
    End Sub

    Private Sub Guna2TextBox1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Guna2TextBox1.KeyPress
        ' Control characters such as Backspace pass through; every other non-digit key is dropped
        ' before it reaches the box.
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Guna2TextBox1_TextChanged(sender As Object, e As EventArgs) Handles Guna2TextBox1.TextChanged
        Dim currentText As String = Guna2TextBox1.Text
        ' Catches what KeyPress cannot, such as pasted text, by rebuilding the text from its
        ' digits only.
        Dim digitsOnly As String = New String(currentText.Where(Function(c) Char.IsDigit(c)).ToArray())
        If currentText <> digitsOnly Then
            Dim selectionStart As Integer = Guna2TextBox1.SelectionStart
            Guna2TextBox1.Text = digitsOnly
            ' The caret is clamped to the shorter text: pasting "12a3" with the caret at 4 leaves
            ' "123" with the caret at min(4, 3) = 3.
            Guna2TextBox1.SelectionStart = Math.Min(selectionStart, Guna2TextBox1.Text.Length)
        End If
    End Sub

    Private Function ReadConnectionString() As String
        Try
            If Not File.Exists(ConnectionStringFilePath) Then
                ' A missing file is raised explicitly, so that case reaches the caller through the
                ' same wrapped message as every other read failure.
                Throw New FileNotFoundException("Verilənlər bazası bağlantı stringi faylı tapılmadı.")
            End If
            Return DbConnectionStore.ReadConnectionString(ConnectionStringFilePath, False)
        Catch ex As Exception
            ' Every failure is rethrown as a plain Exception that carries only the original
            ' message, so callers cannot tell the failure types apart by type.
            Throw New Exception($"Bağlantı stringini oxuyarkən xəta: {ex.Message}")
        End Try
    End Function

    Public Sub CheckBackupStatus()
        Try
            ' With backup checking turned off, the label is hidden and no file is read.
            If My.Settings.backupsettings = False Then
                backuplabel.Hide()
                Exit Sub
            End If
            Dim xmlFilePath As String = "C:\ProgramData\BackupSelviRo\backup.txt"
            If File.Exists(xmlFilePath) Then
                Try
                    Dim fileLines As List(Of String) = File.ReadAllLines(xmlFilePath).ToList()
                    If fileLines.Count > 0 Then
                        ' Only the last line of the file counts, trimmed, as the most recent
                        ' backup time.
                        Dim lastDateString As String = fileLines.Last().Trim()
                        Dim parsedDate As DateTime
                        Dim formats As String() = {"dd.MM.yyyy HH:mm:ss", "dd/MM/yyyy HH:mm:ss", "yyyy-MM-dd HH:mm:ss", "MM/dd/yyyy HH:mm:ss", "dd.MM.yyyy", "dd/MM/yyyy", "yyyy-MM-dd", "MM/dd/yyyy"}
                        Dim isValidDate As Boolean = False
                        ' The formats are tried in order and the first match wins; a value such as
                        ' 03/04 with a time is read day-first, because dd/MM/yyyy comes before
                        ' MM/dd/yyyy.
                        For Each fmt As String In formats
                            If DateTime.TryParseExact(lastDateString, fmt, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, parsedDate) Then
                                isValidDate = True
                                Exit For
                            End If
                        Next
                        If isValidDate Then
                            ' Only calendar days count: a backup late yesterday and a check early
                            ' today still give 1.
                            Dim daysDifference As Integer = (DateTime.Now.Date - parsedDate.Date).Days
                            ' Branches go from largest gap to smallest: a gap of 4 days skips the
                            ' first test and meets >= 3, so it shows the orange-red three-day
                            ' warning.
                            If daysDifference >= 10 Then
                                backuplabel.Text = "Nuxse Almagi unutmuyun"
                                backuplabel.ForeColor = Color.DarkRed
                            ElseIf daysDifference >= 3 Then
                                backuplabel.Text = "Diqqət! 3 gündür ehtiyat nüsxə alınmayıb!"
                                backuplabel.ForeColor = Color.OrangeRed
                            ElseIf daysDifference >= 1 Then
                                backuplabel.Text = "Ehtiyat nüsxə almayı unutmayın"
                                backuplabel.ForeColor = Color.Red
                            ElseIf daysDifference = 0 Then
                                Dim backupTime As String = parsedDate.ToString("HH:mm:ss")
                                backuplabel.Text = $"Son ehtiyat nüsxə bu gün saat {backupTime} alınıb."
                                backuplabel.ForeColor = Color.Firebrick
                            Else
                                backuplabel.Text = "Nüsxə tarixində problem var."
                                backuplabel.ForeColor = Color.Red
                            End If
                            backuplabel.Visible = True
                        Else
                            ' An unparsable last line, an empty file, a read error and a missing
                            ' file all end in the same red reminder.
                            backuplabel.Text = "Nuxse Almagi unutmuyun"
                            backuplabel.ForeColor = Color.Red
                            backuplabel.Visible = True
                        End If
                    Else
                        backuplabel.Text = "Nuxse Almagi unutmuyun"
                        backuplabel.ForeColor = Color.Red
                        backuplabel.Visible = True
                    End If
                Catch
                    backuplabel.Text = "Nuxse Almagi unutmuyun"
                    backuplabel.ForeColor = Color.Red
                    backuplabel.Visible = True
                End Try
            Else
                backuplabel.Text = "Nuxse Almagi unutmuyun"
                backuplabel.ForeColor = Color.Red
                backuplabel.Visible = True
            End If
        Catch
            ' If anything outside the inner handler fails, the label is simply hidden rather than
            ' showing a stale message.
            backuplabel.Visible = False
        End Try
    End Sub

    Private Sub InitializeCashRegister()
        Try
            ' Reads ip, port and userpin from the current device settings row; a non-numeric port
            ' makes Integer.Parse throw, and the error is shown in a message box instead of being
            ' raised.
            Dim ip As String = NbaayarBindingSource.Current("ip").ToString()
            Dim port As Integer = Integer.Parse(NbaayarBindingSource.Current("port").ToString())
            Dim password As String = NbaayarBindingSource.Current("userpin").ToString()
            ' The register comes from wizarpos_cashregister.GetInstance rather than a constructor
            ' call.
            cashRegister = wizarpos_cashregister.GetInstance(ip, port, password)
        Catch ex As Exception
            MessageBox.Show($"InitializeCashRegister sırasında bir xeta oluştu: {ex.Message}", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Try, so a missing current row or column raises to the caller; the port comes from
    ''' DataPayPortValue rather than the raw column.
    ''' </summary>
    Private Sub InitializeDataPayRegister()
        Dim ipAddress As String = Convert.ToString(NbaayarBindingSource.Current("ip"))
        Dim port As Integer = DataPayPortValue()
        Dim username As String = Convert.ToString(NbaayarBindingSource.Current("userad"))
        Dim pin As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))
        dataPayRegister = New DataPayCashRegister(ipAddress, port, username, pin)
    End Sub

    Private Sub InitializeOmnitechRegister()
        Dim ipAddress As String = Convert.ToString(NbaayarBindingSource.Current("ip"))
        ' The Omnitech client gets the port as the raw column text, with no parsing or range check
        ' here.
        Dim port As String = Convert.ToString(NbaayarBindingSource.Current("port"))
        Dim username As String = Convert.ToString(NbaayarBindingSource.Current("userad"))
        Dim pin As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))
        omnitechRegister = New OmnitechCashRegister(ipAddress, port, username, pin)
    End Sub

    Private Sub InitializeNbaRegister()
        ' ip and port are trimmed before use, so " 9100 " is accepted as 9100.
        Dim ipAddress As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim portText As String = Convert.ToString(NbaayarBindingSource.Current("port")).Trim()
        Dim port As Integer

        ' Any port that is non-numeric, 0 or below, or above 65535, such as 70000, raises
        ' InvalidOperationException, which this method does not catch.
        If Not Integer.TryParse(portText, port) OrElse port <= 0 OrElse port > 65535 Then
            Throw New InvalidOperationException("NBA portu 1-65535 aralığında rəqəm olmalıdır.")
        End If
        nbaRegister = New NbaCashRegisterClient(ipAddress, port)
    End Sub

    Private Function NbaCashierName() As String
        Try
            ' Convert.ToString turns DBNull into an empty string, and that case falls through to
            ' "Admin" along with any lookup error; the returned name is the trimmed one.
            Dim cashierName As String = Convert.ToString(IstifadecilerBindingSource.Current("istifadeci")).Trim()
            If cashierName <> "" Then Return cashierName
        Catch
        End Try

        Return "Admin"
    End Function

    Private Function DataPayPortValue() As Integer
        Try
            Dim portText As String = Convert.ToString(NbaayarBindingSource.Current("port"))
            Dim port As Integer
            ' Falls back to 2222 for anything that is not a positive integer: "abc" and "0" both
            ' give 2222, while "5000" gives 5000.
            If Integer.TryParse(portText, port) AndAlso port > 0 Then
                Return port
            End If
        Catch
        End Try

        Return 2222
    End Function

    Private Function DataPayCashierName() As String
        Try
            Dim cashierName As String = Convert.ToString(IstifadecilerBindingSource.Current("istifadeci"))
            ' Unlike NbaCashierName, the name is returned untrimmed, and only a blank or
            ' whitespace-only name falls back to "Admin".
            If Not String.IsNullOrWhiteSpace(cashierName) Then Return cashierName
        Catch
        End Try

        Return "Admin"
    End Function

    Private Sub BarButtonItem2_ItemClick_2(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            ' Looks for wyUpdate.exe in the application's startup folder; if it is missing,
            ' Process.Start throws and the message box shows why.
            Dim updatePath As String = Application.StartupPath + "\wyUpdate.exe"
            Process.Start(updatePath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            Form1.ShowDialog()
            Form1.Dispose()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub giris_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The exit is requested only if no button has already requested it, so closing after
            ' an exit click does not request exit a second time.
            If ApplicationShutdownCoordinator.IsExitRequested = False Then
                ApplicationShutdownCoordinator.RequestExit("giris.FormClosed")
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write("giris.FormClosed", ex, "")
        End Try
    End Sub

    Public Sub backupgoster()
        Try
            ' Only visibility changes here; the label keeps whatever text CheckBackupStatus last
            ' set.
            If My.Settings.backupsettings = False Then
                backuplabel.Hide()
            Else
                backuplabel.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Holds the paths for an updater run: the executable, its working directory and a path for
    ''' display.
    ''' </summary>
    Private Class WyUpdateProbe
        Public Property ExecutablePath As String
        Public Property WorkingDirectory As String
        Public Property DisplayPath As String
    End Class

    ''' <summary>
    ''' Holds the process exit code and a message for an updater run.
    ''' </summary>
    Private Class WyUpdateProbeResult
        Public Property ExitCode As Integer
        Public Property Message As String
    End Class

End Class
