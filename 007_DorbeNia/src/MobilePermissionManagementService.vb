Imports System.Data
Imports System.Data.SqlClient
Imports gallaro.Services

''' <summary>
''' Static entry point for the permission screen. Each public method opens its own connection and
''' loads the definitions first. Every value map is keyed by definition Code, so definitions, value
''' maps and the returned DataTable must come from the same LoadDefinitions call. The editing
''' helpers change only the in-memory DataTable until SaveUserPermissions writes it back.
''' </summary>
Public NotInheritable Class MobilePermissionManagementService
    ''' <summary>
    ''' Only RequireTable reads this constant. The load and save queries spell out
    ''' dbo.mobil_istifadeci_icazeleri themselves, so renaming the table means editing those strings
    ''' too.
    ''' </summary>
    Private Const MobilePermissionTable As String = "dbo.mobil_istifadeci_icazeleri"

    ''' <summary>
    ''' Private constructor: the class holds only Shared members and is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Reads the definitions and the user's values on one connection without a transaction and
    ''' turns them into the editing table. Ids of zero or less are rejected before any connection
    ''' opens, and user 1 comes back with every row ticked whatever is stored.
    ''' </summary>
    Public Shared Function LoadUserPermissions(userId As Integer) As DataTable
        If userId <= 0 Then Throw New InvalidOperationException("Mobil icazeleri yuklemek ucun istifadeci secilmelidir.")
        Using connection = New SqlConnection(GetConnectionString())
            connection.Open()
            Dim definitions = LoadDefinitions(connection, Nothing)
            Dim values = LoadUserValues(connection, Nothing, userId, definitions)
            Return CreatePermissionTable(definitions, values)
        End Using
    End Function

    ''' <summary>
    ''' Unlike the user loader, a template id of zero or less is accepted and yields a table with
    ''' every row unticked. The definition tables are still checked and read first.
    ''' </summary>
    Public Shared Function LoadTemplatePermissions(templateId As Integer) As DataTable
        Using connection = New SqlConnection(GetConnectionString())
            connection.Open()
            Dim definitions = LoadDefinitions(connection, Nothing)
            Dim values = LoadTemplateValues(connection, Nothing, templateId, definitions)
            Return CreatePermissionTable(definitions, values)
        End Using
    End Function

    ''' <summary>
    ''' Id 1 is refused before any database work is done, and the table must carry the code and
    ''' icazelidir columns before a connection is opened.
    ''' </summary>
    Public Shared Sub SaveUserPermissions(userId As Integer, permissions As DataTable)
        If userId <= 0 Then Throw New InvalidOperationException("Mobil icazeleri saxlamaq ucun istifadeci secilmelidir.")
        If userId = 1 Then Throw New InvalidOperationException("Id 1 olan Admin istifadecinin icazeleri deyisdirile bilmez.")
        If permissions Is Nothing OrElse Not permissions.Columns.Contains("code") OrElse Not permissions.Columns.Contains("icazelidir") Then
            Throw New InvalidOperationException("Saxlanacaq icaze siyahisi tapilmadi.")
        End If

        Using connection = New SqlConnection(GetConnectionString())
            connection.Open()
            ' Everything from reading definitions to both writes runs in one transaction, so
            ' desktop and mobile rights are either both saved or both left as they were. Any
            ' exception rolls the transaction back and is rethrown unchanged to the caller.
            Using transaction = connection.BeginTransaction()
                Try
                    Dim definitions = LoadDefinitions(connection, transaction)
                    EnsureUserExists(connection, transaction, userId)
                    ' The legacy row must exist before SaveDesktopPermissions runs, because that
                    ' method only issues an UPDATE and would change nothing for a user without a
                    ' dbo.selahiyetler row.
                    EnsureLegacyPermissionRow(connection, transaction, userId)
                    Dim values = CreatePermissionValueMap(permissions, definitions)
                    SaveDesktopPermissions(connection, transaction, userId, definitions, values)
                    SaveMobilePermissions(connection, transaction, userId, definitions, values)
                    transaction.Commit()
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Copies ticks by matching either code or icaze_kodu, so a preset table and a user table built
    ''' from the same definitions line up. Target rows with no match keep their current value.
    ''' </summary>
    Public Shared Sub CopyPermissionValues(target As DataTable, source As DataTable)
        If target Is Nothing OrElse source Is Nothing Then Return
        ' Both keys of a source row map to the same value. If two source rows share a key, the
        ' later row wins.
        Dim sourceValues As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In source.Rows
            Dim code = Convert.ToString(row("code")).Trim()
            Dim column = Convert.ToString(row("icaze_kodu")).Trim()
            Dim allowed = SafeBoolean(row("icazelidir"))
            If code.Length > 0 Then sourceValues(code) = allowed
            If column.Length > 0 Then sourceValues(column) = allowed
        Next

        For Each row As DataRow In target.Rows
            Dim code = Convert.ToString(row("code")).Trim()
            Dim column = Convert.ToString(row("icaze_kodu")).Trim()
            Dim allowed As Boolean
            ' Code is tried first, so a target row whose code and column match different source
            ' entries takes the code match.
            If sourceValues.TryGetValue(code, allowed) OrElse sourceValues.TryGetValue(column, allowed) Then
                row("icazelidir") = allowed
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets every row directly, desktop and mobile alike, without running the dependency links of
    ''' UpdatePermissionSelection. None clears all rows, any other setup ticks all, and
    ''' FullWithoutSensitive then clears the mobile_sensitive group. A table lacking any of the
    ''' checked columns is left untouched.
    ''' </summary>
    Public Shared Sub ApplyQuickSetup(permissions As DataTable, setup As MobilePermissionQuickSetup)
        If permissions Is Nothing OrElse Not permissions.Columns.Contains("is_mobile") OrElse Not permissions.Columns.Contains("group_code") OrElse Not permissions.Columns.Contains("icazelidir") Then Return
        For Each row As DataRow In permissions.Rows
            Dim allowed = setup <> MobilePermissionQuickSetup.None
            If setup = MobilePermissionQuickSetup.FullWithoutSensitive AndAlso String.Equals(Convert.ToString(row("group_code")).Trim(), "mobile_sensitive", StringComparison.OrdinalIgnoreCase) Then
                allowed = False
            End If
            row("icazelidir") = allowed
        Next
    End Sub

    ''' <summary>
    ''' Applies one tick change and then re-derives linked rows in four passes over the table.
    ''' Extensions follow the changed row, a ticked row ticks its direct parent, and an unticked row
    ''' unticks its direct children. Finally each required permission is set to whether any of its
    ''' extensions is ticked. Links are followed one level only, never through grandparents.
    ''' </summary>
    Public Shared Sub UpdatePermissionSelection(permissions As DataTable, changedCodeOrColumn As String, allowed As Boolean)
        If permissions Is Nothing OrElse String.IsNullOrWhiteSpace(changedCodeOrColumn) Then Return
        Dim changedRow = FindPermissionRow(permissions, changedCodeOrColumn)
        If changedRow Is Nothing Then Return
        changedRow("icazelidir") = allowed
        Dim changedCode = Convert.ToString(changedRow("code")).Trim()

        ' Rows naming the changed code as required_permission_code are its extensions and take the
        ' same value, so ticking or unticking a required permission does the same to everything
        ' that depends on it.
        For Each row As DataRow In permissions.Rows
            If String.Equals(Convert.ToString(row("required_permission_code")).Trim(), changedCode, StringComparison.OrdinalIgnoreCase) Then
                row("icazelidir") = allowed
            End If
        Next

        Dim parentCode = Convert.ToString(changedRow("parent_permission_code")).Trim()
        If allowed AndAlso parentCode.Length > 0 Then
            Dim parentRow = FindPermissionRow(permissions, parentCode)
            If parentRow IsNot Nothing Then parentRow("icazelidir") = True
        End If
        If Not allowed Then
            For Each row As DataRow In permissions.Rows
                If String.Equals(Convert.ToString(row("parent_permission_code")).Trim(), changedCode, StringComparison.OrdinalIgnoreCase) Then
                    row("icazelidir") = False
                End If
            Next
        End If

        ' The last pass overrides the earlier ones for required rows. Take A required by B and C.
        ' Unticking B while C is ticked leaves A ticked, but unticking C as well clears A. Ticking
        ' B alone ticks A.
        Dim requiredCodes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In permissions.Rows
            Dim requiredCode = Convert.ToString(row("required_permission_code")).Trim()
            If requiredCode.Length > 0 Then requiredCodes.Add(requiredCode)
        Next

        For Each requiredCode In requiredCodes
            Dim hasSelectedExtension = permissions.AsEnumerable().Any(Function(row) SafeBoolean(row("icazelidir")) AndAlso String.Equals(Convert.ToString(row("required_permission_code")).Trim(), requiredCode, StringComparison.OrdinalIgnoreCase))
            Dim requiredRow = FindPermissionRow(permissions, requiredCode)
            If requiredRow IsNot Nothing Then requiredRow("icazelidir") = hasSelectedExtension
        Next
    End Sub

    ''' <summary>
    ''' Builds the definition list from the live schema. Every non-computed bit column of
    ''' dbo.selahiyetler becomes a desktop definition, known ones taken from PermissionCatalog, and
    ''' then the catalog's mobile definitions are appended. Duplicates are dropped by
    ''' DatabaseColumn, case-insensitively, keeping the first one.
    ''' </summary>
    Private Shared Function LoadDefinitions(connection As SqlConnection, transaction As SqlTransaction) As IList(Of PermissionDefinition)
        RequireTable(connection, transaction, "dbo.selahiyetler", "Selahiyyet cedveli tapilmadi.")
        RequireTable(connection, transaction, MobilePermissionTable, "Mobil istifadeci icazeleri cedveli tapilmadi. Migration 188 proqram acilarken tamamlanmalidir.")

        Dim definitions As New List(Of PermissionDefinition)()
        Dim added As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Using command = New SqlCommand("
SELECT c.name, c.column_id
FROM sys.columns c
INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
  AND t.name = N'bit'
  AND c.is_computed = 0
ORDER BY c.column_id;", connection, transaction)
            Using reader = command.ExecuteReader()
                While reader.Read()
                    Dim columnName = reader.GetString(0)
                    Dim item = PermissionCatalog.Find(columnName)
                    If item Is Nothing Then
                        ' Columns the catalog does not know still appear, with order 1000 plus
                        ' their column_id, so column_id 12 gives order 1012 and the schema's
                        ' column order is kept among them.
                        item = PermissionCatalog.FromUnknownColumn(columnName, 1000 + reader.GetInt32(1))
                    End If
                    If added.Add(item.DatabaseColumn) Then definitions.Add(item)
                End While
            End Using
        End Using

        For Each item In PermissionCatalog.Mobile
            If added.Add(item.DatabaseColumn) Then definitions.Add(item)
        Next

        ' The final order is group order, then item order, then title. The value maps are keyed by
        ' Code, so callers depend on codes being unique across this list.
        Return definitions.OrderBy(Function(item) PermissionCatalog.GroupFor(item.GroupCode).Order).ThenBy(Function(item) item.Order).ThenBy(Function(item) item.Title).ToList()
    End Function

    ''' <summary>
    ''' Starts from all-false so every definition has a key. User 1 short-circuits to all-true
    ''' without reading any row.
    ''' </summary>
    Private Shared Function LoadUserValues(connection As SqlConnection, transaction As SqlTransaction, userId As Integer, definitions As IList(Of PermissionDefinition)) As Dictionary(Of String, Boolean)
        Dim values = CreateEmptyValues(definitions)
        If userId = 1 Then
            For Each item In definitions
                values(item.Code) = True
            Next
            Return values
        End If

        ' Stored mobile keys may hold either the column name or the code, so both lookups are
        ' tried, and keys matching no mobile definition are ignored. ToDictionary throws if two
        ' mobile definitions share a column or a code.
        Dim mobileByColumn As Dictionary(Of String, PermissionDefinition) = definitions.Where(Function(item) item.IsMobile).ToDictionary(Function(item) item.DatabaseColumn, Function(item) item, StringComparer.OrdinalIgnoreCase)
        Dim mobileByCode As Dictionary(Of String, PermissionDefinition) = definitions.Where(Function(item) item.IsMobile).ToDictionary(Function(item) item.Code, Function(item) item, StringComparer.OrdinalIgnoreCase)

        Using command = New SqlCommand("SELECT icaze_kodu FROM dbo.mobil_istifadeci_icazeleri WHERE idistifadeci = @UserId;", connection, transaction)
            command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
            Using reader = command.ExecuteReader()
                While reader.Read()
                    Dim key = reader.GetString(0)
                    Dim item As PermissionDefinition = Nothing
                    If mobileByColumn.TryGetValue(key, item) OrElse mobileByCode.TryGetValue(key, item) Then values(item.Code) = True
                End While
            End Using
        End Using

        Dim legacyDefinitions = definitions.Where(Function(item) Not item.IsMobile).ToList()
        If legacyDefinitions.Count > 0 Then
            ' One query reads all desktop columns, each NULL turned into 0 and aliased by its code
            ' so that reader(item.Code) finds it. For example, column x with code y becomes
            ' CAST(ISNULL([x], 0) AS bit) AS [y].
            Dim columns = String.Join(", ", legacyDefinitions.Select(Function(item) "CAST(ISNULL(" & QuoteName(item.DatabaseColumn) & ", 0) AS bit) AS " & QuoteName(item.Code)))
            Using command = New SqlCommand("SELECT TOP (1) " & columns & " FROM dbo.selahiyetler WHERE idistifadeci = @UserId;", connection, transaction)
                command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
                Using reader = command.ExecuteReader()
                    ' TOP (1) without ORDER BY takes any one row if several exist. With no row
                    ' every desktop value stays false as seeded.
                    If reader.Read() Then
                        For Each item In legacyDefinitions
                            values(item.Code) = SafeBoolean(reader(item.Code))
                        Next
                    End If
                End Using
            End Using
        End If
        Return values
    End Function

    ''' <summary>
    ''' Template rows are matched only by DatabaseColumn, not by code. Definitions the template does
    ''' not list stay false.
    ''' </summary>
    Private Shared Function LoadTemplateValues(connection As SqlConnection, transaction As SqlTransaction, templateId As Integer, definitions As IList(Of PermissionDefinition)) As Dictionary(Of String, Boolean)
        Dim values = CreateEmptyValues(definitions)
        If templateId <= 0 Then Return values
        RequireTable(connection, transaction, "dbo.selahiyet_sablonlari", "Icaze sablonu cedveli tapilmadi.")
        RequireTable(connection, transaction, "dbo.selahiyet_sablon_icazeleri", "Icaze sablonu setirleri tapilmadi.")

        Dim allPermissions As Boolean
        Using command = New SqlCommand("
SELECT CAST(ISNULL(butun_icazeler, 0) AS bit)
FROM dbo.selahiyet_sablonlari
WHERE id = @TemplateId;", connection, transaction)
            command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
            Dim result = command.ExecuteScalar()
            ' A template id with no row returns all-false rather than throwing.
            If result Is Nothing OrElse result Is DBNull.Value Then Return values
            allPermissions = Convert.ToBoolean(result)
        End Using

        ' The butun_icazeler flag ticks every current definition, and the template's detail rows
        ' are then not read.
        If allPermissions Then
            For Each item In definitions
                values(item.Code) = True
            Next
            Return values
        End If

        Dim templateDefinitions As Dictionary(Of String, PermissionDefinition) = definitions.ToDictionary(Function(item) item.DatabaseColumn, Function(item) item, StringComparer.OrdinalIgnoreCase)
        Using command = New SqlCommand("
SELECT icaze_kodu, CAST(ISNULL(icazelidir, 0) AS bit)
FROM dbo.selahiyet_sablon_icazeleri
WHERE sablon_id = @TemplateId;", connection, transaction)
            command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
            Using reader = command.ExecuteReader()
                While reader.Read()
                    Dim item As PermissionDefinition = Nothing
                    If templateDefinitions.TryGetValue(reader.GetString(0), item) Then values(item.Code) = reader.GetBoolean(1)
                End While
            End Using
        End Using
        Return values
    End Function

    Private Shared Sub SaveDesktopPermissions(connection As SqlConnection, transaction As SqlTransaction, userId As Integer, definitions As IList(Of PermissionDefinition), values As IDictionary(Of String, Boolean))
        Dim legacyDefinitions = definitions.Where(Function(item) Not item.IsMobile).ToList()
        If legacyDefinitions.Count = 0 Then Return

        Dim assignments As New List(Of String)()
        Using command = New SqlCommand()
            command.Connection = connection
            command.Transaction = transaction
            command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
            For index = 0 To legacyDefinitions.Count - 1
                Dim item = legacyDefinitions(index)
                Dim parameterName = "@Permission" & index.ToString()
                assignments.Add(QuoteName(item.DatabaseColumn) & " = " & parameterName)
                command.Parameters.Add(parameterName, SqlDbType.Bit).Value = values(item.Code)
            Next
            command.CommandText = "UPDATE dbo.selahiyetler SET " & String.Join(", ", assignments) & " WHERE idistifadeci = @UserId;"
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Replaces the user's mobile set. All existing rows are deleted, including keys no definition
    ''' knows, and then one row per ticked mobile definition is inserted holding its DatabaseColumn.
    ''' It runs inside the caller's transaction, so a failed insert never leaves only the delete
    ''' applied.
    ''' </summary>
    Private Shared Sub SaveMobilePermissions(connection As SqlConnection, transaction As SqlTransaction, userId As Integer, definitions As IList(Of PermissionDefinition), values As IDictionary(Of String, Boolean))
        Using command = New SqlCommand("DELETE FROM dbo.mobil_istifadeci_icazeleri WHERE idistifadeci = @UserId;", connection, transaction)
            command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
            command.ExecuteNonQuery()
        End Using

        ' One command is reused for every insert; only the code parameter changes between
        ' executions.
        Using command = New SqlCommand("INSERT INTO dbo.mobil_istifadeci_icazeleri (idistifadeci, icaze_kodu) VALUES (@UserId, @PermissionCode);", connection, transaction)
            command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
            command.Parameters.Add("@PermissionCode", SqlDbType.NVarChar, 128)
            For Each item In definitions.Where(Function(definition) definition.IsMobile)
                If Not values(item.Code) Then Continue For
                command.Parameters("@PermissionCode").Value = item.DatabaseColumn
                command.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Collects the incoming ticks under both code and icaze_kodu and passes them through
    ''' PermissionCatalog.NormalizeMobilePermissionValues. It then emits exactly one entry per
    ''' definition. A definition found under neither key is saved as false, so rows missing from the
    ''' incoming table clear that permission.
    ''' </summary>
    Private Shared Function CreatePermissionValueMap(permissions As DataTable, definitions As IList(Of PermissionDefinition)) As Dictionary(Of String, Boolean)
        Dim incomingValues As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        For Each row As DataRow In permissions.Rows
            Dim code = Convert.ToString(row("code")).Trim()
            Dim column = Convert.ToString(row("icaze_kodu")).Trim()
            Dim allowed = SafeBoolean(row("icazelidir"))
            If code.Length > 0 Then incomingValues(code) = allowed
            If column.Length > 0 Then incomingValues(column) = allowed
        Next

        Dim mobileValues = PermissionCatalog.NormalizeMobilePermissionValues(incomingValues)
        Dim result As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        For Each item In definitions
            Dim allowed As Boolean
            If mobileValues.TryGetValue(item.Code, allowed) OrElse mobileValues.TryGetValue(item.DatabaseColumn, allowed) Then
                result(item.Code) = allowed
            Else
                result(item.Code) = False
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Seeds a false entry for each definition code so that later indexer reads never miss a key.
    ''' </summary>
    Private Shared Function CreateEmptyValues(definitions As IEnumerable(Of PermissionDefinition)) As Dictionary(Of String, Boolean)
        Dim result As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        For Each item In definitions
            result(item.Code) = False
        Next
        Return result
    End Function

    ''' <summary>
    ''' Some fields appear under two names with the same value: icaze_kodu and column, and icaze_adi
    ''' and title. A definition whose parent code is not among the definitions is shown as a
    ''' top-level row.
    ''' </summary>
    Private Shared Function CreatePermissionTable(definitions As IList(Of PermissionDefinition), values As IDictionary(Of String, Boolean)) As DataTable
        Dim table As New DataTable("permissions")
        table.Columns.Add("code", GetType(String))
        table.Columns.Add("icaze_kodu", GetType(String))
        table.Columns.Add("column", GetType(String))
        table.Columns.Add("icaze_adi", GetType(String))
        table.Columns.Add("title", GetType(String))
        table.Columns.Add("description", GetType(String))
        table.Columns.Add("icazelidir", GetType(Boolean))
        table.Columns.Add("group_code", GetType(String))
        table.Columns.Add("group_title", GetType(String))
        table.Columns.Add("group_order", GetType(Integer))
        table.Columns.Add("permission_order", GetType(Integer))
        table.Columns.Add("is_mobile", GetType(Boolean))
        table.Columns.Add("required_permission_code", GetType(String))
        table.Columns.Add("parent_permission_code", GetType(String))
        table.Columns.Add("parent_title", GetType(String))
        table.Columns.Add("permission_type", GetType(String))
        table.Columns.Add("display_title", GetType(String))
        table.Columns.Add("display_order", GetType(Integer))
        table.Columns.Add("is_destructive", GetType(Boolean))

        ' Parents are looked up by code among the same definitions; ToDictionary throws on a
        ' duplicate code.
        Dim parents = definitions.ToDictionary(Function(item) item.Code, Function(item) item, StringComparer.OrdinalIgnoreCase)
        For Each item In definitions
            Dim group = PermissionCatalog.GroupFor(item.GroupCode)
            Dim parent As PermissionDefinition = Nothing
            If Not String.IsNullOrWhiteSpace(item.ParentPermissionCode) Then parents.TryGetValue(item.ParentPermissionCode, parent)
            Dim row = table.NewRow()
            row("code") = item.Code
            row("icaze_kodu") = item.DatabaseColumn
            row("column") = item.DatabaseColumn
            row("icaze_adi") = item.Title
            row("title") = item.Title
            row("description") = item.Description
            row("icazelidir") = values.ContainsKey(item.Code) AndAlso values(item.Code)
            row("group_code") = group.Code
            row("group_title") = group.Title
            row("group_order") = group.Order
            row("permission_order") = item.Order
            row("is_mobile") = item.IsMobile
            row("required_permission_code") = If(item.RequiredPermissionCode, "")
            row("parent_permission_code") = If(item.ParentPermissionCode, "")
            row("parent_title") = If(parent Is Nothing, "", parent.Title)
            row("permission_type") = If(parent Is Nothing, "Ekran / icaze", "Elave imkan")
            row("display_title") = If(parent Is Nothing, item.Title, "-> " & item.Title)
            ' Children sort right after their parent. A parent with order 5 gives 5000, a child
            ' with order 3 gives 5003, and a child with order 0 is lifted to 5001 so it never ties
            ' with the parent.
            row("display_order") = If(parent Is Nothing, item.Order * 1000, parent.Order * 1000 + Math.Max(1, item.Order))
            Dim searchableText = (item.Code & " " & item.DatabaseColumn & " " & item.Title).ToLowerInvariant()
            ' A plain substring test on the lowercased code, column and title, so any of them
            ' containing the letters sil or delete anywhere marks the row.
            row("is_destructive") = searchableText.Contains("sil") OrElse searchableText.Contains("delete")
            table.Rows.Add(row)
        Next

        ' Only the default view is sorted. table.Rows stays in definition order, and that is the
        ' order the editing helpers iterate.
        table.DefaultView.Sort = "group_order, display_order, title"
        Return table
    End Function

    ''' <summary>
    ''' OBJECT_ID with type U finds only user tables. A missing table aborts with the given message
    ''' before any query touches it.
    ''' </summary>
    Private Shared Sub RequireTable(connection As SqlConnection, transaction As SqlTransaction, tableName As String, message As String)
        Using command = New SqlCommand("SELECT CASE WHEN OBJECT_ID(@TableName, N'U') IS NULL THEN 0 ELSE 1 END;", connection, transaction)
            command.Parameters.Add("@TableName", SqlDbType.NVarChar, 256).Value = tableName
            If Convert.ToInt32(command.ExecuteScalar()) <> 1 Then Throw New InvalidOperationException(message)
        End Using
    End Sub

    ''' <summary>
    ''' Requires exactly one matching user; a count of zero throws, and the check runs inside the
    ''' save transaction.
    ''' </summary>
    Private Shared Sub EnsureUserExists(connection As SqlConnection, transaction As SqlTransaction, userId As Integer)
        Using command = New SqlCommand("SELECT COUNT(1) FROM dbo.istifadeciler WHERE id = @UserId;", connection, transaction)
            command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
            If Convert.ToInt32(command.ExecuteScalar()) <> 1 Then Throw New InvalidOperationException("Secilmis istifadeci verilənlər bazasinda tapilmadi.")
        End Using
    End Sub

    ''' <summary>
    ''' Inserts a bare row holding only the user id, so its permission columns start at their column
    ''' defaults or NULL until the UPDATE that follows overwrites them.
    ''' </summary>
    Private Shared Sub EnsureLegacyPermissionRow(connection As SqlConnection, transaction As SqlTransaction, userId As Integer)
        Using command = New SqlCommand("
IF NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = @UserId)
    INSERT INTO dbo.selahiyetler (idistifadeci) VALUES (@UserId);", connection, transaction)
            command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Matches the untrimmed code or icaze_kodu case-insensitively and returns the first match, or
    ''' Nothing if no row matches.
    ''' </summary>
    Private Shared Function FindPermissionRow(permissions As DataTable, codeOrColumn As String) As DataRow
        For Each row As DataRow In permissions.Rows
            If String.Equals(Convert.ToString(row("code")), codeOrColumn, StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(Convert.ToString(row("icaze_kodu")), codeOrColumn, StringComparison.OrdinalIgnoreCase) Then
                Return row
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Brackets an identifier and doubles any closing bracket inside it, so a]b becomes [a]]b].
    ''' </summary>
    Private Shared Function QuoteName(identifier As String) As String
        Return "[" & identifier.Replace("]", "]]") & "]"
    End Function

    ''' <summary>
    ''' Nothing, DBNull and any value Convert.ToBoolean rejects all read as False. Numbers are true
    ''' when nonzero, and strings only when they parse as True.
    ''' </summary>
    Private Shared Function SafeBoolean(value As Object) As Boolean
        If value Is Nothing OrElse value Is DBNull.Value Then Return False
        Try
            Return Convert.ToBoolean(value)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each public call opens a fresh connection with this string; no connection is kept between
    ''' calls.
    ''' </summary>
    Private Shared Function GetConnectionString() As String
        Return DbConnectionStore.ReadConnectionString(Nothing, False)
    End Function
End Class
