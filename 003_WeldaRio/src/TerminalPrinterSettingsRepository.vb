Imports System.Data.OleDb
Imports System.IO
Imports System.Xml

''' <summary>Terminal printer ayarlarını yalnız proqramın terminal.mdb faylından oxuyub yazan repository.</summary>
Public NotInheritable Class TerminalPrinterSettingsRepository
    ''' <summary>
    ''' Serves as both the database column name and the legacy setting name. The ALTER TABLE text in
    ''' EnsureReportPrinterColumn repeats it literally, so the two must stay equal.
    ''' </summary>
    Private Const ReportPrinterColumn As String = "zetprinter"
    ''' <summary>
    ''' Shared for the process and set only after a successful migration. A failed attempt leaves it
    ''' False, so the next Load retries.
    ''' </summary>
    Private Shared _migrationCompleted As Boolean
    Private Shared ReadOnly MigrationLock As New Object()

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Double-checked locking makes the migration run at most once successfully per process. It
    ''' only fills printer columns that are empty, and errors are logged, not thrown.
    ''' </summary>
    Public Shared Sub TryMigrateLegacySettings()
        If _migrationCompleted Then Return

        SyncLock MigrationLock
            ' This is checked again inside the lock because another thread may have finished the
            ' migration while this one waited.
            If _migrationCompleted Then Return

            Try
                Using connection As New OleDbConnection(TerminalSettingsDatabase.ConnectionString)
                    connection.Open()
                    EnsureReportPrinterColumn(connection)

                    ' Id 0 means no filter, so this reads the row with the lowest id, and only
                    ' that row is migrated.
                    Dim currentSettings = ReadSettings(connection, Nothing, 0)
                    Dim receiptPrinter As String = currentSettings.ReceiptPrinterName
                    Dim reportPrinter As String = currentSettings.ReportPrinterName

                    ' Legacy values are looked up only for empty columns, so a printer already in
                    ' terminal.mdb is never replaced.
                    If String.IsNullOrWhiteSpace(receiptPrinter) Then
                        receiptPrinter = LegacyPrinterSettingsReader.FindLatestValue("cekprinter")
                    End If

                    If String.IsNullOrWhiteSpace(reportPrinter) Then
                        reportPrinter = LegacyPrinterSettingsReader.FindLatestValue(ReportPrinterColumn)
                    End If

                    ' Both updates share one transaction. If UpdatePrinterColumn throws, the
                    ' transaction is disposed without Commit, which rolls back both columns, and
                    ' control goes to the Catch.
                    Using transaction = connection.BeginTransaction()
                        If String.IsNullOrWhiteSpace(currentSettings.ReceiptPrinterName) AndAlso Not String.IsNullOrWhiteSpace(receiptPrinter) Then
                            UpdatePrinterColumn(connection, transaction, currentSettings.TerminalId, "cekprinter", receiptPrinter)
                        End If

                        If String.IsNullOrWhiteSpace(currentSettings.ReportPrinterName) AndAlso Not String.IsNullOrWhiteSpace(reportPrinter) Then
                            UpdatePrinterColumn(connection, transaction, currentSettings.TerminalId, ReportPrinterColumn, reportPrinter)
                        End If

                        transaction.Commit()
                    End Using
                End Using

                ' This is also reached when no legacy value was found. Example: both columns are
                ' empty and both lookups return "", so nothing is written, the empty transaction
                ' commits, and later calls skip the migration.
                _migrationCompleted = True
            Catch ex As Exception
                ' The error is only logged so Load can still read whatever the table holds. The
                ' flag stays False for a retry.
                PerakendeSatisLogger.Write(ex, "Köhnə printer ayarlarının terminal.mdb-yə keçidi alınmadı.", "TryMigrateLegacySettings")
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' The migration runs first so the returned values include carried-over printers. Id 0 returns
    ''' the lowest-id row, and read errors here propagate to the caller.
    ''' </summary>
    Public Shared Function Load(Optional terminalSettingsId As Integer = 0) As TerminalPrinterSettings
        TryMigrateLegacySettings()

        Using connection As New OleDbConnection(TerminalSettingsDatabase.ConnectionString)
            connection.Open()
            ' This is repeated because a failed migration may have stopped before the column was
            ' added, and ReadSettings selects that column.
            EnsureReportPrinterColumn(connection)
            Return ReadSettings(connection, Nothing, terminalSettingsId)
        End Using
    End Function

    ''' <summary>
    ''' A positive id is required because 0 would make ReadSettings return the first row rather than
    ''' a specific one. The write, the read-back and the commit happen in one transaction.
    ''' </summary>
    Public Shared Function SaveReportPrinter(terminalSettingsId As Integer, printerName As String) As TerminalPrinterSettings
        If terminalSettingsId <= 0 Then
            Throw New InvalidOperationException("Aktiv terminal ayarı müəyyən edilmədi.")
        End If

        Dim normalizedPrinter = ValidatePrinterName(printerName)

        Using connection As New OleDbConnection(TerminalSettingsDatabase.ConnectionString)
            connection.Open()
            EnsureReportPrinterColumn(connection)

            Using transaction = connection.BeginTransaction()
                UpdatePrinterColumn(connection, transaction, terminalSettingsId, ReportPrinterColumn, normalizedPrinter)
                ' The read uses the same transaction, so it sees the uncommitted update.
                Dim saved = ReadSettings(connection, transaction, terminalSettingsId)
                ' The ordinal comparison demands an exact match. Any difference in the stored text
                ' throws, and the transaction is disposed uncommitted, so nothing is saved.
                If Not String.Equals(saved.ReportPrinterName, normalizedPrinter, StringComparison.Ordinal) Then
                    Throw New InvalidOperationException("Hesabat printeri lokal fayldan geri oxunarkən uyğun gəlmədi.")
                End If
                transaction.Commit()
                Return saved
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The WHERE clause is added only for a positive id, and ORDER BY id makes an unfiltered read
    ''' return the lowest id. A NULL column becomes "" through Convert.ToString.
    ''' </summary>
    Private Shared Function ReadSettings(connection As OleDbConnection, transaction As OleDbTransaction, terminalSettingsId As Integer) As TerminalPrinterSettings
        Dim sql = "SELECT id, cekprinter, " & ReportPrinterColumn & " FROM ayar"
        If terminalSettingsId > 0 Then
            sql &= " WHERE id = ?"
        End If
        sql &= " ORDER BY id"

        ' OLE DB binds ? placeholders by position, so the parameter name is not matched and only
        ' the order of Parameters.Add matters.
        Using command = New OleDbCommand(sql, connection, transaction)
            If terminalSettingsId > 0 Then
                command.Parameters.Add("@id", OleDbType.Integer).Value = terminalSettingsId
            End If
            Using reader = command.ExecuteReader()
                If Not reader.Read() Then
                    Throw New InvalidOperationException("Lokal terminal ayarı tapılmadı: " & TerminalSettingsDatabase.FilePath)
                End If
                Return New TerminalPrinterSettings(
                    Convert.ToInt32(reader("id")),
                    Convert.ToString(reader("cekprinter")),
                    Convert.ToString(reader(ReportPrinterColumn)))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A column name cannot be a parameter, so it is checked against the two known columns before
    ''' being put into the SQL text. The printer name and id are passed as parameters.
    ''' </summary>
    Private Shared Sub UpdatePrinterColumn(connection As OleDbConnection, transaction As OleDbTransaction, terminalSettingsId As Integer, columnName As String, printerName As String)
        Dim normalizedPrinter = ValidatePrinterName(printerName)
        If Not String.Equals(columnName, "cekprinter", StringComparison.OrdinalIgnoreCase) AndAlso
           Not String.Equals(columnName, ReportPrinterColumn, StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Naməlum lokal printer sahəsi.")
        End If

        Using command = New OleDbCommand("UPDATE ayar SET [" & columnName & "] = ? WHERE id = ?", connection, transaction)
            command.Parameters.Add("@printer", OleDbType.VarWChar, 255).Value = normalizedPrinter
            command.Parameters.Add("@id", OleDbType.Integer).Value = terminalSettingsId
            ' Exactly one affected row is expected, and 0 means no ayar row has that id.
            If command.ExecuteNonQuery() <> 1 Then
                Throw New InvalidOperationException("Printer ayarı saxlanmadı: terminal sətri tapılmadı.")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Example: "  HP LaserJet  " returns "HP LaserJet". Empty or whitespace input throws, and the
    ''' 255 limit matches the TEXT(255) column.
    ''' </summary>
    Private Shared Function ValidatePrinterName(value As String) As String
        Dim normalized = (If(value, String.Empty)).Trim()
        If String.IsNullOrWhiteSpace(normalized) Then
            Throw New InvalidOperationException("Printer seçilməyib.")
        End If
        If normalized.Length > 255 Then
            Throw New InvalidOperationException("Printer adı 255 simvoldan uzun ola bilməz.")
        End If
        Return normalized
    End Function

    ''' <summary>
    ''' The column schema is filtered to table ayar and the report printer column, and the column is
    ''' added only when no row comes back. This runs outside any transaction.
    ''' </summary>
    Private Shared Sub EnsureReportPrinterColumn(connection As OleDbConnection)
        Dim restrictions = New Object() {Nothing, Nothing, "ayar", ReportPrinterColumn}
        Dim schema = connection.GetOleDbSchemaTable(OleDbSchemaGuid.Columns, restrictions)
        If schema IsNot Nothing AndAlso schema.Rows.Count > 0 Then
            Return
        End If

        Using command = New OleDbCommand("ALTER TABLE ayar ADD COLUMN zetprinter TEXT(255)", connection)
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class

''' <summary>terminal.mdb-yə keçirilmiş yerli printer dəyərlərini mövcud app.config fayllarından bir dəfəlik tapan köməkçi.</summary>
Friend NotInheritable Class LegacyPrinterSettingsReader
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Current user settings win. Only when they are empty are older user.config files searched.
    ''' </summary>
    Public Shared Function FindLatestValue(settingName As String) As String
        Dim currentValue As String = ReadCurrentValue(settingName)
        If Not String.IsNullOrWhiteSpace(currentValue) Then
            Return currentValue
        End If

        Return FindLatestValueInFiles(settingName, EnumerateLegacyConfigFiles())
    End Function

    ''' <summary>
    ''' Files are tried from newest to oldest by last write time, and the first non-empty value
    ''' wins. A null list or no match returns "".
    ''' </summary>
    Friend Shared Function FindLatestValueInFiles(settingName As String, configPaths As IEnumerable(Of String)) As String
        If configPaths Is Nothing Then Return String.Empty

        For Each configPath In configPaths.OrderByDescending(Function(filePath) SafeLastWriteTimeUtc(filePath))
            Dim value = ReadValue(configPath, settingName)
            If Not String.IsNullOrWhiteSpace(value) Then
                Return value
            End If
        Next

        Return String.Empty
    End Function

    ''' <summary>
    ''' A file whose timestamp cannot be read gets Date.MinValue, which sorts it last instead of
    ''' stopping the search.
    ''' </summary>
    Private Shared Function SafeLastWriteTimeUtc(filePath As String) As Date
        Try
            Return File.GetLastWriteTimeUtc(filePath)
        Catch
            Return Date.MinValue
        End Try
    End Function

    ''' <summary>
    ''' Only the two known names map to My.Settings properties. Any other name or any exception
    ''' gives "".
    ''' </summary>
    Private Shared Function ReadCurrentValue(settingName As String) As String
        Try
            If String.Equals(settingName, "cekprinter", StringComparison.OrdinalIgnoreCase) Then
                Return Normalize(My.Settings.cekprinter)
            End If
            If String.Equals(settingName, "zetprinter", StringComparison.OrdinalIgnoreCase) Then
                Return Normalize(My.Settings.zetprinter)
            End If
        Catch
        End Try
        Return String.Empty
    End Function

    Private Shared Function ReadValue(configPath As String, settingName As String) As String
        Try
            ' With DTDs prohibited and no resolver, parsing the config cannot fetch external
            ' content.
            Dim readerSettings As New XmlReaderSettings() With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing}
            Using reader As XmlReader = XmlReader.Create(configPath, readerSettings)
                Dim document As XDocument = XDocument.Load(reader, LoadOptions.None)
                ' The match ignores namespace and letter case. The first setting, in document
                ' order, with a non-empty value child is returned. Any load or parse error gives
                ' "".
                For Each setting As XElement In document.Descendants().Where(Function(element) String.Equals(element.Name.LocalName, "setting", StringComparison.OrdinalIgnoreCase) AndAlso
                                                                                          String.Equals(If(element.Attribute("name") Is Nothing, String.Empty, element.Attribute("name").Value), settingName, StringComparison.OrdinalIgnoreCase))
                    Dim value As XElement = setting.Elements().FirstOrDefault(Function(element) String.Equals(element.Name.LocalName, "value", StringComparison.OrdinalIgnoreCase))
                    If value IsNot Nothing Then
                        Dim normalized As String = Normalize(value.Value)
                        If Not String.IsNullOrWhiteSpace(normalized) Then
                            Return normalized
                        End If
                    End If
                Next
            End Using
        Catch
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' Values longer than 255 characters are dropped rather than cut, because they would fail
    ''' ValidatePrinterName.
    ''' </summary>
    Private Shared Function Normalize(value As String) As String
        Dim normalized As String = If(value, String.Empty).Trim()
        If normalized.Length > 255 Then
            Return String.Empty
        End If
        Return normalized
    End Function

    ''' <summary>
    ''' Scans one or two LocalApplicationData roots for folders matching the executable pattern.
    ''' Errors on a root or folder skip only that root or folder.
    ''' </summary>
    Private Shared Iterator Function EnumerateLegacyConfigFiles() As IEnumerable(Of String)
        Dim localApplicationDataRoot = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim rootCandidates As New List(Of String)()
        rootCandidates.Add(Path.Combine(localApplicationDataRoot, "EvreNia"))

        ' The company-name root is added only if it differs, ignoring case, from the fixed root,
        ' so no folder is scanned twice.
        Dim companyName = Application.CompanyName
        If Not String.IsNullOrWhiteSpace(companyName) Then
            Dim companyCandidate = Path.Combine(localApplicationDataRoot, companyName.Trim())
            If Not rootCandidates.Any(Function(candidate) String.Equals(candidate, companyCandidate, StringComparison.OrdinalIgnoreCase)) Then
                rootCandidates.Add(companyCandidate)
            End If
        End If

        Dim versionDirectories As New List(Of IO.FileInfo)()
        For Each rootPath In rootCandidates
            Try
                If Not Directory.Exists(rootPath) Then Continue For

                ' User settings sit in per-version subfolders below these folders, hence the
                ' recursive search for user.config.
                For Each versionFolder In Directory.GetDirectories(rootPath, "EvreNia_Kassa.exe_*", SearchOption.TopDirectoryOnly)
                    Try
                        For Each configPath In Directory.GetFiles(versionFolder, "user.config", SearchOption.AllDirectories)
                            versionDirectories.Add(New IO.FileInfo(configPath))
                        Next
                    Catch
                    End Try
                Next
            Catch
            End Try
        Next

        For Each configFile In versionDirectories
            Yield configFile.FullName
        Next
    End Function

End Class
