Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' All members are Shared and the class holds no state apart from the caption dictionary. Every
''' public method opens its own SqlConnection. Between calls, data lives only in the tables
''' selahiyet_sablonlari, selahiyet_sablon_icazeleri, selahiyetler and mobil_istifadeci_icazeleri.
''' selahiyetler has one row per idistifadeci, with a bit column for each permission.
''' </summary>
Public NotInheritable Class PermissionTemplateService
    ''' <summary>
    ''' Lookup ignores case, so "PSatis" and "psatis" get the same caption. GetPermissionCaption
    ''' falls back to the raw code for any key not listed here, so a code without an entry still
    ''' shows, just without a readable caption.
    ''' </summary>
    Private Shared ReadOnly PermissionCaptions As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"satisalisqiymetgorme", "İşarətləsəniz məhsullarda alış və satış qiymətini görə və dəyişə biləcək"},
        {"carilerekran", "Cari ekranını görə biləcək"},
        {"mehsulekran", "Məhsul ekranını görə biləcək"},
        {"kassaekran", "Kassa ekranını görə biləcək"},
        {"psatis", "İşarətləsəniz pərakəndə satış edə biləcək"},
        {"psimtina", "İşarətləsəniz pərakəndə imtina edə biləcək"},
        {"pendirim", "İşarətləsəniz pərakəndə satış ekranında endirim edə biləcək"},
        {"puserler", "İşarətləsəniz pərakəndə ekranda istifadəçi seçə biləcək"},
        {"piade", "İşarətləsəniz pərakəndə satış ekranında məhsulu geri qaytara biləcək"},
        {"pmiqdardeyis", "İşarətləsəniz pərakəndə satış ekranında miqdar dəyişdirmə aktiv olacaq"},
        {"pqiymetdeyis", "İşarətləsəniz pərakəndə satış ekranında qiymət dəyişdirmə aktiv olacaq"},
        {"pcariyesatis", "İşarətləsəniz pərakəndə satış ekranında müştərilərə satış edə biləcək"},
        {"pazaltma", "İşarətləsəniz pərakəndə satış ekranında miqdar sayı azalda biləcək"},
        {"pkassarapor", "İşarətləsəniz pərakəndə kassa raporunu görə biləcək"},
        {"pbonusodeme", "İşarətləsəniz bonus ödənişi edə biləcək"},
        {"nbxreport", "İşarətləsəniz pərakəndə ekranda kassa satış raporu və gün hesabatını görə biləcək"},
        {"psparametre", "İşarətləsəniz pərakəndə parametr ekranını aça biləcək"},
        {"pqiymetgor", "İşarətləsəniz pərakəndə satış ekranında qiymət gör ekranını görəcək"},
        {"pqiymetgorqaliq", "İşarətləsəniz qiymətgör ekranında məhsul qalığını və alış qiymətini görəcək"},
        {"palisqiymet", "İşarətləsəniz alış qiymətini görə biləcək"},
        {"deporaporgorme", "İşarətləsəniz əsas programda raporları görə biləcək"},
        {"deposatissilme", "İşarətləsəniz əsas programda satış silə biləcək"},
        {"depoalissilme", "İşarətləsəniz əsas programda alış silə biləcək"},
        {"depoistifadecigorme", "İşarətləsəniz əsas programda istifadəçiləri görə biləcək"},
        {"depomiqdarduzelis", "İşarətləsəniz əsas programda miqdar düzəlişi edə biləcək"},
        {"deposatislargorme", "İşarətləsəniz əsas programda satışları görə biləcək"},
        {"depokassagorme", "İşarətləsəniz əsas programda kassa ekranını görə biləcək"},
        {"esassehfe", "İşarətləsəniz əsas programda ana səhifəni görə biləcək"},
        {"alislar", "İşarətləsəniz əsas programda alışları görə biləcək"},
        {"cariler", "İşarətləsəniz əsas programda cariləri görə biləcək"},
        {"tarixce", "İşarətləsəniz pərakəndə ekranda tarixçə görə biləcək"},
        {"kohnetarixmiqdar", "İşarətləsəniz köhnə tarixlərdə alış, satış və sayım miqdarını dəyişdirə biləcək"},
        {"pperakendeqaliq", "İşarətləsəniz pərakəndə ekranda məhsul siyahısında qalıq görə biləcək"},
        {"mehsulgorme", "İşarətləsəniz əsas programda məhsullar ekranını görə biləcək"},
        {"qaliqhecyergorme", "İşarətləsəniz qalıq miqdarını bütün səhifələrdə görə biləcək"},
        {"mobilhesabatgorme", "İşarətləsəniz mobil tətbiqdə hesabatları görə biləcək"},
        {"mobilemeliyyatgorme", "İşarətləsəniz mobil tətbiqdə əməliyyatları görə biləcək"},
        {"mobilsatisetme", "İşarətləsəniz mobil tətbiqdə satış edə biləcək"},
        {"mobilsuretlibarkodaxtarisi", "İşarətləsəniz mobil tətbiqdə sürətli barkod axtarışı edə biləcək"},
        {"mobilbarkodaxtarisdaqaliqgorme", "İşarətləsəniz mobil barkod axtarışında məhsul qalığını görə biləcək"},
        {"mobilqaliqdagiriscixisgorme", "İşarətləsəniz mobil qalıqda giriş-çıxış hərəkətlərini görə biləcək"},
        {"mobilqaliqdagiriscixisetme", "İşarətləsəniz mobil qalıqda giriş-çıxış edə biləcək"},
        {"mobilmehsuldeyis", "İşarətləsəniz mobil tətbiqdə məhsulu dəyişdirə biləcək"},
        {"mobilsayim", "İşarətləsəniz mobil tətbiqdə sayım edə biləcək"}
    }

    ''' <summary>
    ''' The private constructor blocks instantiation, so the class works only through its Shared
    ''' members.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns only active templates, because it calls GetTemplates with includeInactive False.
    ''' With includeEmpty it adds a placeholder row with id 0. Every apply method and
    ''' TryGetTemplateId treat 0 as "no template", so a picker can offer an empty choice without
    ''' special handling.
    ''' </summary>
    Public Shared Function GetActiveTemplates(Optional includeEmpty As Boolean = False) As DataTable
        Dim table As DataTable = GetTemplates(False)
        If includeEmpty Then
            Dim row As DataRow = table.NewRow()
            ' Every column gets a value because the table's columns are typed Integer, String and
            ' Boolean. This keeps the placeholder consistent with the rows that came from the
            ' database.
            row("id") = 0
            row("sablon_kodu") = ""
            row("sablon_adi") = "Sablon secilmeyib"
            row("qeyd") = ""
            row("aktiv") = True
            row("sistem") = False
            row("butun_icazeler") = False
            row("sira") = 0
            ' InsertAt(0) keeps the placeholder above the rows the query sorted by sira and name,
            ' whatever sira values those rows hold.
            table.Rows.InsertAt(row, 0)
        End If

        Return table
    End Function

    ''' <summary>
    ''' The eight typed columns are built before any database access, so callers always get the same
    ''' schema, even when the query fails.
    ''' </summary>
    Public Shared Function GetTemplates(Optional includeInactive As Boolean = False) As DataTable
        Dim table As New DataTable()
        table.Columns.Add("id", GetType(Integer))
        table.Columns.Add("sablon_kodu", GetType(String))
        table.Columns.Add("sablon_adi", GetType(String))
        table.Columns.Add("qeyd", GetType(String))
        table.Columns.Add("aktiv", GetType(Boolean))
        table.Columns.Add("sistem", GetType(Boolean))
        table.Columns.Add("butun_icazeler", GetType(Boolean))
        table.Columns.Add("sira", GetType(Integer))

        Try
            Using connection As New SqlConnection(GetConnectionString())
                ' When selahiyet_sablonlari does not exist, the batch returns an empty result with
                ' the same column names instead of raising an error. A database without that table
                ' therefore yields an empty list.
                Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
