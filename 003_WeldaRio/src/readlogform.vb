Imports System.IO
Imports DevExpress.XtraEditors

Public Class readlogform
    ''' <summary>
    ''' logFolder must stay declared above logFile, because field initializers run in order and
    ''' logFile's initializer reads logFolder.
    ''' </summary>
    Dim logFolder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
    Dim logFile = Path.Combine(logFolder, "LogJson.json")

    Private Sub readlogform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Replaces the default path with the provider's path before anything reads the log, so
            ' an NBA setup reads its own file instead of LogJson.json.
            logFile = ResolveLogFilePath()
            ' The designer turns MultiColumn on, so it is switched off here to keep one log line
            ' per row.
            ListBoxControl1.MultiColumn = False
            Dim isNba = FiscalRegisterSettings.CurrentProvider() = FiscalRegisterProvider.NBA
            Me.Text = If(isNba, "NBA kassa logu", "Kassa logu")
            HyperlinkLabelControl1.Text = If(isNba, "NBA əməliyyat tarixçəsi", "Ən son kassa əməliyyatları")
            DisplayLogInGridControl()
        Catch ex As Exception
        End Try
    End Sub

    Private Function ResolveLogFilePath() As String
        If FiscalRegisterSettings.CurrentProvider() = FiscalRegisterProvider.NBA Then
            Return FiscalJsonExchangeLogger.GetLogFilePath("NBA")
        Else
            Return Path.Combine(logFolder, "LogJson.json")
        End If
    End Function
    Private Sub DisplayLogInGridControl()
        Try
            If File.Exists(logFile) Then
                Dim logLines As List(Of String) = File.ReadAllLines(logFile).ToList()
                ' Clearing first means a repeated call replaces the rows instead of appending
                ' duplicates.
                ListBoxControl1.Items.Clear()
                For Each line As String In logLines
                    ListBoxControl1.Items.Add(line)
                Next
            Else
                ListBoxControl1.Items.Add("Log Fayl Tapılmadı.")
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta Baş Verdi: " & ex.Message)
        End Try
    End Sub

    Public Class LogEntry
        Public Property Timestamp As String
        Public Property Message As String
    End Class

    Private Sub HyperlinkLabelControl2_Click(sender As Object, e As EventArgs) Handles HyperlinkLabelControl2.Click
        Try
            ' The path is resolved again on each click, so it follows the provider setting at
            ' click time rather than at load time.
            logFile = ResolveLogFilePath()
            Dim fileExists As Boolean = File.Exists(logFile)
            If fileExists Then
                ' Passing a file path opens it with the program Windows associates with its
                ' extension.
                Process.Start(logFile)
            Else
                MessageBox.Show("Log Fayl Tapılmadı!")
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
