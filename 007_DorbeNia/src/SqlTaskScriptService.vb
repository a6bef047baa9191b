Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Holds the shared SQL script library and runs scripts against the database named in the
''' connection file. Each public operation opens its own connection, reads the connection string
''' afresh and, for library operations, first checks that the repository table exists. Risk rating
''' and impact text come only from regex scans of the script text; nothing is parsed or run by the
''' server before Execute is called.
''' </summary>
Friend NotInheritable Class SqlTaskScriptService
    Private Const RepositoryTable As String = "dbo.SqlTapsiriqlari"
    ''' <summary>
    ''' Applied only to the commands built in Execute, so one batch may run for up to ten minutes
    ''' before timing out; library queries keep the default timeout.
    ''' </summary>
    Private Const CommandTimeoutSeconds As Integer = 600
    ''' <summary>
    ''' Informational messages with these numbers are filtered out of the user-facing list by
    ''' IsRoutineDbccMessage, together with two known text prefixes.
    ''' </summary>
    Private Shared ReadOnly RoutineDbccMessageNumbers As New HashSet(Of Integer)(New Integer() {2528, 7997})
    ''' <summary>
    ''' Matches a whole line holding only GO, case-insensitive, with an optional repeat number and
    ''' an optional trailing line comment; the number and comment are consumed as part of the
    ''' separator. Multiline makes ^ and $ work per line, which relies on SplitBatches turning every
    ''' line ending into a bare LF first.
    ''' </summary>
    Private Shared ReadOnly GoSeparator As New Regex(
        "^[\t ]*GO(?:[\t ]+\d+)?[\t ]*(?:--.*)?$",
        RegexOptions.IgnoreCase Or RegexOptions.Multiline Or RegexOptions.Compiled)

    Private ReadOnly _connectionStringPath As String

    Public Sub New()
        ' Full path: the same file on Windows; under Mono File.Exists only finds C:\... so.
        _connectionStringPath = Path.GetFullPath("C:\Miterodb\miterodata.txt")
    End Sub

    ''' <summary>
    ''' Returns only active rows (Aktiv = 1), ordered by Sira, then Ad, then Id, so scripts with
    ''' equal Sira values sort by name.
    ''' </summary>
    Public Function GetScripts() As List(Of SqlTaskScriptInfo)
        Dim result As New List(Of SqlTaskScriptInfo)()
        Using connection As New SqlConnection(ReadConnectionString())
            connection.Open()
            EnsureRepositoryTable(connection)

            Using command As New SqlCommand("SELECT Id, Kod, Ad, SqlMetni, Standart, Yenilendi FROM dbo.SqlTapsiriqlari WHERE Aktiv = 1 ORDER BY Sira, Ad, Id;", connection)
                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        result.Add(ReadScriptRecord(reader))
                    End While
                End Using
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Returns the text already carried by the script object, with no database round trip; a null
    ''' SqlText comes back as an empty string.
    ''' </summary>
    Public Function ReadScript(script As SqlTaskScriptInfo) As String
        If script Is Nothing Then
            Throw New InvalidOperationException("Açılacaq SQL skripti seçilməyib.")
        End If

        Return If(script.SqlText, "")
    End Function

    ''' <summary>
    ''' Inserts a new script or replaces the text of an existing one with the same normalized name.
    ''' The IOException thrown on a name clash without overwrite is distinct from the
    ''' InvalidOperationException thrown for bad input.
    ''' </summary>
    Public Function SaveScript(name As String, sqlText As String, overwrite As Boolean) As SqlTaskScriptInfo
        Dim scriptName As String = NormalizeScriptName(name)
        If String.IsNullOrWhiteSpace(sqlText) Then
            Throw New InvalidOperationException("Boş SQL kodu saxlanıla bilməz.")
        End If

        Dim existingId As Integer? = Nothing
        Using connection As New SqlConnection(ReadConnectionString())
            connection.Open()
            EnsureRepositoryTable(connection)

            ' Serializable isolation plus UPDLOCK, HOLDLOCK on the name lookup locks the name
            ' range. Two concurrent saves of the same new name therefore run one after the other,
            ' and the second one sees the first one's row instead of inserting a duplicate.
            Using transaction As SqlTransaction = connection.BeginTransaction(IsolationLevel.Serializable)
                Try
                    Dim savedId As Integer
                    ' The lookup does not filter on Aktiv, so saving under the name of a deleted
                    ' script finds that row. The update below then sets Aktiv back to 1, restoring
                    ' the script with the new text.
                    Using existingCommand As New SqlCommand("SELECT Id FROM dbo.SqlTapsiriqlari WITH (UPDLOCK, HOLDLOCK) WHERE Ad = @Ad;", connection, transaction)
                        existingCommand.Parameters.Add("@Ad", SqlDbType.NVarChar, 250).Value = scriptName
                        Dim existingValue As Object = existingCommand.ExecuteScalar()
                        If existingValue IsNot Nothing AndAlso Not TypeOf existingValue Is DBNull Then
                            existingId = Convert.ToInt32(existingValue)
                        End If
                    End Using

                    If existingId.HasValue AndAlso Not overwrite Then
                        Throw New IOException("Bu adda saxlanılmış skript artıq mövcuddur.")
                    End If

                    ' The same user name is written to Deyisdiren on update and to both Yaradan
                    ' and Deyisdiren on insert.
                    Dim modifiedBy As String = AuditSessionContext.CurrentAppUserName()
                    If existingId.HasValue Then
                        Using updateCommand As New SqlCommand("UPDATE dbo.SqlTapsiriqlari SET SqlMetni = @SqlMetni, Aktiv = 1, Deyisdiren = @Deyisdiren, Yenilendi = GETDATE() WHERE Id = @Id;", connection, transaction)
                            updateCommand.Parameters.Add("@SqlMetni", SqlDbType.NVarChar, -1).Value = sqlText
                            updateCommand.Parameters.Add("@Deyisdiren", SqlDbType.NVarChar, 100).Value = modifiedBy
                            updateCommand.Parameters.Add("@Id", SqlDbType.Int).Value = existingId.Value
                            updateCommand.ExecuteNonQuery()
                        End Using
                        savedId = existingId.Value
                    Else
                        ' New rows are always non-standard (Standart = 0) and are placed after
                        ' every other script. Sira is set to the current maximum plus 10 inside
                        ' the same statement, so an empty table gives 10 and a maximum of 40 gives
                        ' 50. SCOPE_IDENTITY returns the new Id from this insert only.
                        Using insertCommand As New SqlCommand("INSERT INTO dbo.SqlTapsiriqlari (Kod, Ad, SqlMetni, Standart, Aktiv, Sira, Yaradan, Deyisdiren) VALUES (@Kod, @Ad, @SqlMetni, 0, 1, (SELECT ISNULL(MAX(Sira), 0) + 10 FROM dbo.SqlTapsiriqlari), @Yaradan, @Deyisdiren); SELECT CONVERT(int, SCOPE_IDENTITY());", connection, transaction)
                            ' Kod is "user-" followed by 32 hex digits, because the GUID "N"
                            ' format has no dashes.
                            insertCommand.Parameters.Add("@Kod", SqlDbType.NVarChar, 100).Value = "user-" & Guid.NewGuid().ToString("N")
                            insertCommand.Parameters.Add("@Ad", SqlDbType.NVarChar, 250).Value = scriptName
                            insertCommand.Parameters.Add("@SqlMetni", SqlDbType.NVarChar, -1).Value = sqlText
                            insertCommand.Parameters.Add("@Yaradan", SqlDbType.NVarChar, 100).Value = modifiedBy
                            insertCommand.Parameters.Add("@Deyisdiren", SqlDbType.NVarChar, 100).Value = modifiedBy
                            savedId = Convert.ToInt32(insertCommand.ExecuteScalar())
                        End Using
                    End If

                    ' The row is read back inside the still-open transaction, so the result
                    ' reflects the saved values, including the server-set Yenilendi, before the
                    ' commit.
                    Dim result As SqlTaskScriptInfo = GetScriptById(connection, transaction, savedId)
                    transaction.Commit()
                    Return result
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Renames an active script. Like SaveScript, it uses a serializable transaction so the
    ''' duplicate check and the update cannot be split by a concurrent writer.
    ''' </summary>
    Public Function RenameScript(script As SqlTaskScriptInfo, newName As String) As SqlTaskScriptInfo
        If script Is Nothing Then
            Throw New InvalidOperationException("Adı dəyişdiriləcək SQL skripti seçilməyib.")
        End If

        Dim scriptName As String = NormalizeScriptName(newName)
        Using connection As New SqlConnection(ReadConnectionString())
            connection.Open()
            EnsureRepositoryTable(connection)

            Using transaction As SqlTransaction = connection.BeginTransaction(IsolationLevel.Serializable)
                Try
                    ' The script's own row is excluded, so renaming a script to its current name
                    ' passes. Inactive rows are not excluded, so the name of a deleted script
                    ' blocks a rename.
                    Using duplicateCommand As New SqlCommand("SELECT Id FROM dbo.SqlTapsiriqlari WITH (UPDLOCK, HOLDLOCK) WHERE Ad = @Ad AND Id <> @Id;", connection, transaction)
                        duplicateCommand.Parameters.Add("@Ad", SqlDbType.NVarChar, 250).Value = scriptName
                        duplicateCommand.Parameters.Add("@Id", SqlDbType.Int).Value = script.Id
                        If duplicateCommand.ExecuteScalar() IsNot Nothing Then
                            Throw New IOException("Bu adda başqa SQL tapşırığı artıq mövcuddur.")
                        End If
                    End Using

                    Using renameCommand As New SqlCommand("UPDATE dbo.SqlTapsiriqlari SET Ad = @Ad, Deyisdiren = @Deyisdiren, Yenilendi = GETDATE() WHERE Id = @Id AND Aktiv = 1;", connection, transaction)
                        renameCommand.Parameters.Add("@Ad", SqlDbType.NVarChar, 250).Value = scriptName
                        renameCommand.Parameters.Add("@Deyisdiren", SqlDbType.NVarChar, 100).Value = AuditSessionContext.CurrentAppUserName()
                        renameCommand.Parameters.Add("@Id", SqlDbType.Int).Value = script.Id
                        ' Zero affected rows means the Id is unknown or the script is already
                        ' inactive; the throw rolls back the transaction.
                        If renameCommand.ExecuteNonQuery() <> 1 Then
                            Throw New InvalidOperationException("Skript tapılmadı və ya daha əvvəl silinib.")
                        End If
                    End Using

                    Dim result As SqlTaskScriptInfo = GetScriptById(connection, transaction, script.Id)
                    transaction.Commit()
                    Return result
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Soft delete: the row stays in the table with Aktiv = 0, which hides it from GetScripts and
    ''' lets a later SaveScript under the same name bring it back. It is a single statement, so no
    ''' explicit transaction is used.
    ''' </summary>
    Public Sub DeleteScript(script As SqlTaskScriptInfo)
        If script Is Nothing Then
            Throw New InvalidOperationException("Silinəcək SQL skripti seçilməyib.")
        End If

        Using connection As New SqlConnection(ReadConnectionString())
            connection.Open()
            EnsureRepositoryTable(connection)

            Using command As New SqlCommand("UPDATE dbo.SqlTapsiriqlari SET Aktiv = 0, Deyisdiren = @Deyisdiren, Yenilendi = GETDATE() WHERE Id = @Id AND Aktiv = 1;", connection)
                command.Parameters.Add("@Deyisdiren", SqlDbType.NVarChar, 100).Value = AuditSessionContext.CurrentAppUserName()
                command.Parameters.Add("@Id", SqlDbType.Int).Value = script.Id
                If command.ExecuteNonQuery() <> 1 Then
                    Throw New InvalidOperationException("Skript tapılmadı və ya daha əvvəl silinib.")
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Rates the script by keyword after comments and string literals are blanked out. The
    ''' destructive check runs first, so a script with both DELETE and INSERT is Destructive. For
    ''' example, "SELECT 'DROP' -- delete" becomes "SELECT ''", which rates as ReadOnlyQuery.
    ''' </summary>
    Public Function GetRiskLevel(sqlText As String) As SqlTaskRiskLevel
        Dim sql As String = RemoveCommentsAndStrings(sqlText)
        If Regex.IsMatch(sql, "\b(DROP|TRUNCATE|DELETE|DBCC|RESTORE|BACKUP)\b|\bALTER\s+DATABASE\b", RegexOptions.IgnoreCase) Then
            Return SqlTaskRiskLevel.Destructive
        End If

        ' INTO is listed on its own so that SELECT ... INTO, which creates a table, rates as
        ' ChangesData rather than read-only.
        If Regex.IsMatch(sql, "\b(INSERT|UPDATE|MERGE|CREATE|ALTER|GRANT|DENY|REVOKE|EXEC|EXECUTE|INTO)\b", RegexOptions.IgnoreCase) Then
            Return SqlTaskRiskLevel.ChangesData
        End If

        Return SqlTaskRiskLevel.ReadOnlyQuery
    End Function

    ''' <summary>
    ''' Builds the warning headline from the risk level, then collects one plain-language line per
    ''' recognized statement. Each batch of the cleaned text is scanned separately, so a statement
    ''' pattern never runs across a GO line.
    ''' </summary>
    Public Function AnalyzeImpact(sqlText As String) As SqlTaskImpactAnalysis
        Dim analysis As New SqlTaskImpactAnalysis() With {
            .RiskLevel = GetRiskLevel(sqlText)
        }

        Select Case analysis.RiskLevel
            Case SqlTaskRiskLevel.Destructive
                analysis.Headline = "KRİTİK TAPŞIRIQ: BU SKRİPT MƏLUMAT SİLƏ VƏ YA BAZANIN QURULUŞUNU DƏYİŞƏ BİLƏR."
            Case SqlTaskRiskLevel.ChangesData
                analysis.Headline = "DİQQƏT: BU SKRİPT MƏLUMAT BAZASINDA DƏYİŞİKLİK EDƏCƏK."
            Case Else
                analysis.Headline = "BU SORĞU YALNIZ MƏLUMAT OXUYACAQ; BAZADA DƏYİŞİKLİK ETMƏYƏCƏK."
        End Select

        ' Splitting happens after comments are removed, so a GO written inside a block comment
        ' does not start a new batch here, even though Execute, which splits the raw text, would
        ' split on it.
        Dim sql As String = RemoveCommentsAndStrings(sqlText)
        For Each batch In SplitBatches(sql)
            AddDeleteImpacts(analysis.Details, batch)
            AddTruncateImpacts(analysis.Details, batch)
            AddDropImpacts(analysis.Details, batch)
            AddUpdateImpacts(analysis.Details, batch)
            AddInsertImpacts(analysis.Details, batch)
            AddCreateImpacts(analysis.Details, batch)
            AddAlterImpacts(analysis.Details, batch)
            AddIdentityImpacts(analysis.Details, batch)
            AddExecuteImpacts(analysis.Details, batch)
        Next
        ' Compacting runs after all batches, so repeated full-table deletes or identity reseeds
        ' from different batches merge into one summary line.
        CompactRepeatedImpacts(analysis.Details)

        ' The generic fallback line is added only when no specific statement was recognized, so
        ' the result is never empty.
        If analysis.Details.Count = 0 Then
            Select Case analysis.RiskLevel
                Case SqlTaskRiskLevel.Destructive
                    AddUnique(analysis.Details, "Geri qaytarılması çətin olan kritik SQL əməliyyatı icra ediləcək.")
                Case SqlTaskRiskLevel.ChangesData
                    AddUnique(analysis.Details, "SQL kodundakı dəyişiklik əmrləri seçilmiş məlumat bazasına tətbiq ediləcək.")
                Case Else
                    AddUnique(analysis.Details, "Sorğunun qaytardığı məlumatlar nəticə cədvəlində göstəriləcək.")
            End Select
        End If

        Return analysis
    End Function

    ''' <summary>
    ''' Merges repeated per-table lines for two kinds of impact: deleting every row, and reseeding
    ''' the identity counter. Each kind is handled independently.
    ''' </summary>
    Private Shared Sub CompactRepeatedImpacts(details As IList(Of String))
        CompactBySuffix(
            details,
            " cədvəlindəki BÜTÜN məlumatları siləcək.",
            Function(names) "BÜTÜN MƏLUMATLARI SİLİNƏCƏK CƏDVƏLLƏR (" & names.Count.ToString() & "): " & String.Join(", ", names) & ".")
        CompactBySuffix(
            details,
            " cədvəlinin növbəti ID sayğacını yenidən quracaq.",
            Function(names) "ID SAYĞACI YENİDƏN QURULACAQ CƏDVƏLLƏR (" & names.Count.ToString() & "): " & String.Join(", ", names) & ".")
    End Sub

    ''' <summary>
    ''' Finds every line ending with the suffix (current culture, case-insensitive) and keeps the
    ''' table name before it. With two or more matches, they are replaced by one summary at the
    ''' first match's position. For example, with ["A &lt;suffix&gt;", "B other", "C
    ''' &lt;suffix&gt;"], positions are [0, 2] and names are [A, C]. Index 2 is removed, then index
    ''' 0, and the summary listing "(2): A, C." is inserted at 0, ahead of "B other".
    ''' </summary>
    Private Shared Sub CompactBySuffix(details As IList(Of String), suffix As String, summaryFactory As Func(Of List(Of String), String))
        Dim positions As New List(Of Integer)()
        Dim names As New List(Of String)()

        For index As Integer = 0 To details.Count - 1
            Dim item As String = details(index)
            If item.EndsWith(suffix, StringComparison.CurrentCultureIgnoreCase) Then
                positions.Add(index)
                names.Add(item.Substring(0, item.Length - suffix.Length))
            End If
        Next

        If positions.Count < 2 Then Return

        Dim firstPosition As Integer = positions(0)
        ' Removing from the highest position down keeps the lower stored positions valid while
        ' items are removed.
        For index As Integer = positions.Count - 1 To 0 Step -1
            details.RemoveAt(positions(index))
        Next
        details.Insert(firstPosition, summaryFactory.Invoke(names))
    End Sub

    ''' <summary>
    ''' Any failure, such as a missing file, an empty string or a malformed connection string, falls
    ''' back to the generic label instead of throwing.
    ''' </summary>
    Public Function GetDatabaseDisplayName() As String
        Try
            Dim builder As New SqlConnectionStringBuilder(ReadConnectionString())
            Return If(String.IsNullOrWhiteSpace(builder.InitialCatalog), "Məlumat bazası", builder.InitialCatalog)
        Catch
            Return "Məlumat bazası"
        End Try
    End Function

    ''' <summary>
    ''' Runs each GO-separated batch in order on one connection and collects every row-returning
    ''' result as a DataTable, the total affected rows and the filtered server messages. No
    ''' enclosing transaction is opened, so when a later batch throws, the changes of earlier
    ''' batches stay in place and the exception propagates without a partial result.
    ''' </summary>
    Public Function Execute(sqlText As String) As SqlTaskExecutionResult
        If String.IsNullOrWhiteSpace(sqlText) Then
            Throw New InvalidOperationException("İcra etmək üçün SQL kodu yazın və ya siyahıdan skript açın.")
        End If

        Dim result As New SqlTaskExecutionResult()
        Dim startedAt As DateTime = DateTime.UtcNow
        Dim resultIndex As Integer = 0
        Dim batches As List(Of String) = SplitBatches(sqlText)
        If batches.Count = 0 Then
            Throw New InvalidOperationException("İcra ediləcək SQL əmri tapılmadı.")
        End If

        Using connection As New SqlConnection(ReadConnectionString())
            ' The handler is attached before Open so that every informational message raised on
            ' this connection lands in result.Messages through the captured result object.
            AddHandler connection.InfoMessage,
                Sub(sender As Object, args As SqlInfoMessageEventArgs)
                    CollectUserFacingMessages(result.Messages, args)
                End Sub
            connection.Open()

            For Each batch In batches
                Using command As New SqlCommand(batch, connection)
                    command.CommandTimeout = CommandTimeoutSeconds
                    Using reader As SqlDataReader = command.ExecuteReader()
                        ' A batch can return several results. Row sets become tables, numbered
                        ' across all batches; for example, two SELECTs in batch one and one in
                        ' batch two give tables 1, 2 and 3. Results without columns are drained so
                        ' the reader can advance.
                        Do
                            If reader.FieldCount > 0 Then
                                resultIndex += 1
                                result.Tables.Add(ReadCurrentResult(reader, resultIndex))
                            Else
                                While reader.Read()
                                End While
                            End If
                        Loop While reader.NextResult()

                        ' RecordsAffected is -1 when a batch only reads, so only positive counts
                        ' are added to the total.
                        If reader.RecordsAffected > 0 Then
                            result.AffectedRows += reader.RecordsAffected
                        End If
                    End Using
                End Using
            Next
        End Using

        result.BatchCount = batches.Count
        result.Elapsed = DateTime.UtcNow.Subtract(startedAt)
        ' The completion message is added only when nothing else shows the outcome: no tables and
        ' no affected rows.
        If result.Tables.Count = 0 AndAlso result.AffectedRows = 0 Then
            result.Messages.Add("Əmr uğurla tamamlandı. Dəyişən sətir yoxdur.")
        End If

        Return result
    End Function

    ''' <summary>
    ''' Each error in the event is checked and added by its own number and text. When the collection
    ''' is empty, the event's combined message is checked by text only, using number 0, which is not
    ''' in the routine set. Duplicates are dropped case-insensitively by AddUnique.
    ''' </summary>
    Private Shared Sub CollectUserFacingMessages(messages As ICollection(Of String), args As SqlInfoMessageEventArgs)
        If args Is Nothing Then
            Return
        End If

        If args.Errors IsNot Nothing AndAlso args.Errors.Count > 0 Then
            For Each sqlError As SqlError In args.Errors
                Dim text As String = (If(sqlError.Message, "")).Trim()
                If text.Length > 0 AndAlso Not IsRoutineDbccMessage(sqlError.Number, text) Then
                    AddUnique(messages, text)
                End If
            Next
        Else
            Dim text As String = (If(args.Message, "")).Trim()
            If text.Length > 0 AndAlso Not IsRoutineDbccMessage(0, text) Then
                AddUnique(messages, text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A message counts as routine when its number is in the fixed set or its text starts with one
    ''' of the two prefixes, compared ordinally and ignoring case.
    ''' </summary>
    Private Shared Function IsRoutineDbccMessage(messageNumber As Integer, text As String) As Boolean
        If RoutineDbccMessageNumbers.Contains(messageNumber) Then
            Return True
        End If

        Return text.StartsWith("Checking identity information:", StringComparison.OrdinalIgnoreCase) OrElse
               text.StartsWith("DBCC execution completed.", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The connection string is read from the file on every call, so a change to the file applies
    ''' to the next operation without a restart. A missing file and an empty result each raise their
    ''' own exception type.
    ''' </summary>
    Private Function ReadConnectionString() As String
        If Not File.Exists(_connectionStringPath) Then
            Throw New FileNotFoundException("Məlumat bazası bağlantı faylı tapılmadı: " & _connectionStringPath, _connectionStringPath)
        End If

        Dim connectionString As String = DbConnectionStore.ReadConnectionString(_connectionStringPath, False)
        If String.IsNullOrWhiteSpace(connectionString) Then
            Throw New InvalidOperationException("Məlumat bazası bağlantısı boşdur.")
        End If

        Return connectionString
    End Function

    ''' <summary>
    ''' Line endings (CRLF, LFCR, lone CR) are all turned into LF first, because the separator's [\t
    ''' ]* does not accept a CR before $. Parts are trimmed and empty ones dropped, so consecutive
    ''' GO lines add no batch, and text made only of GO lines yields an empty list.
    ''' </summary>
    Private Shared Function SplitBatches(sqlText As String) As List(Of String)
        Dim normalized As String = Regex.Replace(If(sqlText, ""), "\r\n|\n\r|\r", vbLf)
        Return GoSeparator.Split(normalized).
            Select(Function(part) part.Trim()).
            Where(Function(part) part.Length > 0).
            ToList()
    End Function

    ''' <summary>
    ''' Builds a table from the reader's current result only, leaving the reader positioned for
    ''' NextResult. A blank column name becomes "Sütun" plus its 1-based position. A repeated name
    ''' gets a number starting at 2, so three columns named Ad become "Ad", "Ad 2" and "Ad 3".
    ''' </summary>
    Private Shared Function ReadCurrentResult(reader As SqlDataReader, tableIndex As Integer) As DataTable
        Dim table As New DataTable("Nəticə " & tableIndex.ToString())
        For ordinal As Integer = 0 To reader.FieldCount - 1
            Dim columnName As String = If(String.IsNullOrWhiteSpace(reader.GetName(ordinal)), "Sütun " & (ordinal + 1).ToString(), reader.GetName(ordinal))
            Dim uniqueName As String = columnName
            Dim suffix As Integer = 2
            While table.Columns.Contains(uniqueName)
                uniqueName = columnName & " " & suffix.ToString()
                suffix += 1
            End While
            table.Columns.Add(uniqueName, GetSafeFieldType(reader, ordinal))
        Next

        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            table.Rows.Add(values)
        End While

        Return table
    End Function

    ''' <summary>
    ''' Falls back to Object when the provider cannot report a .NET type, so the column still
    ''' accepts whatever GetValues returns.
    ''' </summary>
    Private Shared Function GetSafeFieldType(reader As SqlDataReader, ordinal As Integer) As Type
        Try
            Return reader.GetFieldType(ordinal)
        Catch
            Return GetType(Object)
        End Try
    End Function

    ''' <summary>
    ''' Only checks that a user table with this name exists; it never creates it. Every library
    ''' operation calls it right after opening its connection.
    ''' </summary>
    Private Shared Sub EnsureRepositoryTable(connection As SqlConnection)
        Using command As New SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.SqlTapsiriqlari', N'U') IS NULL THEN 0 ELSE 1 END;", connection)
            If Convert.ToInt32(command.ExecuteScalar()) <> 1 Then
                Throw New InvalidOperationException("SQL tapşırıqları cədvəli tapılmadı. Migration 193 tətbiq edilməlidir; proqramı yenidən başladın.")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Runs on the caller's connection and transaction so it can see uncommitted writes. Throws
    ''' when no row has the Id, which makes the caller roll back.
    ''' </summary>
    Private Shared Function GetScriptById(connection As SqlConnection, transaction As SqlTransaction, id As Integer) As SqlTaskScriptInfo
        Using command As New SqlCommand("SELECT Id, Kod, Ad, SqlMetni, Standart, Yenilendi FROM dbo.SqlTapsiriqlari WHERE Id = @Id;", connection, transaction)
            command.Parameters.Add("@Id", SqlDbType.Int).Value = id
            Using reader As SqlDataReader = command.ExecuteReader()
                If reader.Read() Then
                    Return ReadScriptRecord(reader)
                End If
            End Using
        End Using

        Throw New InvalidOperationException("Saxlanılmış SQL tapşırığı yenidən oxunmadı.")
    End Function

    ''' <summary>
    ''' Reads columns by name, so it works for any query that selects Id, Kod, Ad, SqlMetni,
    ''' Standart and Yenilendi. Source is derived from Standart and is not stored.
    ''' </summary>
    Private Shared Function ReadScriptRecord([record] As IDataRecord) As SqlTaskScriptInfo
        Dim isStandard As Boolean = Convert.ToBoolean([record]("Standart"))
        Return New SqlTaskScriptInfo() With {
            .Id = Convert.ToInt32([record]("Id")),
            .Code = Convert.ToString([record]("Kod")),
            .Name = Convert.ToString([record]("Ad")),
            .SqlText = Convert.ToString([record]("SqlMetni")),
            .IsStandard = isStandard,
            .Source = If(isStandard, "Standart", "Şəxsi"),
            .ModifiedAt = Convert.ToDateTime([record]("Yenilendi"))
        }
    End Function

    Private Shared Function NormalizeScriptName(name As String) As String
        Dim scriptName As String = (If(name, "")).Trim()
        If scriptName.EndsWith(".sql", StringComparison.OrdinalIgnoreCase) Then
            scriptName = scriptName.Substring(0, scriptName.Length - 4).Trim()
        End If

        If String.IsNullOrWhiteSpace(scriptName) Then
            Throw New InvalidOperationException("Skript üçün düzgün ad yazın.")
        End If

        If scriptName.Length > 250 Then
            Throw New InvalidOperationException("Skript adı 250 simvoldan uzun ola bilməz.")
        End If

        Return scriptName
    End Function

    ''' <summary>
    ''' Comments and quoted literals are found in one left-to-right pass: each comment is removed and
    ''' each quoted literal, with doubled quotes handled inside it, is reduced to ''. This keeps keywords inside comments or text data
    ''' from affecting the risk level or the impact lines.
    ''' </summary>
    Private Shared Function RemoveCommentsAndStrings(sqlText As String) As String
        Return Regex.Replace(If(sqlText, ""), "'(?:''|[^'])*'|/\*.*?\*/|--[^\r\n]*",
            Function(m As Match) If(m.Value(0) = "'"c, "''", " "), RegexOptions.Singleline)
    End Function

    Private Shared Sub AddDeleteImpacts(details As ICollection(Of String), sql As String)
        ' The lazy tail runs up to a semicolon, the next DELETE FROM, UPDATE, INSERT or DBCC, or to the end of
        ' the batch. A WHERE anywhere in that tail marks the delete as conditional; without one,
        ' the line says every row is deleted, which is the wording CompactRepeatedImpacts merges.
        For Each match As Match In Regex.Matches(sql, "\bDELETE\s+FROM\s+([\[\]\w\.]+)(.*?)(?=;|\bDELETE\s+FROM\b|\bUPDATE\b|\bINSERT\b|\bDBCC\b|$)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim tableName As String = FriendlyIdentifier(match.Groups(1).Value)
            Dim hasWhere As Boolean = Regex.IsMatch(match.Groups(2).Value, "\bWHERE\b", RegexOptions.IgnoreCase)
            AddUnique(details, If(hasWhere, tableName & " cədvəlində şərtə uyğun məlumatları siləcək.", tableName & " cədvəlindəki BÜTÜN məlumatları siləcək."))
        Next
    End Sub

    Private Shared Sub AddTruncateImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bTRUNCATE\s+TABLE\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            AddUnique(details, FriendlyIdentifier(match.Groups(1).Value) & " cədvəlini tam boşaldacaq.")
        Next
    End Sub

    Private Shared Sub AddDropImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bDROP\s+(TABLE|VIEW|PROCEDURE|FUNCTION|DATABASE)\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            AddUnique(details, FriendlyIdentifier(match.Groups(2).Value) & " obyektini məlumat bazasından siləcək.")
        Next
    End Sub

    Private Shared Sub AddUpdateImpacts(details As ICollection(Of String), sql As String)
        ' The SET list is captured up to WHERE, a semicolon or the end of the batch. The text
        ' right after the match is then tested for WHERE. For example, "UPDATE dbo.Foo SET A = 1,
        ' B = 2 WHERE Id = 3" gives table Foo, columns A and B, and a conditional wording.
        For Each match As Match In Regex.Matches(sql, "\bUPDATE\s+([\[\]\w\.]+)\s+SET\s+(.*?)(?=\bWHERE\b|;|$)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim tableName As String = FriendlyIdentifier(match.Groups(1).Value)
            Dim clause As String = sql.Substring(match.Index + match.Length)
            Dim hasWhere As Boolean = Regex.IsMatch(clause, "^\s*WHERE\b", RegexOptions.IgnoreCase)
            Dim columns As List(Of String) = ExtractUpdatedColumns(match.Groups(2).Value)
            ' When no column can be extracted, a generic word for the data is used instead of a
            ' column list.
            Dim columnText As String = If(columns.Count = 0, "məlumatları", String.Join(", ", columns) & " sahəsini")
            AddUnique(details, If(hasWhere, tableName & " cədvəlində şərtə uyğun qeydlərin " & columnText & " dəyişəcək.", tableName & " cədvəlində BÜTÜN qeydlərin " & columnText & " dəyişəcək."))
        Next
    End Sub

    Private Shared Sub AddInsertImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bINSERT\s+INTO\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            AddUnique(details, FriendlyIdentifier(match.Groups(1).Value) & " cədvəlinə yeni məlumat əlavə edəcək.")
        Next

        ' The second pattern spans lines but stops at a semicolon and skips the INTO of INSERT
        ' INTO, so a SELECT and an INTO on later lines of the same statement still produce the
        ' new-table line.
        For Each match As Match In Regex.Matches(sql, "\bSELECT\b[^;]*?(?<!\bINSERT\s+)\bINTO\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            AddUnique(details, FriendlyIdentifier(match.Groups(1).Value) & " adlı yeni cədvəl yaradıb məlumat yazacaq.")
        Next
    End Sub

    Private Shared Sub AddCreateImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bCREATE\s+(TABLE|VIEW|PROCEDURE|FUNCTION|INDEX)\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            ' The object kind from the match is lower-cased and placed into the sentence as
            ' written, for example "table" or "index".
            AddUnique(details, FriendlyIdentifier(match.Groups(2).Value) & " adlı yeni " & match.Groups(1).Value.ToLowerInvariant() & " yaradacaq.")
        Next
    End Sub

    Private Shared Sub AddAlterImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bALTER\s+(TABLE|VIEW|PROCEDURE|FUNCTION|DATABASE)\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            AddUnique(details, FriendlyIdentifier(match.Groups(2).Value) & " obyektinin quruluşunu dəyişəcək.")
        Next
    End Sub

    Private Shared Sub AddIdentityImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bDBCC\s+CHECKIDENT\s*\(\s*([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            AddUnique(details, FriendlyIdentifier(match.Groups(1).Value) & " cədvəlinin növbəti ID sayğacını yenidən quracaq.")
        Next
    End Sub

    Private Shared Sub AddExecuteImpacts(details As ICollection(Of String), sql As String)
        For Each match As Match In Regex.Matches(sql, "\bEXEC(?:UTE)?\s+([\[\]\w\.]+)", RegexOptions.IgnoreCase)
            AddUnique(details, FriendlyIdentifier(match.Groups(1).Value) & " SQL prosedurunu işlədəcək.")
        Next
    End Sub

    ''' <summary>
    ''' Takes the identifier before each "=" that starts the clause or follows a comma, so "A = 1,
    ''' [B] = 2" gives A and B. Repeats are dropped case-insensitively, keeping the order of first
    ''' appearance.
    ''' </summary>
    Private Shared Function ExtractUpdatedColumns(setClause As String) As List(Of String)
        Dim columns As New List(Of String)()
        For Each match As Match In Regex.Matches(setClause, "(?:^|,)\s*([\[\]\w\.]+)\s*=", RegexOptions.IgnoreCase)
            Dim columnName As String = FriendlyIdentifier(match.Groups(1).Value)
            If Not columns.Contains(columnName, StringComparer.CurrentCultureIgnoreCase) Then
                columns.Add(columnName)
            End If
        Next
        Return columns
    End Function

    ''' <summary>
    ''' Square brackets and one leading "dbo." are removed, so "[dbo].[Orders]" becomes "Orders",
    ''' while another schema such as "sales.Orders" is kept. An empty result becomes a generic
    ''' placeholder word.
    ''' </summary>
    Private Shared Function FriendlyIdentifier(value As String) As String
        Dim clean As String = (If(value, "")).Replace("[", "").Replace("]", "").Trim()
        If clean.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase) Then
            clean = clean.Substring(4)
        End If
        Return If(String.IsNullOrWhiteSpace(clean), "Seçilmiş", clean)
    End Function

    ''' <summary>
    ''' Blank text is ignored, and text already present, compared in the current culture ignoring
    ''' case, is not added again. This check is what removes duplicate impact lines and server
    ''' messages.
    ''' </summary>
    Private Shared Sub AddUnique(details As ICollection(Of String), text As String)
        If String.IsNullOrWhiteSpace(text) Then
            Return
        End If

        If Not details.Any(Function(existing) String.Equals(existing, text, StringComparison.CurrentCultureIgnoreCase)) Then
            details.Add(text)
        End If
    End Sub
End Class