BEGIN
    SELECT CAST(NULL AS int) AS id,
           CAST(NULL AS nvarchar(50)) AS sablon_kodu,
           CAST(NULL AS nvarchar(100)) AS sablon_adi,
           CAST(NULL AS nvarchar(300)) AS qeyd,
           CAST(NULL AS bit) AS aktiv,
           CAST(NULL AS bit) AS sistem,
           CAST(NULL AS bit) AS butun_icazeler,
           CAST(NULL AS int) AS sira
    WHERE 1 = 0;
    RETURN;
END;

SELECT id, sablon_kodu, sablon_adi, qeyd, aktiv, sistem, butun_icazeler, sira
FROM dbo.selahiyet_sablonlari
WHERE (@IncludeInactive = 1 OR aktiv = 1)
ORDER BY sira, sablon_adi;", connection)
                    ' A value of 1 returns every template; 0 keeps only rows with aktiv = 1. In
                    ' both cases rows are ordered by sira first, then by sablon_adi.
                    command.Parameters.Add("@IncludeInactive", SqlDbType.Bit).Value = includeInactive

                    Using adapter As New SqlDataAdapter(command)
                        ' The adapter fills a separate table and rows are imported into the
                        ' pre-typed one. ImportRow matches columns by name, so the returned schema
                        ' stays fixed and any extra query columns are dropped.
                        Dim source As New DataTable()
                        adapter.Fill(source)

                        For Each row As DataRow In source.Rows
                            table.ImportRow(row)
                        Next
                    End Using
                End Using
            End Using
        Catch
            ' Any failure, such as a connection error or a SQL error, is swallowed and the table
            ' is returned as filled so far, which is normally empty. Callers cannot tell an error
            ' apart from "no templates".
            Return table
        End Try

        Return table
    End Function

    Public Shared Function GetTemplatePermissions(templateId As Integer) As DataTable
        ' Delegates to MobilePermissionManagementService. Callers in this class read the
        ' icaze_kodu and icazelidir columns from the result.
        Return MobilePermissionManagementService.LoadTemplatePermissions(templateId)
    End Function

    ''' <summary>
    ''' Nothing or a blank code yields "". An unknown code is returned unchanged, so "xyz" gives
    ''' "xyz".
    ''' </summary>
    Public Shared Function GetPermissionCaption(permissionCode As String) As String
        If String.IsNullOrWhiteSpace(permissionCode) Then
            Return ""
        End If

        Dim caption As String = Nothing
        If PermissionCaptions.TryGetValue(permissionCode, caption) Then
            Return caption
        End If

        Return permissionCode
    End Function

    ''' <summary>
    ''' Copies a template's per-code values onto a bound form row in memory only; nothing is written
    ''' to the database. Template id 0 (the placeholder) or a missing row does nothing. Only the
    ''' per-code rows are used here, not the butun_icazeler flag.
    ''' </summary>
    Public Shared Sub ApplyTemplateToPermissionRow(templateId As Integer, permissionRow As DataRowView)
        If templateId <= 0 OrElse permissionRow Is Nothing Then
            Return
        End If

        Dim templatePermissions As DataTable = GetTemplatePermissions(templateId)
        ' The dictionary ignores case, so codes match column names in any casing. If a code
        ' appears twice, the later row's value overwrites the earlier one.
        Dim values As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)

        For Each row As DataRow In templatePermissions.Rows
            Dim permissionCode As String = Convert.ToString(row("icaze_kodu"))
            If String.IsNullOrWhiteSpace(permissionCode) Then
                Continue For
            End If

            ' A null or unconvertible icazelidir value becomes False through GetBooleanValue.
            values(permissionCode) = GetBooleanValue(row("icazelidir"))
        Next

        ' Only Boolean columns whose name is a template code are written. Columns the template
        ' does not mention keep their current value, and codes with no matching column are
        ' ignored. For example, template rows {pendirim=True, psimtina=False, xyz=True} set
        ' pendirim and psimtina, skip xyz and leave every other column alone.
        For Each column As DataColumn In permissionRow.Row.Table.Columns
            If column.DataType IsNot GetType(Boolean) Then
                Continue For
            End If

            If Not values.ContainsKey(column.ColumnName) Then
                Continue For
            End If

            permissionRow(column.ColumnName) = values(column.ColumnName)
        Next
    End Sub

    ''' <summary>
    ''' Creates or updates a template header and merges its permission rows, then returns the saved
    ''' id. With templateId &gt; 0 the row is updated by id and its sablon_kodu is left unchanged.
    ''' With 0 or less, the code built from the name decides: a template with that code is updated,
    ''' otherwise a new one is inserted with sistem 0 and sira 500.
    ''' </summary>
    Public Shared Function SaveTemplate(templateId As Integer, templateName As String, note As String, active As Boolean, allPermissions As Boolean, permissions As DataTable) As Integer
        ' Nothing becomes "". The trimmed name is both what gets stored and what the code is built
        ' from.
        Dim cleanName As String = If(templateName, "").Trim()
        If String.IsNullOrWhiteSpace(cleanName) Then
            Throw New InvalidOperationException("Sablon adi bos ola bilmez.")
        End If

        ' Names that differ only in case or punctuation map to the same code. For example,
        ' "Kassa-1" and "kassa 1" both give custom_kassa_1, so saving the second as a new template
        ' updates the first.
        Dim templateCode As String = BuildTemplateCode(cleanName)

        Using connection As New SqlConnection(GetConnectionString())
            connection.Open()

            ' The header write and the permission merges share this transaction. Any exception
            ' rolls back both and is rethrown, so a header never ends up saved with only part of
            ' its permissions.
            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    Dim savedTemplateId As Integer

                    ' THROW numbers 51000 and 51002 reach the caller as a SqlException with that
                    ' Number. A missing table, or an id that matches no row, fails instead of
                    ' silently inserting a new template.
                    Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
    THROW 51000, 'Selahiyyet sablonu cedveli tapilmadi. Migration islemelidir.', 1;

DECLARE @TemplateId int = @InputTemplateId;

IF @TemplateId > 0
BEGIN
    UPDATE dbo.selahiyet_sablonlari
    SET sablon_adi = @TemplateName,
        qeyd = @Note,
        aktiv = @Active,
        butun_icazeler = @AllPermissions,
        yenilendi = SYSDATETIME()
    WHERE id = @TemplateId;

    IF @@ROWCOUNT = 0
        THROW 51002, 'Secilmis sablon tapilmadi.', 1;
END
ELSE
BEGIN
    SET @TemplateId = NULL;
    SELECT @TemplateId = id
    FROM dbo.selahiyet_sablonlari
    WHERE sablon_kodu = @TemplateCode;

    IF @TemplateId IS NULL
    BEGIN
        INSERT INTO dbo.selahiyet_sablonlari
            (sablon_kodu, sablon_adi, qeyd, aktiv, sistem, butun_icazeler, sira)
        VALUES
            (@TemplateCode, @TemplateName, @Note, @Active, 0, @AllPermissions, 500);

        SET @TemplateId = CONVERT(int, SCOPE_IDENTITY());
    END
    ELSE
    BEGIN
        UPDATE dbo.selahiyet_sablonlari
        SET sablon_adi = @TemplateName,
            qeyd = @Note,
            aktiv = @Active,
            butun_icazeler = @AllPermissions,
            yenilendi = SYSDATETIME()
        WHERE id = @TemplateId;
    END
END;

SELECT @TemplateId;", connection, transaction)
                        command.Parameters.Add("@InputTemplateId", SqlDbType.Int).Value = templateId
                        command.Parameters.Add("@TemplateCode", SqlDbType.NVarChar, 50).Value = templateCode
                        command.Parameters.Add("@TemplateName", SqlDbType.NVarChar, 100).Value = cleanName
                        ' A blank or whitespace note is stored as NULL; otherwise the trimmed text
                        ' is stored. DirectCast to Object gives both branches of If a common type.
                        command.Parameters.Add("@Note", SqlDbType.NVarChar, 300).Value = If(String.IsNullOrWhiteSpace(note), DBNull.Value, DirectCast(note.Trim(), Object))
                        command.Parameters.Add("@Active", SqlDbType.Bit).Value = active
                        command.Parameters.Add("@AllPermissions", SqlDbType.Bit).Value = allPermissions
                        ' The batch's final SELECT @TemplateId is its only result set. For
                        ' inserts, that value comes from SCOPE_IDENTITY in the same batch.
                        savedTemplateId = Convert.ToInt32(command.ExecuteScalar())
                    End Using

                    ' Uses the same connection and transaction, so a failure while merging
                    ' permissions also undoes the header write.
                    SaveTemplatePermissions(savedTemplateId, permissions, connection, transaction)

                    transaction.Commit()
                    Return savedTemplateId
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Changes only aktiv and yenilendi. A missing table or an unknown id changes nothing and
    ''' raises no error. Inactive templates drop out of GetActiveTemplates and are refused by
    ''' ApplyTemplateToUser and UpdateTemplateFromPermissionRow.
    ''' </summary>
    Public Shared Sub SetTemplateActive(templateId As Integer, active As Boolean)
        If templateId <= 0 Then
            Return
        End If

        Using connection As New SqlConnection(GetConnectionString())
            Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
    RETURN;

