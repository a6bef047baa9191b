Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Every public method opens its own connection through OpenConnection and disposes it before
''' returning, so no state is shared between calls except the connection string. Counts are edited
''' only while their Status is 0; completion goes through the stored procedure that Complete calls.
''' </summary>
Public NotInheritable Class MobilSayimRepository
    Private ReadOnly _connectionString As String
    Public Sub New()
        ' The connection string is read once here and reused for every connection this instance
        ' opens.
        _connectionString = DbConnectionStore.ReadConnectionString(nothing,False)
    End Sub
    ''' <summary>
    ''' Throws unless both count tables exist and the line table has the Qiymet column. Complete
    ''' passes True so that the completion procedure is also checked before any work starts.
    ''' OBJECT_ID with 'U' matches user tables and with 'P' matches stored procedures.
    ''' </summary>
    Public Sub EnsureSchema(optional requireCompletionProcedure As Boolean = False)
        Using conn = OpenConnection()
            Using cmd = new SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.MobilSayim', N'U') IS NOT NULL AND OBJECT_ID(N'dbo.MobilSayimSetir', N'U') IS NOT NULL AND COL_LENGTH(N'dbo.MobilSayimSetir', N'Qiymet') IS NOT NULL THEN 1 ELSE 0 END;", conn)
                if Convert.ToInt32(cmd.ExecuteScalar()) <> 1 then Throw new InvalidOperationException("Mobil sayım cədvəlləri hazır deyil. Migration 178 və 179 tətbiq edilməlidir.")
            end using
            if requireCompletionProcedure then
                using cmd = new SqlCommand("SELECT CASE WHEN OBJECT_ID(N'dbo.pMobilSayimTamamla', N'P') IS NOT NULL THEN 1 ELSE 0 END;", conn)
                    if Convert.ToInt32(cmd.ExecuteScalar()) <> 1 then Throw new InvalidOperationException("Sayımı tamamlamaq üçün migration 181 tətbiq edilməlidir.")
                end using
            end if
        End Using
    End Sub
    ''' <summary>
    ''' Returns at most 500 counts, most recently updated first, each with line totals. For example,
    ''' a line counted at 12 against 10 on record at price 2.5 adds 1 to ExtraCount and 5.00 to
    ''' ExtraAmount. A line counted at 7 adds 1 to ShortCount and 3×2.5 to ShortAmount. Counts with
    ''' no lines still appear with zeros because of OUTER APPLY and ISNULL. A null or blank search
    ''' is cleaned to an empty string and matches every count.
    ''' </summary>
    Public Function LoadCounts(Optional search As String = nothing) As DataTable
        Using conn = OpenConnection(), cmd = new SqlCommand("SELECT TOP (500)
    s.Id, s.Ad, s.Status,
    CASE WHEN s.Status = 0 THEN N'Davam edir' ELSE N'Tamamlanıb' END AS StatusText,
    ISNULL(a.ambarad, N'') AS Ambar,
    ISNULL(i.istifadeci, N'') AS Istifadeci,
    s.CreatedAt, s.UpdatedAt, s.CompletedAt,
    ISNULL(x.ProductCount, 0) AS ProductCount,
    ISNULL(x.ExtraCount, 0) AS ExtraCount,
    ISNULL(x.ShortCount, 0) AS ShortCount,
    CAST(ISNULL(x.ExtraAmount, 0) AS decimal(18,2)) AS ExtraAmount,
    CAST(ISNULL(x.ShortAmount, 0) AS decimal(18,2)) AS ShortAmount
FROM dbo.MobilSayim s
LEFT JOIN dbo.ambarlar a ON a.id = s.IdAmbar
LEFT JOIN dbo.istifadeciler i ON i.id = s.IdIstifadeci
OUTER APPLY
(
    SELECT COUNT(1) AS ProductCount,
        SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN 1 ELSE 0 END) AS ExtraCount,
        SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN 1 ELSE 0 END) AS ShortCount,
        SUM(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN (ss.SayilanMiqdar - ss.EvvelkiMiqdar) * ss.Qiymet ELSE 0 END) AS ExtraAmount,
        SUM(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN (ss.EvvelkiMiqdar - ss.SayilanMiqdar) * ss.Qiymet ELSE 0 END) AS ShortAmount
    FROM dbo.MobilSayimSetir ss WHERE ss.SayimId = s.Id
) x
WHERE @Search = N'' OR s.Ad LIKE N'%' + @Search + N'%' OR ISNULL(a.ambarad, N'') LIKE N'%' + @Search + N'%' OR ISNULL(i.istifadeci, N'') LIKE N'%' + @Search + N'%'
ORDER BY s.UpdatedAt DESC, s.Id DESC;", conn)
        cmd.Parameters.Add("@Search", SqlDbType.NVarChar, 100).Value = Clean(search, 100)
        Return FillTable(cmd)
    End Using
    End Function
    ''' <summary>
    ''' Creates an in-progress count (Status 0) on the lowest-id warehouse, or raises error 50201 if
    ''' no warehouse exists. The name uses style 104 for the date and the first five characters of
    ''' style 108 for hours and minutes. OUTPUT INSERTED.Id returns the new key. A userId of zero or
    ''' less is stored as NULL.
    ''' </summary>
    Public Function CreateCount(userId As Integer) As Long
        Using conn = OpenConnection(), cmd = new SqlCommand("DECLARE @IdAmbar int = (SELECT TOP (1) id FROM dbo.ambarlar ORDER BY id);
IF @IdAmbar IS NULL THROW 50201, 'Anbar tapılmadı.', 1;
DECLARE @Now datetime2(0) = SYSDATETIME();
DECLARE @Ad nvarchar(150) = N'Sayım ' + CONVERT(nvarchar(10), @Now, 104) + N' ' + LEFT(CONVERT(nvarchar(8), @Now, 108), 5);
INSERT INTO dbo.MobilSayim(Ad, Status, IdAmbar, IdIstifadeci, CreatedAt, UpdatedAt)
OUTPUT INSERTED.Id
VALUES(@Ad, 0, @IdAmbar, @UserId, @Now, @Now);", conn)
            cmd.Parameters.Add("@UserId", SqlDbType.Int).Value = If(userId > 0, CObj(userId), DBNull.Value)
            Return Convert.ToInt64(cmd.ExecuteScalar())
        End Using
    End Function
    ''' <summary>
    ''' Returns Nothing when no count has that id. A NULL user becomes 0, CompletedAt stays null
    ''' until the count is completed, and a NULL note becomes an empty string.
    ''' </summary>
    Public Function LoadHeader(countId As Long) As MobilSayimHeader
        Using conn = OpenConnection(), cmd = new SqlCommand("SELECT TOP (1) Id, Ad, Status, IdAmbar, IdIstifadeci, CreatedAt, UpdatedAt, CompletedAt, ISNULL(Qeyd, N'') AS Qeyd FROM dbo.MobilSayim WHERE Id=@Id;", conn)
            cmd.Parameters.Add("@Id", SqlDbType.BigInt).Value = countId
            Using rd = cmd.ExecuteReader()
                If Not rd.Read() Then Return Nothing
                Dim result As New MobilSayimHeader With {.Id=Convert.ToInt64(rd("Id")),.Name=Convert.ToString(rd("Ad")),.Status=Convert.ToInt32(rd("Status")),.WarehouseId=Convert.ToInt32(rd("IdAmbar")),.UserId=If(rd("IdIstifadeci") Is DBNull.Value,0,Convert.ToInt32(rd("IdIstifadeci"))),.CreatedAt=Convert.ToDateTime(rd("CreatedAt")),.UpdatedAt=Convert.ToDateTime(rd("UpdatedAt")),.CompletedAt=If(rd("CompletedAt") Is DBNull.Value,DirectCast(Nothing,Nullable(Of DateTime)),Convert.ToDateTime(rd("CompletedAt"))),.Note=Convert.ToString(rd("Qeyd"))}
                Return result
            End Using
        End Using
    End Function
    ''' <summary>
    ''' The column names here (id, idmal, sayimqaliq, girenqiymet, yenilendi) are the ones SaveCount
    ''' reads back, so renaming them breaks saving. giren and cixan split the difference into
    ''' non-negative parts, while ferqmebleg keeps the sign: counted 8 against 10 at price 3 gives
    ''' giren 0, cixan 2 and ferqmebleg −6.00. The INNER JOIN drops lines whose product row no
    ''' longer exists.
    ''' </summary>
    Public Function LoadLines(countId As Long) As DataTable
        Using conn = OpenConnection(), cmd = new SqlCommand("SELECT ss.Id AS id, ss.IdMal AS idmal, ISNULL(m.mehsul,N'') AS mehsulad,
    ISNULL(m.barkod,N'') AS barkod, ISNULL(m.kod,N'') AS kod,
    CAST(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN ss.SayilanMiqdar-ss.EvvelkiMiqdar ELSE 0 END AS decimal(18,3)) AS giren,
    CAST(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN ss.EvvelkiMiqdar-ss.SayilanMiqdar ELSE 0 END AS decimal(18,3)) AS cixan,
    ss.EvvelkiMiqdar AS evvelkiqaliq, ss.SayilanMiqdar AS sayimqaliq,
    ss.Qiymet AS girenqiymet, CAST(ISNULL(m.sqiymet,0) AS decimal(18,4)) AS satisqiymeti,
    CAST((ss.SayilanMiqdar-ss.EvvelkiMiqdar)*ss.Qiymet AS decimal(18,2)) AS ferqmebleg,
    ss.UpdatedAt AS yenilendi
FROM dbo.MobilSayimSetir ss
INNER JOIN dbo.mehsul m ON m.id=ss.IdMal
WHERE ss.SayimId=@Id
ORDER BY ss.UpdatedAt DESC, ss.Id DESC;", conn)
            cmd.Parameters.Add("@Id", SqlDbType.BigInt).Value = countId
            Return FillTable(cmd)
        End Using
    End Function
    ''' <summary>
    ''' Only completed counts (Status 1) are included. The end bound is the day after endDate, so
    ''' the whole end day counts. When start and end are the same day, the range covers that day
    ''' from midnight until the next midnight.
    ''' </summary>
    Public Function LoadReport(startDate As DateTime, endDate As DateTime) As DataTable
        Using conn = OpenConnection(), cmd = new SqlCommand("SELECT ss.Id AS id, s.Id AS sayimid, s.Ad AS sayimadi,
    ISNULL(m.mehsul,N'') AS mehsul, ISNULL(m.barkod,N'') AS barkod, ISNULL(m.kod,N'') AS kod,
    CAST(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN ss.SayilanMiqdar-ss.EvvelkiMiqdar ELSE 0 END AS decimal(18,3)) AS giren,
    CAST(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN ss.EvvelkiMiqdar-ss.SayilanMiqdar ELSE 0 END AS decimal(18,3)) AS cixan,
    ss.Qiymet AS girenqiymet, ss.EvvelkiMiqdar AS evvelkiqaliq, ss.SayilanMiqdar AS sayimqaliq,
    CAST(CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN (ss.SayilanMiqdar-ss.EvvelkiMiqdar)*ss.Qiymet ELSE 0 END AS decimal(18,2)) AS artiqmebleg,
    CAST(CASE WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN (ss.EvvelkiMiqdar-ss.SayilanMiqdar)*ss.Qiymet ELSE 0 END AS decimal(18,2)) AS eksikmebleg,
    CASE WHEN ss.SayilanMiqdar > ss.EvvelkiMiqdar THEN N'Artıq'
         WHEN ss.SayilanMiqdar < ss.EvvelkiMiqdar THEN N'Əskik'
         ELSE N'Fərq yoxdur' END AS netice,
    CAST(ss.SayilanMiqdar-ss.EvvelkiMiqdar AS decimal(18,3)) AS ferqmiqdar,
    CAST((ss.SayilanMiqdar-ss.EvvelkiMiqdar)*ss.Qiymet AS decimal(18,2)) AS ferqmebleg,
    s.CompletedAt AS tamamlanmatarixi, ISNULL(a.ambarad,N'') AS ambar, ISNULL(i.istifadeci,N'') AS istifadeci
FROM dbo.MobilSayim s
INNER JOIN dbo.MobilSayimSetir ss ON ss.SayimId=s.Id
INNER JOIN dbo.mehsul m ON m.id=ss.IdMal
LEFT JOIN dbo.ambarlar a ON a.id=s.IdAmbar
LEFT JOIN dbo.istifadeciler i ON i.id=s.IdIstifadeci
WHERE s.Status=1 AND s.CompletedAt>=@StartDate AND s.CompletedAt<DATEADD(day,1,@EndDate)
ORDER BY s.CompletedAt DESC,s.Id DESC,ss.Id;", conn)
            ' SqlDbType.Date drops the time part, and .Date does the same on the client side, so
            ' times passed in are ignored.
            cmd.Parameters.Add("@StartDate", SqlDbType.Date).Value = startDate.Date
            cmd.Parameters.Add("@EndDate", SqlDbType.Date).Value = endDate.Date
            Return FillTable(cmd)
        End Using
    End Function
    ''' <summary>
    ''' Sayımdan ötrü seçilmiş tarix aralığında heç bir mobil sayım sətrinə düşməyən məhsullar.
    ''' Müqayisə üçün tamamlanmış sayımda CompletedAt, davam edən sayımda isə sətirin UpdatedAt tarixi istifadə edilir.
    ''' </summary>
    Public Function LoadUncountedProducts(startDate As DateTime, endDate As DateTime) As DataTable
        ' A product is left out if any of its count lines falls in the range. For a line in an
        ' in-progress count, any edit within the range is enough to exclude the product. For a
        ' completed count with no CompletedAt, the line's UpdatedAt is used instead.
        Using conn = OpenConnection(), cmd = New SqlCommand("SELECT m.id,
    ISNULL(m.mehsul,N'') AS mehsul,
    CAST(ISNULL(m.qalan,0) AS decimal(18,3)) AS qaliq,
    ISNULL(m.kod,N'') AS kod,
    ISNULL(m.barkod,N'') AS barkod,
    ISNULL(m.ref,N'') AS ref,
    CAST(ISNULL(m.aqiymet,0) AS decimal(18,4)) AS aqiymet,
    CAST(ISNULL(m.sqiymet,0) AS decimal(18,4)) AS sqiymet,
    CAST(ISNULL(m.perakendeqiymet,0) AS decimal(18,4)) AS perakendeqiymet,
    m.plu, m.edv, m.idolcu, m.idtedaukcu,
    ISNULL(c.cariad,N'') AS cariad,
    m.idqrub, ISNULL(q.qrubad,N'') AS qrubad,
    m.aktiv, m.icsay,
    CAST(ISNULL(m.sqiymet2,0) AS decimal(18,4)) AS sqiymet2
FROM dbo.mehsul m
LEFT JOIN dbo.cariler c ON c.id=m.idtedaukcu
LEFT JOIN dbo.mehsulqrub q ON q.id=m.idqrub
WHERE NOT EXISTS
(
    SELECT 1
    FROM dbo.MobilSayimSetir ss
    INNER JOIN dbo.MobilSayim s ON s.Id=ss.SayimId
    WHERE ss.IdMal=m.id
      AND CASE WHEN s.Status=1 THEN ISNULL(s.CompletedAt,ss.UpdatedAt) ELSE ss.UpdatedAt END>=@StartDate
      AND CASE WHEN s.Status=1 THEN ISNULL(s.CompletedAt,ss.UpdatedAt) ELSE ss.UpdatedAt END<DATEADD(day,1,@EndDate)
)
ORDER BY m.mehsul,m.id;", conn)
            cmd.Parameters.Add("@StartDate", SqlDbType.Date).Value = startDate.Date
            cmd.Parameters.Add("@EndDate", SqlDbType.Date).Value = endDate.Date
            ' The NOT EXISTS check runs against every product row, so the timeout is raised to 60
            ' seconds.
            cmd.CommandTimeout = 60
            Return FillTable(cmd)
        End Using
    End Function
    ''' <summary>
    ''' Matches the cleaned value against barcode or code. A barcode match is preferred over a code
    ''' match, and ties go to the lowest id. Returns Nothing when there is no match.
    ''' </summary>
    Public Function FindProduct(value As String) As MobilSayimProduct
        Using conn = OpenConnection(), cmd = new SqlCommand("SELECT TOP (1) id, ISNULL(mehsul,N'') AS mehsul, ISNULL(barkod,N'') AS barkod,
    ISNULL(kod,N'') AS kod, CAST(ISNULL(qalan,0) AS decimal(18,3)) AS qaliq,
    CAST(ISNULL(aqiymet,0) AS decimal(18,4)) AS qiymet,
    CAST(ISNULL(sqiymet,0) AS decimal(18,4)) AS satisqiymeti
FROM dbo.mehsul WHERE barkod=@Value OR kod=@Value
ORDER BY CASE WHEN barkod=@Value THEN 0 ELSE 1 END, id;", conn)
            cmd.Parameters.Add("@Value", SqlDbType.NVarChar, 100).Value = Clean(value, 100)
            Using rd = cmd.ExecuteReader()
                If Not rd.Read() Then Return Nothing
                Return ReadProduct(rd)
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Returns up to 100 products. Exact barcode or code matches come first, then the rest in name
    ''' order. An empty search lists products without filtering.
    ''' </summary>
    Public Function SearchProducts(search As String) As DataTable
        Using conn = OpenConnection(), cmd = new SqlCommand("SELECT TOP (100) id, ISNULL(mehsul,N'') AS mehsul, ISNULL(barkod,N'') AS barkod,
    ISNULL(kod,N'') AS kod, CAST(ISNULL(qalan,0) AS decimal(18,3)) AS qaliq,
    CAST(ISNULL(aqiymet,0) AS decimal(18,4)) AS qiymet,
    CAST(ISNULL(sqiymet,0) AS decimal(18,4)) AS satisqiymeti
FROM dbo.mehsul
WHERE @Search=N'' OR mehsul LIKE N'%'+@Search+N'%' OR barkod LIKE N'%'+@Search+N'%' OR kod LIKE N'%'+@Search+N'%'
ORDER BY CASE WHEN barkod=@Search OR kod=@Search THEN 0 ELSE 1 END, mehsul, id;", conn)
            cmd.Parameters.Add("@Search", SqlDbType.NVarChar, 100).Value = Clean(search, 100)
            Return FillTable(cmd)
        End Using
    End Function
    ''' <summary>
    ''' Expects a row shaped like the output of SearchProducts. Missing or non-numeric prices and
    ''' quantities become 0 through ToDecimal.
    ''' </summary>
    Public Function ProductFromRow(row As DataRow) As MobilSayimProduct
        Return New MobilSayimProduct With {.Id=Convert.ToInt32(row("id")),.Name=Convert.ToString(row("mehsul")),.Barcode=Convert.ToString(row("barkod")),.Code=Convert.ToString(row("kod")),.Quantity=ToDecimal(row("qaliq")),.Price=ToDecimal(row("qiymet")),.SalePrice=ToDecimal(row("satisqiymeti"))}
    End Function
    ''' <summary>
    ''' Saves the note and all lines in one transaction, so any failure leaves neither the header
    ''' nor any line changed. The header UPDATE matches only while Status is 0, which stops edits to
    ''' a completed count before any line is written.
    ''' </summary>
    Public Sub SaveCount(countId As Long, note As String, userId As Integer, lines As DataTable)
        Using conn = OpenConnection(), tx = conn.BeginTransaction()
            Try
                ' COALESCE keeps the stored user when userId is zero or less.
                Using cmd = new SqlCommand("UPDATE dbo.MobilSayim SET Qeyd=@Note,UpdatedAt=SYSDATETIME(),IdIstifadeci=COALESCE(@UserId,IdIstifadeci) WHERE Id=@Id AND Status=0;", conn, tx)
                    cmd.Parameters.Add("@Id", SqlDbType.BigInt).Value = countId
                    cmd.Parameters.Add("@Note", SqlDbType.NVarChar, 250).Value  = If(String.IsNullOrWhiteSpace(note),DirectCast(DBNull.Value,Object),CObj(Clean(note,250)))
                    cmd.Parameters.Add("@UserId", SqlDbType.Int).Value = If(userId > 0, CObj(userId), DBNull.Value)
                    If cmd.ExecuteNonQuery() = 0 Then Throw New InvalidOperationException("Tamamlanmış sayım dəyişdirilə bilməz.")
                End Using
                ' Every row that is not deleted is written, whether or not it changed. Deleted
                ' rows are skipped here; DeleteLine removes lines from the database.
                For Each row As DataRow In lines.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    ' Rows without a positive product id, including ones ToInt could not parse,
                    ' are skipped rather than rejected.
                    Dim productId = ToInt(row("idmal")) : If productId <= 0 Then Continue For
                    Dim qty = ToDecimal(row("sayimqaliq")) : Dim price = ToDecimal(row("girenqiymet"))
                    If qty < 0 OrElse price < 0 Then Throw New InvalidOperationException("Miqdar və maya qiyməti mənfi ola bilməz.")
                    ' Existing lines use the yenilendi value loaded earlier as a concurrency
                    ' token. Every write sets UpdatedAt to a new time, so a second device holding
                    ' the old value matches no row and gets error 50202. New lines take UPDLOCK
                    ' and HOLDLOCK, which hold the key range until commit, so two devices cannot
                    ' both insert the same product. EvvelkiMiqdar is copied from the product's
                    ' current stock only on first insert. If no product has that id, nothing is
                    ' inserted and no error is raised.
                    Using cmd = New SqlCommand("IF @LineId > 0
BEGIN
    UPDATE dbo.MobilSayimSetir
    SET SayilanMiqdar=@SayilanMiqdar,Qiymet=@Qiymet,UpdatedAt=SYSDATETIME()
    WHERE Id=@LineId AND SayimId=@SayimId AND IdMal=@IdMal AND UpdatedAt=@OriginalUpdatedAt;
    IF @@ROWCOUNT=0 THROW 50202, 'Sayım başqa cihazda yenilənib. Siyahını yeniləyin.', 1;
END
ELSE
BEGIN
    IF EXISTS(SELECT 1 FROM dbo.MobilSayimSetir WITH(UPDLOCK,HOLDLOCK) WHERE SayimId=@SayimId AND IdMal=@IdMal)
        THROW 50202, 'Məhsul başqa cihazda sayılıb. Siyahını yeniləyin.', 1;
    INSERT INTO dbo.MobilSayimSetir(SayimId,IdMal,EvvelkiMiqdar,SayilanMiqdar,Qiymet,CreatedAt,UpdatedAt)
    SELECT @SayimId,m.id,CAST(ISNULL(m.qalan,0) AS decimal(18,3)),@SayilanMiqdar,@Qiymet,SYSDATETIME(),SYSDATETIME() FROM dbo.mehsul m WHERE m.id=@IdMal;
END;", conn, tx)
                        cmd.Parameters.Add("@SayimId", SqlDbType.BigInt).Value = countId
                        cmd.Parameters.Add("@IdMal", SqlDbType.Int).Value = productId
                        ' Without an id column every row is treated as new.
                        Dim lineId = If(row.Table.Columns.Contains("id") AndAlso row("id") IsNot DBNull.Value, Convert.ToInt64(row("id")), 0L)
                        cmd.Parameters.Add("@LineId", SqlDbType.BigInt).Value = lineId
                        cmd.Parameters.Add("@OriginalUpdatedAt", SqlDbType.DateTime2).Value = If(lineId > 0 AndAlso row.Table.Columns.Contains("yenilendi"), CObj(Convert.ToDateTime(row("yenilendi"))), DBNull.Value)
                        ' The scales 3 and 4 match the decimal(18,3) quantity and decimal(18,4)
                        ' price columns the reads cast to.
                        AddDecimal(cmd, "@SayilanMiqdar", qty, 3) : AddDecimal(cmd, "@Qiymet", price, 4) : cmd.ExecuteNonQuery()
                    End Using
                Next
                tx.Commit()
            Catch
                ' The transaction is rolled back and the exception is rethrown unchanged, so
                ' callers see the SQL error, including a 50202 conflict.
                tx.Rollback() : Throw
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Both statements act only while the count is in progress. The second statement touches
    ''' UpdatedAt so that LoadCounts moves the count to the top.
    ''' </summary>
    Public Sub DeleteLine(countId As Long, lineId As Long)
        Using conn = OpenConnection(), cmd = new SqlCommand("DELETE ss FROM dbo.MobilSayimSetir ss INNER JOIN dbo.MobilSayim s ON s.Id=ss.SayimId WHERE ss.Id=@LineId AND ss.SayimId=@CountId AND s.Status=0; IF @@ROWCOUNT > 0 UPDATE dbo.MobilSayim SET UpdatedAt=SYSDATETIME() WHERE Id=@CountId AND Status=0;", conn)
            cmd.Parameters.Add("@LineId", SqlDbType.BigInt).Value = lineId
            cmd.Parameters.Add("@CountId", SqlDbType.BigInt).Value = countId
            If cmd.ExecuteNonQuery() = 0 Then Throw New InvalidOperationException("Sayım sətri silinmədi.")
        End Using
    End Sub
    ''' <summary>
    ''' Only in-progress counts are deleted. A completed count, or an id that does not exist, raises
    ''' the exception.
    ''' </summary>
    Public Sub DeleteDraft(countId As Long)
        Using conn = OpenConnection(), cmd = new SqlCommand("DELETE FROM dbo.MobilSayim WHERE Id=@Id AND Status=0;", conn)
            cmd.Parameters.Add("@Id", SqlDbType.BigInt).Value = countId
            If cmd.ExecuteNonQuery() = 0 Then Throw New InvalidOperationException("Yalnız davam edən sayım silinə bilər.")
        End Using
    End Sub
    ''' <summary>
    ''' Checks that the procedure exists, then runs it with a 60-second timeout. The procedure must
    ''' return at least one row, whose AlreadyCompleted flag and totals are read; an empty result
    ''' throws.
    ''' </summary>
    Public Function Complete(countId As Long, userId As Integer) As MobilSayimCompletionResult
        EnsureSchema(true)
        Using conn = OpenConnection(), cmd = new SqlCommand("dbo.pMobilSayimTamamla", conn)
            cmd.CommandType = CommandType.StoredProcedure : cmd.CommandTimeout = 60
            cmd.Parameters.Add("@SayimId", SqlDbType.BigInt).Value = countId
            cmd.Parameters.Add("@IdIstifadeci", SqlDbType.Int).Value = If(userId > 0, CObj(userId), DBNull.Value)
            Using rd = cmd.ExecuteReader()
                If Not rd.Read() Then Throw New InvalidOperationException("Sayım nəticəsi qaytarılmadı.")
                Return New MobilSayimCompletionResult With {.AlreadyCompleted=Convert.ToBoolean(rd("AlreadyCompleted")),.ProductCount=Convert.ToInt32(rd("ProductCount")),.ExtraCount=Convert.ToInt32(rd("ExtraCount")),.ShortCount=Convert.ToInt32(rd("ShortCount")),.ExtraAmount=ToDecimal(rd("ExtraAmount")),.ShortAmount=ToDecimal(rd("ShortAmount"))}
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Every command in this class runs on a connection opened here, and AuditSessionContext is
    ''' applied before any statement executes. The caller owns the connection and disposes it.
    ''' </summary>
    Private Function OpenConnection() As SqlConnection
        Dim conn = New SqlConnection(_connectionString)
        conn.Open()
        AuditSessionContext.SetForOpenConnection(conn)
        Return conn
    End Function
    ''' <summary>
    ''' The connection is already open, so Fill leaves it open for the caller's Using block to
    ''' close.
    ''' </summary>
    Private Shared Function FillTable(command As SqlCommand) As DataTable
        Dim table As New DataTable()
        Using adapter = New SqlDataAdapter(command) : adapter.Fill(table) : End Using
        Return table
    End Function
    ''' <summary>
    ''' Reads the same column shape as ProductFromRow, taken from a data reader instead of a
    ''' DataRow.
    ''' </summary>
    Private Shared Function ReadProduct(reader As SqlDataReader) As MobilSayimProduct
        Return New MobilSayimProduct With {.Id=Convert.ToInt32(reader("id")),.Name=Convert.ToString(reader("mehsul")),.Barcode=Convert.ToString(reader("barkod")),.Code=Convert.ToString(reader("kod")),.Quantity=ToDecimal(reader("qaliq")),.Price=ToDecimal(reader("qiymet")),.SalePrice=ToDecimal(reader("satisqiymeti"))}
    End Function
    Private Shared Sub AddDecimal(command As SqlCommand, name As String, value As Decimal, scale As Byte)
        Dim param = command.Parameters.Add(name, SqlDbType.Decimal) : param.Precision=18 : param.Scale=scale : param.Value=value
    End Sub
    ''' <summary>
    ''' A null value becomes an empty string. The value is trimmed before it is cut, so 120
    ''' characters of text with trailing spaces keep only the first 100 non-trailing characters to
    ''' fit NVarChar(100).
    ''' </summary>
    Private Shared Function Clean(value As String, maxLength As Integer) As String
        Dim result = (If(value, String.Empty)).Trim()
        If result.Length > maxLength Then result = result.Substring(0, maxLength)
        Return result
    End Function
    ''' <summary>
    ''' Null, DBNull and unparseable values all give 0, which SaveCount treats as "no product".
    ''' </summary>
    Private Shared Function ToInt(value As Object) As Integer
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0
        Dim result As Integer : Integer.TryParse(Convert.ToString(value), result) : Return result
    End Function
    ''' <summary>
    ''' Round-trips through a string with TryParse, so null, DBNull and text that is not a number
    ''' all give 0 instead of throwing.
    ''' </summary>
    Public Shared Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
        Dim result As Decimal : Decimal.TryParse(Convert.ToString(value), result) : Return result
    End Function
End Class
