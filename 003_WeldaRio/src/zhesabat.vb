Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
''' <summary>
''' Lets staff request a periodic Z report for a date range. On load, the form fills the nbaayar
''' table and sets the month list and both date pickers to the current month. Choosing another month
''' moves the pickers to that month of the current year. The confirm button checks the settings
''' flags in a fixed order (wizarpos, nba, omnitech, then cashpos) and sends the picker range to the
''' first matching register. Every path reads connection fields from the binding source's current
''' nbaayar row, so Load's Fill must succeed first. Progress goes to statuslabel1 and failures go to
''' message boxes.
''' </summary>
Public Class zhesabat
    Private Sub zhesabat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any exception here, including a failed Fill, is shown in a message box; the form can still
        ' open with no rows and unset pickers.
        Try
            ' nbaayar məlumatları
            Me.NbaayarTableAdapter.Fill(Me.TerminalDataSet.nbaayar)

            ' Ayları combobox-a əlavə et
            Dim months As String() = {
                    "Yanvar", "Fevral", "Mart", "Aprel", "May", "İyun",
                    "İyul", "Avqust", "Sentyabr", "Oktyabr", "Noyabr", "Dekabr"
                }
            ' Adding the items before SelectedIndex is assigned is required, because an empty list
            ' would reject the index.
            ComboBoxEdit1.Items.AddRange(months)

            ' Hal-hazırkı ayı seç
            Dim currentMonth = DateTime.Now.Month
            ' Month is 1 to 12 and the index is 0 to 11, so November maps to index 10. This
            ' assignment also raises SelectedIndexChanged, which already sets both pickers, so the
            ' lines below repeat the same values.
            ComboBoxEdit1.SelectedIndex = currentMonth - 1

            ' İlkin olaraq, ayın birinci və sonuncu gününü təyin et
            Dim startOfMonth As New DateTime(DateTime.Now.Year, currentMonth, 1)
            ' Taking the first of the next month and stepping back one tick gives the last moment of
            ' the month, e.g. 2024-02-01 gives 2024-03-01, then 2024-02-29 23:59:59.9999999.
            Dim endOfMonth As DateTime = startOfMonth.AddMonths(1).AddTicks(-1)

            ' DateEdit3 və DateEdit4 sahələrini təyin et
            DateEdit3.Value = startOfMonth
            DateEdit4.Value = endOfMonth
        Catch ex As Exception
            XtraMessageBox.Show("Məlumatlar yüklənərkən xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's edit, EndEdit commits the pending row, and UpdateAll
    ''' writes inserts, updates, then deletes. Skipping either earlier step would leave the last
    ''' edit unsaved.
    ''' </summary>
    Private Sub NbaayarBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.NbaayarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TerminalDataSet)

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Try
            ' Also filters out -1, which the combo reports when nothing is selected.
            If ComboBoxEdit1.SelectedIndex < 0 Or ComboBoxEdit1.SelectedIndex > 11 Then Exit Sub

            ' Seçilən ayın nömrəsini təyin et (0-11 aralığından 1-12 arasına çevirmək)
            Dim selectedMonth = ComboBoxEdit1.SelectedIndex + 1
            Dim currentYear = DateTime.Now.Year
            ' The year is always the current one, so picking Dekabr in January gives December of
            ' that same year.
            Dim startOfMonth As New DateTime(currentYear, selectedMonth, 1)
            ' The end value is the last moment of the last day.
            Dim endOfMonth As DateTime = startOfMonth.AddMonths(1).AddTicks(-1)  ' Ayın sonuncu günü

            ' DateEdit3 və DateEdit4 sahələrini təyin et
            DateEdit3.Value = startOfMonth
            DateEdit4.Value = endOfMonth

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only one register path runs per click; when several flags are set, the earlier branch wins.
    ''' </summary>
    Private Async Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click

        statuslabel1.Text = "Proses başladı..."

        If My.Settings.wizarpos Then
            statuslabel1.Text = "Wizarpos ayarı aktivdir."

            statuslabel1.Text = "Tarixlər alınır..."
            Dim startDate As DateTime = DateEdit3.Value  ' Başlanğıc tarixi
            Dim endDate As DateTime = DateEdit4.Value    ' Bitiş tarixi

            statuslabel1.Text = "Tarixlərin düzgünlüyü yoxlanılır..."
            ' Tarixlərin düzgün olub olmadığını yoxla
            If startDate > endDate Then
                XtraMessageBox.Show("Başlanğıc tarixi, bitiş tarixindən böyük ola bilməz.", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                statuslabel1.Text = "Proses dayandırıldı."
                Return
            End If

            statuslabel1.Text = "Z hesabatı üçün istək hazırlanır..."
            ' Z hesabatı üçün avtomatik olaraq sorğu hazırlamaq
            Dim request As New KasPeriodicZRequest()

            ' Tarixləri UTC formatına çevir və təyin et
            request.From = startDate.ToUniversalTime().ToString("yyyy-MM-ddTHH:mm:ssZ")
            ' ToUniversalTime shifts from local time before the literal Z is appended. For
            ' example, 2024-11-01 00:00 at UTC+4 becomes "2024-10-31T20:00:00Z".
            request.To = endDate.ToUniversalTime().ToString("yyyy-MM-ddTHH:mm:ssZ")

            Try
            statuslabel1.Text = "Kassanın məlumatları alınır..."
            ' These reads sit inside the Try, so a missing row or a non-numeric port is reported
            ' through the general Catch below.
            Dim ip As String = NbaayarBindingSource.Current("ip").ToString()

            Dim port As Integer = Integer.Parse(NbaayarBindingSource.Current("port").ToString())

            Dim userPin As String = NbaayarBindingSource.Current("userpin").ToString()

            statuslabel1.Text = "Cash Register instansiyası yaradılır..."
            Dim cashRegister1 As wizarpos_cashregister = wizarpos_cashregister.GetInstance(ip, port, userPin)

                statuslabel1.Text = "Z hesabatı alınır..."
                ' Z hesabatını əldə et
                Dim zReport As KasPeriodicZResponse = Await cashRegister1.KasPeriodicZAsync(request)

                ' Cavabı yoxla, məsələn, hesabatın uğurla alınıb-alınmadığını yoxla
                If zReport.Code = 0 Then  ' 0 normalda uğurlu cavabdır
                    statuslabel1.Text = "Z Hesabatı uğurla alındı."
                Else
                    statuslabel1.Text = "Z hesabatı alınarkən xəta baş verdi."
                    ' Hesabat əldə edilə bilmədi
                    XtraMessageBox.Show($"Xəta: {zReport.Message}", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            Catch ex As wizarpos_cashregister.CashRegisterException
                statuslabel1.Text = "Z hesabatı alınarkən CashRegisterException baş verdi."
                ' CashRegisterException tutuldu, mesaj göstər
                XtraMessageBox.Show($"Z Hesabatı alınarkən xəta baş verdi: {ex.Message}", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch ex As Exception
                statuslabel1.Text = "Z hesabatı alınarkən ümumi xəta baş verdi."
                ' Digər xətalar üçün mesaj
                XtraMessageBox.Show($"Gözlənilməz xəta baş verdi: {ex.Message}", "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        ElseIf My.Settings.nba Then
            Try
                ' Validation failures thrown by the helper (bad range or port) land in this same
                ' Catch, are logged, and are shown like register errors.
                Await GetNbaDateRangeReportAsync()
                statuslabel1.Text = "NBA Z hesabatı uğurla alındı."
            Catch ex As Exception
                PerakendeSatisLogger.Write(ex, "NBA tarix aralığı Z hesabatı alınmadı.")
                statuslabel1.Text = "NBA Z hesabatı alınarkən xəta baş verdi."
                XtraMessageBox.Show("NBA Z hesabatı alınarkən xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        ElseIf My.Settings.omnitech Then
            Try
                Await GetOmnitechDateRangeReportAsync()
                statuslabel1.Text = "Omnitech hesabatı uğurla alındı."
            Catch ex As Exception
                PerakendeSatisLogger.Write(ex, "Omnitech tarix aralığı hesabatı alınmadı.")
                statuslabel1.Text = "Omnitech hesabatı alınarkən xəta baş verdi."
                XtraMessageBox.Show("Omnitech hesabatı alınarkən xəta baş verdi: " & ex.Message, "Xəta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            ' Reached only when wizarpos, nba and omnitech are all off; cashpos gets a notice
            ' rather than a request.
            If My.Settings.cashpos Then
                statuslabel1.Text = "Cashpos ayarı aktivdir, amma Z hesabatı dəstəklənmir."
                XtraMessageBox.Show("Bu hesabat növü Cashpos Sunmi kassaları üçün nəzərdə tutulmayıb.", "Bildiriş", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                statuslabel1.Text = "Wizarpos və Cashpos ayarları aktiv deyil."
                XtraMessageBox.Show("Z hesabatı üçün Wizarpos və ya Cashpos ayarı aktiv deyil.", "Xəbərdarlıq", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        ' Runs after every branch, replacing the result or error status, except after the early
        ' Return on an invalid range.
        statuslabel1.Text = "Proses tamamlandı."
    End Sub

    Private Async Function GetOmnitechDateRangeReportAsync() As Task
        Dim startDate As DateTime = DateEdit3.Value
        Dim endDate As DateTime = DateEdit4.Value

        If startDate > endDate Then
            Throw New InvalidOperationException("Başlanğıc tarixi bitiş tarixindən böyük ola bilməz.")
        End If

        ' ip and username are trimmed, but port and password are passed exactly as stored, and the
        ' port is not parsed here.
        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As String = Convert.ToString(NbaayarBindingSource.Current("port"))
        Dim username As String = Convert.ToString(NbaayarBindingSource.Current("userad")).Trim()
        Dim password As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))

        Dim omnitechKassa As New OmnitechCashRegister(ip, port, username, password)
        Await omnitechKassa.DateRangeReportAsync(startDate, endDate)
    End Function

    Private Async Function GetNbaDateRangeReportAsync() As Task
        Dim startDate As DateTime = DateEdit3.Value
        Dim endDate As DateTime = DateEdit4.Value
        Dim sessionNo As String

        If startDate > endDate Then
            Throw New InvalidOperationException("Başlanğıc tarixi bitiş tarixindən böyük ola bilməz.")
        End If

        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim portText As String = Convert.ToString(NbaayarBindingSource.Current("port"))
        Dim port As Integer
        ' The port must parse and fall within 1..65535, so "0", "70000" or "abc" all throw before
        ' any connection is attempted.
        If Not Integer.TryParse(portText, port) OrElse port <= 0 OrElse port > 65535 Then
            Throw New InvalidOperationException("NBA portu düzgün qeyd edilməyib.")
        End If

        Dim nbaKassa As New NbaCashRegisterClient(ip, port)
        ' LoginAsync və sessionNo dəyişəninin düzgün işlənməsi
        Dim sessionNo1 As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))
        Dim sessionNo2 As String = Convert.ToString(NbaayarBindingSource.Current("userad"))
        Dim sessionNo3 As String = Convert.ToString(NbaayarBindingSource.Current("cashseri"))
        ' The login takes the userpin, userad and cashseri fields in that order and returns the
        ' session number that the report call below requires.
        sessionNo = Await nbaKassa.LoginAsync(sessionNo1, sessionNo2, sessionNo3)

        Await nbaKassa.PeriodicZReportAsync(sessionNo, startDate, endDate)
    End Function

End Class