UPDATE dbo.selahiyet_sablonlari
SET aktiv = @Active,
    yenilendi = SYSDATETIME()
WHERE id = @TemplateId;", connection)
                command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
                command.Parameters.Add("@Active", SqlDbType.Bit).Value = active
                connection.Open()
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Writes a template into the user's selahiyetler row and replaces the user's rows in
    ''' mobil_istifadeci_icazeleri. Ids of 0 or less are ignored. User id 1 is refused with an
    ''' exception before any connection opens, whereas a missing table or an inactive or unknown
    ''' template is skipped by the SQL without error.
    ''' </summary>
    Public Shared Sub ApplyTemplateToUser(templateId As Integer, userId As Integer)
        If templateId <= 0 OrElse userId <= 0 Then
            Return
        End If

        If userId = 1 Then
            Throw New InvalidOperationException("Id 1 olan Admin istifadecinin selahiyyetleri deyisdirile bilmez.")
        End If

        Using connection As New SqlConnection(GetConnectionString())
            connection.Open()

            ' Missing tables or an inactive template end the batch before the transaction starts,
            ' so nothing changes. XACT_ABORT makes any later error roll back everything, including
            ' the dynamic UPDATE. With butun_icazeler = 1, every non-computed bit column in
            ' selahiyetler is set to 1. Otherwise only the template's codes are set, and the join
            ' drops codes that are not bit columns. For example, rows pendirim=1 and psimtina=0
            ' build "[pendirim] = 1, [psimtina] = 0".
            Using command As New SqlCommand("
SET NOCOUNT ON;

IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
    RETURN;

IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NULL
    RETURN;

IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
    RETURN;

IF NOT EXISTS (SELECT 1 FROM dbo.selahiyet_sablonlari WHERE id = @TemplateId AND aktiv = 1)
    RETURN;

SET XACT_ABORT ON;
BEGIN TRANSACTION;

IF NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = @UserId)
    INSERT INTO dbo.selahiyetler (idistifadeci) VALUES (@UserId);

DECLARE @allPermissions bit = 0;
SELECT @allPermissions = butun_icazeler
FROM dbo.selahiyet_sablonlari
WHERE id = @TemplateId;

DECLARE @setList nvarchar(max) = N'';

IF @allPermissions = 1
BEGIN
    SELECT @setList = @setList +
        CASE WHEN LEN(@setList) > 0 THEN N', ' ELSE N'' END +
        QUOTENAME(c.name) + N' = 1'
    FROM sys.columns c
    INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND t.name = N'bit'
      AND c.is_computed = 0;
END
ELSE
BEGIN
    SELECT @setList = @setList +
        CASE WHEN LEN(@setList) > 0 THEN N', ' ELSE N'' END +
        QUOTENAME(c.name) + N' = ' + CASE WHEN p.icazelidir = 1 THEN N'1' ELSE N'0' END
    FROM dbo.selahiyet_sablon_icazeleri p
    INNER JOIN sys.columns c
        ON c.object_id = OBJECT_ID(N'dbo.selahiyetler')
       AND c.name = p.icaze_kodu
    INNER JOIN sys.types t
        ON t.user_type_id = c.user_type_id
       AND t.name = N'bit'
    WHERE p.sablon_id = @TemplateId
      AND c.is_computed = 0;
END;

IF LEN(@setList) > 0
BEGIN
    DECLARE @sql nvarchar(max) =
        N'UPDATE dbo.selahiyetler SET ' + @setList + N' WHERE idistifadeci = @TargetUserId;';

    EXEC sp_executesql @sql, N'@TargetUserId int', @TargetUserId = @UserId;
END;

IF OBJECT_ID(N'dbo.mobil_istifadeci_icazeleri', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.mobil_istifadeci_icazeleri
    WHERE idistifadeci = @UserId;

    INSERT INTO dbo.mobil_istifadeci_icazeleri
        (idistifadeci, icaze_kodu)
    SELECT @UserId,
           permission.icaze_kodu
    FROM dbo.selahiyet_sablon_icazeleri permission
    WHERE permission.sablon_id = @TemplateId
      AND permission.icaze_kodu LIKE N'mobil%'
      AND (@allPermissions = 1 OR permission.icazelidir = 1);
END;

COMMIT TRANSACTION;", connection)
                command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
                command.Parameters.Add("@UserId", SqlDbType.Int).Value = userId
                ' After the column update, the user's mobil_istifadeci_icazeleri rows are deleted
                ' and refilled. The new rows are the template codes starting with "mobil" that are
                ' allowed, or all such codes when butun_icazeler is 1. Mobile codes that have no
                ' template row are never granted, so a template without "mobil" rows leaves the
                ' user with none.
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Feeds the source and target pickers for copying. display_name prefers a trimmed adsoyad,
    ''' then a trimmed istifadeci, then "Istifadeci #id", so a user with both blank shows as
    ''' "Istifadeci #12". User 1 sorts first, then the rest by name and id. A missing table gives an
    ''' empty result; other errors propagate because there is no Catch.
    ''' </summary>
    Public Shared Function GetPermissionCopyUsers() As DataTable
        Dim table As New DataTable()
        table.Columns.Add("id", GetType(Integer))
        table.Columns.Add("display_name", GetType(String))

        Using connection As New SqlConnection(GetConnectionString())
            Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.istifadeciler', N'U') IS NULL
BEGIN
    SELECT CAST(NULL AS int) AS id,
           CAST(NULL AS nvarchar(250)) AS display_name
    WHERE 1 = 0;
    RETURN;
END;

SELECT
    id,
    COALESCE(
        NULLIF(LTRIM(RTRIM(ISNULL(adsoyad, N''))), N''),
        NULLIF(LTRIM(RTRIM(ISNULL(istifadeci, N''))), N''),
        N'Istifadeci #' + CONVERT(nvarchar(20), id)
    ) AS display_name
FROM dbo.istifadeciler
ORDER BY CASE WHEN id = 1 THEN 0 ELSE 1 END, display_name, id;", connection)
                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        Return table
    End Function

    ''' <summary>
    ''' Copies every non-computed bit column of the source user's selahiyetler row onto the target
    ''' user. It also replaces the target's mobile rows with the source's. Only non-positive ids are
    ''' checked here; the SQL enforces the remaining rules.
    ''' </summary>
    Public Shared Sub CopyUserPermissions(sourceUserId As Integer, targetUserId As Integer)
        If sourceUserId <= 0 OrElse targetUserId <= 0 Then
            Throw New InvalidOperationException("Kopyalama ucun istifadeci secilmelidir.")
        End If

        Using connection As New SqlConnection(GetConnectionString())
            ' The numbered THROWs run before BEGIN TRANSACTION, so a rejected call changes
            ' nothing. They cover: 51010 for the same user, 51011 for target 1, and 51012–51016
            ' for a missing table or row. Copying from user 1 is allowed; only writing to user 1
            ' is refused. The target row is created if absent so the UPDATE has a row to change.
            ' ORDER BY column_id keeps the SET list stable, for example "dst.[psatis] =
            ' src.[psatis], dst.[pendirim] = src.[pendirim]".
            Using command As New SqlCommand("
SET NOCOUNT ON;

IF @SourceUserId = @TargetUserId
    THROW 51010, 'Eyni istifadeciye kopyalama etmek olmaz.', 1;

IF @TargetUserId = 1
    THROW 51011, 'Id 1 olan Admin istifadecinin selahiyyetleri deyisdirile bilmez.', 1;

IF OBJECT_ID(N'dbo.istifadeciler', N'U') IS NULL
    THROW 51012, 'Istifadeci cedveli tapilmadi.', 1;

IF OBJECT_ID(N'dbo.selahiyetler', N'U') IS NULL
    THROW 51013, 'Selahiyyet cedveli tapilmadi.', 1;

IF NOT EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = @SourceUserId)
    THROW 51014, 'Kopyalanacaq istifadeci tapilmadi.', 1;

IF NOT EXISTS (SELECT 1 FROM dbo.istifadeciler WHERE id = @TargetUserId)
    THROW 51015, 'Icaze yazilacaq istifadeci tapilmadi.', 1;

IF NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = @SourceUserId)
    THROW 51016, 'Kopyalanacaq istifadecinin selahiyyetleri tapilmadi.', 1;

SET XACT_ABORT ON;
BEGIN TRANSACTION;

IF NOT EXISTS (SELECT 1 FROM dbo.selahiyetler WHERE idistifadeci = @TargetUserId)
    INSERT INTO dbo.selahiyetler (idistifadeci) VALUES (@TargetUserId);

DECLARE @setList nvarchar(max) = N'';

SELECT @setList = @setList +
    CASE WHEN LEN(@setList) > 0 THEN N', ' ELSE N'' END +
    N'dst.' + QUOTENAME(c.name) + N' = src.' + QUOTENAME(c.name)
FROM sys.columns c
INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
  AND t.name = N'bit'
  AND c.is_computed = 0
ORDER BY c.column_id;

IF LEN(@setList) = 0
    THROW 51017, 'Kopyalanacaq selahiyyet sutunu tapilmadi.', 1;

DECLARE @sql nvarchar(max) =
    N'UPDATE dst SET ' + @setList + N'
      FROM dbo.selahiyetler dst
      INNER JOIN dbo.selahiyetler src ON src.idistifadeci = @SourceUserId
      WHERE dst.idistifadeci = @TargetUserId;';

EXEC sp_executesql
    @sql,
    N'@SourceUserId int, @TargetUserId int',
    @SourceUserId = @SourceUserId,
    @TargetUserId = @TargetUserId;

IF OBJECT_ID(N'dbo.mobil_istifadeci_icazeleri', N'U') IS NOT NULL
BEGIN
    DELETE FROM dbo.mobil_istifadeci_icazeleri
    WHERE idistifadeci = @TargetUserId;

    INSERT INTO dbo.mobil_istifadeci_icazeleri
        (idistifadeci, icaze_kodu)
    SELECT @TargetUserId,
           source.icaze_kodu
    FROM dbo.mobil_istifadeci_icazeleri source
    WHERE source.idistifadeci = @SourceUserId;
END;

COMMIT TRANSACTION;", connection)
                command.Parameters.Add("@SourceUserId", SqlDbType.Int).Value = sourceUserId
                command.Parameters.Add("@TargetUserId", SqlDbType.Int).Value = targetUserId
                connection.Open()
                ' Because XACT_ABORT is on inside the batch, an error after BEGIN TRANSACTION
                ' rolls back both the column copy and the mobile row replacement. The error
                ' reaches the caller as a SqlException.
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Turns the Boolean columns of a form row into a template. The code built from the name finds
    ''' or creates the header, and each Boolean column becomes a template row. Unlike SaveTemplate,
    ''' there is no id path, so the code alone decides whether an existing template is overwritten.
    ''' </summary>
    Public Shared Function SaveTemplateFromPermissionRow(templateName As String, permissionRow As DataRowView) As Integer
        If permissionRow Is Nothing Then
            Throw New InvalidOperationException("Şablon yaratmaq üçün səlahiyyət sətri tapılmadı.")
        End If

        Dim cleanName As String = If(templateName, "").Trim()
        If String.IsNullOrWhiteSpace(cleanName) Then
            Throw New InvalidOperationException("Şablon adı boş ola bilməz.")
        End If

        Dim templateCode As String = BuildTemplateCode(cleanName)
        Using connection As New SqlConnection(GetConnectionString())
            connection.Open()

            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    Dim templateId As Integer

                    ' An existing header with this code gets the new name and the fixed note, and
                    ' is forced to aktiv 1 and butun_icazeler 0. Its stored per-code values
                    ' therefore govern ApplyTemplateToUser.
                    Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
    THROW 51000, 'Səlahiyyət şablonu cədvəli tapılmadı. Migration işləməlidir.', 1;

DECLARE @TemplateId int;
SELECT @TemplateId = id
FROM dbo.selahiyet_sablonlari
WHERE sablon_kodu = @TemplateCode;

IF @TemplateId IS NULL
BEGIN
    INSERT INTO dbo.selahiyet_sablonlari
        (sablon_kodu, sablon_adi, qeyd, aktiv, sistem, butun_icazeler, sira)
    VALUES
        (@TemplateCode, @TemplateName, @Note, 1, 0, 0, 500);

    SET @TemplateId = CONVERT(int, SCOPE_IDENTITY());
END
ELSE
BEGIN
    UPDATE dbo.selahiyet_sablonlari
    SET sablon_adi = @TemplateName,
        qeyd = @Note,
        aktiv = 1,
        butun_icazeler = 0,
        yenilendi = SYSDATETIME()
    WHERE id = @TemplateId;
END;

SELECT @TemplateId;", connection, transaction)
                        command.Parameters.Add("@TemplateCode", SqlDbType.NVarChar, 50).Value = templateCode
                        command.Parameters.Add("@TemplateName", SqlDbType.NVarChar, 100).Value = cleanName
                        command.Parameters.Add("@Note", SqlDbType.NVarChar, 300).Value = "Form üzərindən yaradılıb"
                        templateId = Convert.ToInt32(command.ExecuteScalar())
                    End Using

                    ' The EXISTS guard silently skips any Boolean column that is not a
                    ' non-computed bit column of selahiyetler, so UI-only flags on the row never
                    ' become template codes. MERGE updates existing codes and adds new ones.
                    ' Template rows for codes that are not on the form are left as they were.
                    Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NULL
    THROW 51001, 'Səlahiyyət şablonu icazə cədvəli tapılmadı. Migration işləməlidir.', 1;

IF EXISTS
(
    SELECT 1
    FROM sys.columns c
    INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND c.name = @PermissionCode
      AND t.name = N'bit'
      AND c.is_computed = 0
)
BEGIN
    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT @TemplateId AS sablon_id,
               @PermissionCode AS icaze_kodu,
               @Allowed AS icazelidir
    ) AS source
        ON target.sablon_id = source.sablon_id
       AND target.icaze_kodu = source.icaze_kodu
    WHEN MATCHED THEN
        UPDATE SET icazelidir = source.icazelidir
    WHEN NOT MATCHED THEN
        INSERT (sablon_id, icaze_kodu, icazelidir)
        VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
END;", connection, transaction)
                        command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
                        ' A single command is reused across the loop. Only the two parameter
                        ' values change per column; the template id stays fixed.
                        command.Parameters.Add("@PermissionCode", SqlDbType.NVarChar, 128)
                        command.Parameters.Add("@Allowed", SqlDbType.Bit)

                        For Each column As DataColumn In permissionRow.Row.Table.Columns
                            If column.DataType IsNot GetType(Boolean) Then
                                Continue For
                            End If

                            command.Parameters("@PermissionCode").Value = column.ColumnName
                            ' Null or unconvertible cells are stored as 0.
                            command.Parameters("@Allowed").Value = GetBooleanValue(permissionRow, column.ColumnName)
                            command.ExecuteNonQuery()
                        Next
                    End Using

                    ' Commits only after every column has been merged. A failing column rolls back
                    ' the header and every row merged so far.
                    transaction.Commit()
                    Return templateId
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Overwrites the per-code values of an existing active template from a form row, keeping its
    ''' name, note and code. butun_icazeler is reset to 0 first, so ApplyTemplateToUser uses the
    ''' stored codes instead of granting every bit column.
    ''' </summary>
    Public Shared Sub UpdateTemplateFromPermissionRow(templateId As Integer, permissionRow As DataRowView)
        If templateId <= 0 Then
            Throw New InvalidOperationException("Yenilənəcək şablon seçilməyib.")
        End If

        If permissionRow Is Nothing Then
            Throw New InvalidOperationException("Şablonu yeniləmək üçün səlahiyyət sətri tapılmadı.")
        End If

        Using connection As New SqlConnection(GetConnectionString())
            connection.Open()

            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    ' THROW 51002 fires for a missing or inactive template before anything is
                    ' written.
                    Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablonlari', N'U') IS NULL
    THROW 51000, 'Səlahiyyət şablonu cədvəli tapılmadı. Migration işləməlidir.', 1;

IF NOT EXISTS (SELECT 1 FROM dbo.selahiyet_sablonlari WHERE id = @TemplateId AND aktiv = 1)
    THROW 51002, 'Seçilmiş şablon tapılmadı və ya passivdir.', 1;

UPDATE dbo.selahiyet_sablonlari
SET butun_icazeler = 0,
    yenilendi = SYSDATETIME()
WHERE id = @TemplateId;", connection, transaction)
                        command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
                        command.ExecuteNonQuery()
                    End Using

                    ' Uses the same guard and MERGE as SaveTemplateFromPermissionRow: non-bit
                    ' columns are skipped and codes that are not on the form keep their stored
                    ' values.
                    Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NULL
    THROW 51001, 'Səlahiyyət şablonu icazə cədvəli tapılmadı. Migration işləməlidir.', 1;

IF EXISTS
(
    SELECT 1
    FROM sys.columns c
    INNER JOIN sys.types t ON t.user_type_id = c.user_type_id
    WHERE c.object_id = OBJECT_ID(N'dbo.selahiyetler')
      AND c.name = @PermissionCode
      AND t.name = N'bit'
      AND c.is_computed = 0
)
BEGIN
    MERGE dbo.selahiyet_sablon_icazeleri AS target
    USING
    (
        SELECT @TemplateId AS sablon_id,
               @PermissionCode AS icaze_kodu,
               @Allowed AS icazelidir
    ) AS source
        ON target.sablon_id = source.sablon_id
       AND target.icaze_kodu = source.icaze_kodu
    WHEN MATCHED THEN
        UPDATE SET icazelidir = source.icazelidir
    WHEN NOT MATCHED THEN
        INSERT (sablon_id, icaze_kodu, icazelidir)
        VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);
END;", connection, transaction)
                        command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
                        command.Parameters.Add("@PermissionCode", SqlDbType.NVarChar, 128)
                        command.Parameters.Add("@Allowed", SqlDbType.Bit)

                        For Each column As DataColumn In permissionRow.Row.Table.Columns
                            If column.DataType IsNot GetType(Boolean) Then
                                Continue For
                            End If

                            command.Parameters("@PermissionCode").Value = column.ColumnName
                            command.Parameters("@Allowed").Value = GetBooleanValue(permissionRow, column.ColumnName)
                            command.ExecuteNonQuery()
                        Next
                    End Using

                    ' Both commands commit together. An error in any merge also undoes the
                    ' butun_icazeler reset.
                    transaction.Commit()
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Merges caller-supplied rows into selahiyet_sablon_icazeleri on the caller's connection and
    ''' transaction. A Nothing table, a non-positive id, or a table lacking either column is skipped
    ''' without error, and SaveTemplate then saves only the header. Codes are not checked against
    ''' selahiyetler here. Unknown codes are stored but later dropped by ApplyTemplateToUser's join;
    ''' codes starting with "mobil" still reach the mobile rows through the prefix match.
    ''' </summary>
    Private Shared Sub SaveTemplatePermissions(templateId As Integer, permissions As DataTable, connection As SqlConnection, transaction As SqlTransaction)
        If templateId <= 0 OrElse permissions Is Nothing Then
            Return
        End If

        If Not permissions.Columns.Contains("icaze_kodu") OrElse Not permissions.Columns.Contains("icazelidir") Then
            Return
        End If

        ' MERGE never deletes, so codes absent from the supplied table keep their previously
        ' stored value.
        Using command As New SqlCommand("
IF OBJECT_ID(N'dbo.selahiyet_sablon_icazeleri', N'U') IS NULL
    THROW 51001, 'Selahiyyet sablonu icaze cedveli tapilmadi. Migration islemelidir.', 1;

MERGE dbo.selahiyet_sablon_icazeleri AS target
USING
(
    SELECT @TemplateId AS sablon_id,
           @PermissionCode AS icaze_kodu,
           @Allowed AS icazelidir
) AS source
    ON target.sablon_id = source.sablon_id
   AND target.icaze_kodu = source.icaze_kodu
WHEN MATCHED THEN
    UPDATE SET icazelidir = source.icazelidir
WHEN NOT MATCHED THEN
    INSERT (sablon_id, icaze_kodu, icazelidir)
    VALUES (source.sablon_id, source.icaze_kodu, source.icazelidir);", connection, transaction)
            command.Parameters.Add("@TemplateId", SqlDbType.Int).Value = templateId
            command.Parameters.Add("@PermissionCode", SqlDbType.NVarChar, 128)
            command.Parameters.Add("@Allowed", SqlDbType.Bit)

            For Each row As DataRow In permissions.Rows
                Dim permissionCode As String = Convert.ToString(row("icaze_kodu"))
                ' Rows with a blank or null code are skipped.
                If String.IsNullOrWhiteSpace(permissionCode) Then
                    Continue For
                End If

                command.Parameters("@PermissionCode").Value = permissionCode
                command.Parameters("@Allowed").Value = GetBooleanValue(row("icazelidir"))
                command.ExecuteNonQuery()
            Next
        End Using
    End Sub

    Private Shared Sub ApplyPermissionCaptions(permissions As DataTable)
        If permissions Is Nothing Then
            Return
        End If

        If Not permissions.Columns.Contains("icaze_adi") Then
            permissions.Columns.Add("icaze_adi", GetType(String))
        End If

        permissions.Columns("icaze_adi").SetOrdinal(1)

        For Each row As DataRow In permissions.Rows
            row("icaze_adi") = GetPermissionCaption(Convert.ToString(row("icaze_kodu")))
        Next
    End Sub

    ''' <summary>
    ''' Turns a picker value or cell into a template id. Nothing, DBNull and text that is not an
    ''' integer all give 0, which the apply methods ignore. For example, "7" gives 7 and "abc" gives
    ''' 0.
    ''' </summary>
    Public Shared Function TryGetTemplateId(value As Object) As Integer
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return 0
        End If

        Dim result As Integer
        If Integer.TryParse(value.ToString(), result) Then
            Return result
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Treats Nothing, DBNull and anything Convert.ToBoolean rejects as False. The Integer 1 gives
    ''' True and the string "True" gives True, but the string "1" throws FormatException inside and
    ''' yields False.
    ''' </summary>
    Private Shared Function GetBooleanValue(value As Object) As Boolean
        Try
            If value Is Nothing OrElse value Is DBNull.Value Then
                Return False
            End If

            Return Convert.ToBoolean(value)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Follows the same rules but reads the value through a DataRowView. A column name the row
    ''' lacks also lands in the Catch and gives False.
    ''' </summary>
    Private Shared Function GetBooleanValue(row As DataRowView, columnName As String) As Boolean
        Try
            Dim value As Object = row(columnName)
            If value Is Nothing OrElse value Is DBNull.Value Then
                Return False
            End If

            Return Convert.ToBoolean(value)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The connection string is read on every call, so each method connects with whatever
    ''' DbConnectionStore returns at that moment.
    ''' </summary>
    Private Shared Function GetConnectionString() As String
        Return DbConnectionStore.ReadConnectionString(Nothing, False)
    End Function

    ''' <summary>
    ''' Derives the sablon_kodu from a template name. It lowercases with the invariant culture,
    ''' keeps Unicode letters and digits, and collapses each run of other characters into one
    ''' underscore. Trailing underscores are then dropped. For example, "Kassir Növbə 2" gives
    ''' "custom_kassir_növbə_2". A name with no letters or digits trims to "custom" and becomes
    ''' "custom_sablon".
    ''' </summary>
    Private Shared Function BuildTemplateCode(templateName As String) As String
        Dim builder As New StringBuilder("custom_")
        Dim lastWasUnderscore As Boolean = False

        For Each character As Char In templateName.Trim().ToLowerInvariant()
            If Char.IsLetterOrDigit(character) Then
                builder.Append(character)
                lastWasUnderscore = False
            ElseIf Not lastWasUnderscore Then
                builder.Append("_"c)
                lastWasUnderscore = True
            End If

            ' Stops once the builder reaches 50 characters, matching the NVarChar(50) code
            ' parameter. After the 7-character "custom_" prefix, only 43 characters of the name
            ' count, so two long names that agree in those 43 characters share one code.
            If builder.Length >= 50 Then
                Exit For
            End If
        Next

        Dim result As String = builder.ToString().TrimEnd("_"c)
        If result = "custom" Then
            result = "custom_sablon"
        End If

        If result.Length > 50 Then
            result = result.Substring(0, 50).TrimEnd("_"c)
        End If

        Return result
    End Function
End Class
