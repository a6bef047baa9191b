Imports System.Collections.Generic
Imports System.Globalization
Imports System.Data
Imports System.Data.SqlClient
Imports System.Linq
''' <summary>
''' Repository for sales campaigns. Every public call opens its own SqlConnection from the
''' provider, and multi-step writes run in a ReadCommitted transaction that is rolled back on
''' any error. It keeps a header row in dbo.SatisKampaniyasi and, for each target type other
''' than all products, one child table that holds the selected keys. Reads come from
''' dbo.v_SatisKampaniyaCariVeziyyet. Concurrency is checked through the SetirVersiyasi row
''' version that the caller passes back.
''' </summary>
Public NotInheritable Class SatisKampaniyaRepository
    ''' <summary>
    ''' Name of the SQL Server application lock that AcquirePublishLock takes, so publishes run
    ''' one at a time. Every caller must use the same string for the lock to serialize anything.
    ''' </summary>
    Private Const PublishLockResource As String = "SelviRo.SatisKampaniyasi.Publish"

    ''' <summary>
    ''' Called again on each operation, so every method connects with whatever string the
    ''' provider returns at that moment.
    ''' </summary>
    Private ReadOnly _connectionStringProvider As Func(Of String)
    ''' <summary>
    ''' Built once when the type is initialized and shared by every overlap query. Only the
    ''' parameter values change between runs.
    ''' </summary>
    Private Shared ReadOnly PublishedDateOverlapSql As String = BuildPublishedProductOverlapSql()

    Private Shared Function BuildPublishedProductOverlapSql() As String
        Return "SELECT " &
            "k.Id, k.Ad, k.HedefNovuAdi, k.Prioritet, " &
            "k.BaslamaVaxti, k.BitmeVaxti, " &
            "k.HefteninGunleri, k.GunBaslamaSaati, k.GunBitmeSaati " &
            "FROM dbo.v_SatisKampaniyaCariVeziyyet AS k " &
            "WHERE k.Id <> @Id " &
            "AND k.Veziyyet = 1 " &
            "AND k.BitmeVaxti > SYSDATETIME() " &
            "AND k.BaslamaVaxti < @BitmeVaxti " &
            "AND k.BitmeVaxti > @BaslamaVaxti " &
            "AND EXISTS " &
            "(SELECT 1 " &
            "FROM dbo.SatisKampaniyasi AS c " &
            " WHERE c.Id = @Id " &
            " AND (" &
            CampaignSelectionsOverlapSql("c", "k") &
            "      OR EXISTS " &
            "      (SELECT 1 " &
            "FROM dbo.mehsul AS m " &
            "       WHERE ISNULL(m.aktiv, 1) = 1 " &
            "       AND " & CampaignTargetsProductSql("c") &
            "       AND " & CampaignTargetsProductSql("k") & ")" &
            ")) " &
            "ORDER BY k.Prioritet DESC, k.BaslamaVaxti, k.Id;"
    End Function

    ''' <summary>
    ''' Returns SQL that is true when two campaigns' stored selections meet directly. This
    ''' happens when either one has HedefNovu 1, or when both have the same HedefNovu (2 to 7)
    ''' and share at least one key in that type's child table. Two campaigns that pick the same
    ''' brand match here even if no active product carries that brand.
    ''' </summary>
    Private Shared Function CampaignSelectionsOverlapSql(firstCampaignAlias As String,
                                                         secondCampaignAlias As String) As String
        Return "(" &
            firstCampaignAlias & ".HedefNovu = 1 OR " &
            secondCampaignAlias & ".HedefNovu = 1 OR " &
            "(" & firstCampaignAlias & ".HedefNovu = 2 " &
             "AND " & secondCampaignAlias & ".HedefNovu = 2 " &
             "AND EXISTS " &
             "(SELECT 1 " &
             "FROM dbo.SatisKampaniyaMehsul AS a " &
             " INNER JOIN dbo.SatisKampaniyaMehsul AS b " &
             "ON b.MehsulId = a.MehsulId " &
             " WHERE a.KampaniyaId = " & firstCampaignAlias & ".Id " &
             " AND b.KampaniyaId = " & secondCampaignAlias & ".Id)) OR " &
            "(" & firstCampaignAlias & ".HedefNovu = 3 " &
             "AND " & secondCampaignAlias & ".HedefNovu = 3 " &
             "AND EXISTS " &
             "(SELECT 1 " &
             "FROM dbo.SatisKampaniyaMehsulQrupu AS a " &
             " INNER JOIN dbo.SatisKampaniyaMehsulQrupu AS b " &
             "ON b.MehsulQrupuId = a.MehsulQrupuId " &
             " WHERE a.KampaniyaId = " & firstCampaignAlias & ".Id " &
             " AND b.KampaniyaId = " & secondCampaignAlias & ".Id)) OR " &
            "(" & firstCampaignAlias & ".HedefNovu = 4 " &
             "AND " & secondCampaignAlias & ".HedefNovu = 4 " &
             "AND EXISTS " &
             "(SELECT 1 " &
             "FROM dbo.SatisKampaniyaKateqoriya AS a " &
             " INNER JOIN dbo.SatisKampaniyaKateqoriya AS b " &
             "ON b.KateqoriyaId = a.KateqoriyaId " &
             " WHERE a.KampaniyaId = " & firstCampaignAlias & ".Id " &
             " AND b.KampaniyaId = " & secondCampaignAlias & ".Id)) OR " &
            "(" & firstCampaignAlias & ".HedefNovu = 5 " &
             "AND " & secondCampaignAlias & ".HedefNovu = 5 " &
             "AND EXISTS " &
             "(SELECT 1 " &
             "FROM dbo.SatisKampaniyaTedarukcu AS a " &
             " INNER JOIN dbo.SatisKampaniyaTedarukcu AS b " &
             "ON b.TedarukcuId = a.TedarukcuId " &
             " WHERE a.KampaniyaId = " & firstCampaignAlias & ".Id " &
             " AND b.KampaniyaId = " & secondCampaignAlias & ".Id)) OR " &
            "(" & firstCampaignAlias & ".HedefNovu = 6 " &
             "AND " & secondCampaignAlias & ".HedefNovu = 6 " &
             "AND EXISTS " &
             "(SELECT 1 " &
             "FROM dbo.SatisKampaniyaTedarukcuQrupu AS a " &
             " INNER JOIN dbo.SatisKampaniyaTedarukcuQrupu AS b " &
             "ON b.TedarukcuQrupuId = a.TedarukcuQrupuId " &
             " WHERE a.KampaniyaId = " & firstCampaignAlias & ".Id " &
             " AND b.KampaniyaId = " & secondCampaignAlias & ".Id)) OR " &
            "(" & firstCampaignAlias & ".HedefNovu = 7 " &
             "AND " & secondCampaignAlias & ".HedefNovu = 7 " &
             "AND EXISTS " &
             "(SELECT 1 " &
             "FROM dbo.SatisKampaniyaMarka AS a " &
             " INNER JOIN dbo.SatisKampaniyaMarka AS b " &
             "ON b.Marka = a.Marka " &
             " WHERE a.KampaniyaId = " & firstCampaignAlias & ".Id " &
             " AND b.KampaniyaId = " & secondCampaignAlias & ".Id)))"
    End Function

    ''' <summary>
    ''' Returns SQL that is true when the campaign under the given alias covers the product row
    ''' aliased m. The enclosing query must therefore define m over dbo.mehsul. HedefNovu 1
    ''' covers every product, and types 2 to 5 and 7 compare the child key with a product
    ''' column. Type 6 reaches the product through its supplier: the supplier's idqrub in
    ''' dbo.cariler must be one of the selected supplier groups. For example, a campaign on one
    ''' category and another on one brand clash when some active product has both.
    ''' </summary>
    Private Shared Function CampaignTargetsProductSql(campaignAlias As String) As String
        Return "(" &
            campaignAlias & ".HedefNovu = 1 OR " &
            "(" & campaignAlias & ".HedefNovu = 2 AND EXISTS " &
            "(SELECT 1 FROM dbo.SatisKampaniyaMehsul AS h " &
            " WHERE h.KampaniyaId = " & campaignAlias & ".Id AND h.MehsulId = m.id)) OR " &
            "(" & campaignAlias & ".HedefNovu = 3 AND EXISTS " &
            "(SELECT 1 FROM dbo.SatisKampaniyaMehsulQrupu AS h " &
            " WHERE h.KampaniyaId = " & campaignAlias & ".Id AND h.MehsulQrupuId = m.idqrub)) OR " &
            "(" & campaignAlias & ".HedefNovu = 4 AND EXISTS " &
            "(SELECT 1 FROM dbo.SatisKampaniyaKateqoriya AS h " &
            " WHERE h.KampaniyaId = " & campaignAlias & ".Id AND h.KateqoriyaId = m.idkateqoriya)) OR " &
            "(" & campaignAlias & ".HedefNovu = 5 AND EXISTS " &
            "(SELECT 1 FROM dbo.SatisKampaniyaTedarukcu AS h " &
            " WHERE h.KampaniyaId = " & campaignAlias & ".Id AND h.TedarukcuId = m.idtedaukcu)) OR " &
            "(" & campaignAlias & ".HedefNovu = 6 AND EXISTS " &
            "(SELECT 1 FROM dbo.SatisKampaniyaTedarukcuQrupu AS h " &
            " INNER JOIN dbo.cariler AS cr ON cr.idqrub = h.TedarukcuQrupuId " &
            " WHERE h.KampaniyaId = " & campaignAlias & ".Id AND cr.id = m.idtedaukcu)) OR " &
            "(" & campaignAlias & ".HedefNovu = 7 AND EXISTS " &
            "(SELECT 1 FROM dbo.SatisKampaniyaMarka AS h " &
            " WHERE h.KampaniyaId = " & campaignAlias & ".Id AND h.Marka = m.marka)))"
    End Function

    ''' <summary>
    ''' Fails fast on a missing provider, because every later method calls it without a null
    ''' check.
    ''' </summary>
    Friend Sub New(connectionStringProvider As Func(Of String))
        If connectionStringProvider Is Nothing Then
            Throw New ArgumentNullException(NameOf(connectionStringProvider))
        End If

        _connectionStringProvider = connectionStringProvider
    End Sub

    ''' <summary>
    ''' Returns list rows newest-updated first, then by Id descending. A null filter becomes an
    ''' empty filter. Blank text fields turn into NULL parameters, and each NULL switches its
    ''' WHERE condition off.
    ''' </summary>
    Public Function Siyahi(filter As SatisKampaniyaSiyahiFiltri) As List(Of SatisKampaniyaSiyahiSetri)
        If filter Is Nothing Then
            filter = New SatisKampaniyaSiyahiFiltri()
        End If

        Dim items As New List(Of SatisKampaniyaSiyahiSetri)()

        Using connection As New SqlConnection(_connectionStringProvider())
            ' The date filters keep campaigns whose range touches the requested period.
            ' BitmeTarixi is inclusive for its whole day, because the bound is that value plus
            ' one day. At midnight, a campaign starting any time on that day still passes.
            Using command As New SqlCommand(
                "SELECT Id, Ad, Aciqlama, Veziyyet, CariVeziyyet, HedefNovu, HedefNovuAdi, HedefSayi, " &
                "EndirimNovu, EndirimNovuAdi, EndirimDeyeri, MinimumMiqdar, MinimumSebetMeblegi, " &
                "MehsulUzreMiqdarLimiti, BaslamaVaxti, BitmeVaxti, HefteninGunleri, " &
                "GunBaslamaSaati, GunBitmeSaati, Prioritet, SetirVersiyasi " &
                "FROM dbo.v_SatisKampaniyaCariVeziyyet " &
                "WHERE (@Axtaris IS NULL OR Ad LIKE N'%' + @Axtaris + N'%') " &
                "AND (@CariVeziyyet IS NULL OR CariVeziyyet = @CariVeziyyet) " &
                "AND (@BaslamaTarixi IS NULL OR BitmeVaxti >= @BaslamaTarixi) " &
                "AND (@BitmeTarixi IS NULL OR BaslamaVaxti < DATEADD(DAY, 1, @BitmeTarixi)) " &
                "ORDER BY Yenilendi DESC, Id DESC;", connection)

                ' NormalizeNullable trims the search text, and whitespace-only input becomes
                ' Nothing, which AddNullableNVarChar sends as DBNull.
                AddNullableNVarChar(command, "@Axtaris", 150, NormalizeNullable(filter.Axtaris))
                AddNullableNVarChar(command, "@CariVeziyyet", 30, NormalizeNullable(filter.CariVeziyyet))
                AddNullableDateTime2(command, "@BaslamaTarixi", filter.BaslamaTarixi)
                AddNullableDateTime2(command, "@BitmeTarixi", filter.BitmeTarixi)

                connection.Open()

                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        items.Add(MapListItem(reader))
                    End While
                End Using
            End Using
        End Using

        Return items
    End Function

    ''' <summary>
    ''' Returns Nothing when no row has the Id. Otherwise it returns the header plus the
    ''' selected target keys, read on the same connection.
    ''' </summary>
    Public Function GetById(id As Integer) As SatisKampaniyaModel
        Dim campaign As SatisKampaniyaModel = Nothing

        Using connection As New SqlConnection(_connectionStringProvider())
            ' Opened before the first command, because the same connection is reused for
            ' LoadSelectedTargetKeys after the header reader has been disposed.
            connection.Open()

            Using command As New SqlCommand(
                "SELECT Id, Ad, Aciqlama, Veziyyet, HedefNovu, EndirimNovu, EndirimDeyeri, " &
                "MinimumMiqdar, MinimumSebetMeblegi, MehsulUzreMiqdarLimiti, " &
                "BaslamaVaxti, BitmeVaxti, HefteninGunleri, GunBaslamaSaati, GunBitmeSaati, " &
                "Prioritet, YaradanIstifadeciId, DeyisdirenIstifadeciId, Yaradildi, Yenilendi, SetirVersiyasi " &
                "FROM dbo.v_SatisKampaniyaCariVeziyyet WHERE Id = @Id;", connection)

                command.Parameters.Add("@Id", SqlDbType.Int).Value = id

                Using reader As SqlDataReader = command.ExecuteReader()
                    If reader.Read() Then
                        campaign = MapCampaign(reader)
                    End If
                End Using
            End Using

            ' The keys are loaded only after the first reader is closed. Running a second
            ' command while it was open would fail on a connection that allows one active
            ' reader.
            If campaign IsNot Nothing Then
                campaign.HedefAcarlar = LoadSelectedTargetKeys(connection, campaign.Id, campaign.HedefNovu)
            End If
        End Using

        Return campaign
    End Function

    ''' <summary>
    ''' Returns selectable targets for one type as Acar/Ad/Detal strings, so every type shares
    ''' one string key format. Types without a case, including all products, get an empty list
    ''' and no database call.
    ''' </summary>
    Public Function GetTargetOptions(targetType As SatisKampaniyaHedefNovu) As List(Of SatisKampaniyaHedefOptionu)
        Dim sql As String

        Select Case targetType
            Case SatisKampaniyaHedefNovu.SecilmisMehsullar
                ' The product key is the id as text. Inactive products are skipped, and an
                ' aktiv of NULL counts as active. Detal joins the code and the barcode, and a
                ' blank value shows the fixed placeholder text instead.
                sql = "SELECT CONVERT(nvarchar(50), id) AS Acar, " & _
                    "LTRIM(RTRIM(ISNULL(mehsul, N''))) AS Ad, " & _
                    "CONCAT(ISNULL(NULLIF(LTRIM(RTRIM(kod)), N''), N'Kodsuz'), N'  •  ', " & _
                    "ISNULL(NULLIF(LTRIM(RTRIM(barkod)), N''), N'Barkodsuz')) AS Detal " & _
                    "FROM dbo.mehsul " & _
                    "WHERE ISNULL(aktiv, 1) = 1 " & _
                    "ORDER BY mehsul, id;"

            Case SatisKampaniyaHedefNovu.MehsulQruplari
                sql = "SELECT CONVERT(nvarchar(50), id) AS Acar, " & _
                    "LTRIM(RTRIM(ISNULL(qrubad, N''))) AS Ad, " & _
                    "N'Məhsul qrupu' AS Detal " & _
                    "FROM dbo.mehsulqrub ORDER BY qrubad, id;"

            Case SatisKampaniyaHedefNovu.Kateqoriyalar
                sql = "SELECT CONVERT(nvarchar(50), id) AS Acar, " & _
                    "LTRIM(RTRIM(ISNULL(kateqoriyad, N''))) AS Ad, " & _
                    "N'Kateqoriya' AS Detal " & _
                    "FROM dbo.mehsulkateqroiya ORDER BY kateqoriyad, id;"

            Case SatisKampaniyaHedefNovu.Tedarukcular
                ' The supplier name falls back through cariad, firma, adsoyad and kodu, then a
                ' fixed label. Rows with id 1 or lower and inactive rows are left out.
                sql = "SELECT CONVERT(nvarchar(50), id) AS Acar, " & _
                    "LTRIM(RTRIM(COALESCE(NULLIF(cariad, N''), NULLIF(firma, N''), " & _
                    "NULLIF(adsoyad, N''), NULLIF(kodu, N''), N'Adsız təchizatçı'))) AS Ad, " & _
                    "ISNULL(NULLIF(LTRIM(RTRIM(kodu)), N''), N'Təchizatçı') AS Detal " & _
                    "FROM dbo.cariler WHERE id > 1 AND ISNULL(aktiv, 1) = 1 ORDER BY Ad, id;"

            Case SatisKampaniyaHedefNovu.TedarukcuQruplari
                sql = "SELECT CONVERT(nvarchar(50), id) AS Acar, " & _
                    "LTRIM(RTRIM(ISNULL(qrubad, N''))) AS Ad, " & _
                    "N'Təchizatçı qrupu' AS Detal " & _
                    "FROM dbo.cariqrublar ORDER BY qrubad, id;"

            Case SatisKampaniyaHedefNovu.Markalar
                ' Brands have no table of their own. The key is the trimmed, distinct marka
                ' text from products, so InsertTargets stores the brand string itself as the
                ' key.
                sql = "SELECT DISTINCT LTRIM(RTRIM(marka)) AS Acar, LTRIM(RTRIM(marka)) AS Ad, " & _
                    "N'Marka' AS Detal " & _
                    "FROM dbo.mehsul WHERE marka IS NOT NULL AND LTRIM(RTRIM(marka)) <> N'' " & _
                    "ORDER BY Ad;"

            Case Else
                Return New List(Of SatisKampaniyaHedefOptionu)()
        End Select

        Dim results As New List(Of SatisKampaniyaHedefOptionu)()

        Using connection As New SqlConnection(_connectionStringProvider())
            Using command As New SqlCommand(sql, connection)
                connection.Open()

                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        results.Add(New SatisKampaniyaHedefOptionu() With {
                            .Acar = Convert.ToString(reader("Acar"), CultureInfo.InvariantCulture).Trim(),
                            .Ad = Convert.ToString(reader("Ad")).Trim(),
                            .Detal = Convert.ToString(reader("Detal")).Trim()
                        })
                    End While
                End Using
            End Using
        End Using

        Return results
    End Function

    ''' <summary>
    ''' Inserts when model.Id is 0 or less and otherwise updates. The update fails with
    ''' SatisKampaniyaConcurrencyException when the row version no longer matches or the state
    ''' is not 0 or 2. The target rows are then fully replaced, and the method returns a fresh
    ''' copy read after commit, including the new row version.
    ''' </summary>
    Public Function Save(model As SatisKampaniyaModel, currentUserId As Integer?) As SatisKampaniyaModel
        If model Is Nothing Then
            Throw New ArgumentNullException(NameOf(model))
        End If

        Using connection As New SqlConnection(_connectionStringProvider())
            connection.Open()

            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Try

                    Dim campaignId As Integer

                    ' Save decides between insert and update only from the Id, so a caller
                    ' must leave Id at 0 or below for a new campaign.
                    If model.Id <= 0 Then
                        campaignId = InsertHeader(connection, transaction, model, currentUserId)
                    Else
                        UpdateHeader(connection, transaction, model, currentUserId)
                        campaignId = model.Id
                        ' Every child table is emptied, not just the current type's. If the
                        ' target type changed since the last save, rows of the old type do not
                        ' linger and confuse the overlap query.
                        DeleteAllTargets(connection, transaction, campaignId)
                    End If

                    InsertTargets(connection, transaction, campaignId, model.HedefNovu, model.HedefAcarlar)

                    transaction.Commit()
                    ' GetById opens a separate connection. Because it runs after Commit, it
                    ' sees the committed header and targets.
                    Return GetById(campaignId)
                Catch
                    ' A failed rollback is swallowed so that the original exception, not the
                    ' rollback error, is the one that gets rethrown.
                    Try
                        transaction.Rollback()
                    Catch
                    End Try

                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Preview of the clashes Publish would report. It runs without a transaction or the
    ''' publish lock, so the result can change before Publish is actually called.
    ''' </summary>
    Public Function GetPublishedDateOverlaps(model As SatisKampaniyaModel) As List(Of SatisKampaniyaYayinToqqusmasi)
        If model Is Nothing Then

            Throw New ArgumentNullException(NameOf(model))
        End If

        Using connection As New SqlConnection(_connectionStringProvider())
            connection.Open()
            Return LoadPublishedDateOverlaps(connection, Nothing, model)
        End Using
    End Function
    ''' <summary>
    ''' The order is required. The application lock comes first, so two concurrent publishes
    ''' cannot both pass the overlap check. The check runs inside the same transaction, and the
    ''' state procedure runs last with the caller's row version. The lock is owned by the
    ''' transaction, so Commit or Rollback releases it.
    ''' </summary>
    Public Sub Publish(model As SatisKampaniyaModel, currentUserId As Integer?)
        If model Is Nothing Then
            Throw New ArgumentNullException(NameOf(model))
        End If

        Using connection As New SqlConnection(_connectionStringProvider())
            connection.Open()

            Using transaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Try
                    AcquirePublishLock(connection, transaction)

                    Dim overlaps = LoadPublishedDateOverlaps(connection, transaction, model)
                    ' Any remaining clash aborts the publish, and the exception carries the
                    ' names of the clashing campaigns for the user.
                    If overlaps.Count > 0 Then
                        Throw New SatisKampaniyaMehsulToqqusmasiException(
                            overlaps.Select(Function(item) item.Ad))
                    End If
                    ExecuteStateProcedure(
                        "dbo.p_SatisKampaniya_Yayinla",
                        model.Id,
                        currentUserId,
                        model.SetirVersiyasi,
                        connection,
                        transaction)
                    transaction.Commit()
                Catch
                    Try
                        transaction.Rollback()
                    Catch
                    End Try

                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs the stop procedure on its own connection without a client-side transaction. The row
    ''' version check is left to the procedure.
    ''' </summary>
    Public Sub StopCampaign(id As Integer,
                            currentUserId As Integer?,
                            rowVersion As Byte())
        ExecuteStateProcedure("dbo.p_SatisKampaniya_Dayandir", id, currentUserId, rowVersion)
    End Sub

    ''' <summary>
    ''' Removes a campaign only while its Veziyyet is 0 and its end time is still in the future.
    ''' Otherwise nothing is deleted.
    ''' </summary>
    Public Sub DeleteCampaign(id As Integer, rowVersion As Byte())
        Using connection As New SqlConnection(_connectionStringProvider())
            connection.Open()

            Using transaction As SqlTransaction = connection.BeginTransaction(IsolationLevel.ReadCommitted)
                Try
                    ' The child rows are deleted first inside the transaction. If the header
                    ' delete then fails, the rollback restores them.
                    DeleteAllTargets(connection, transaction, id)

                    Using command As New SqlCommand(
                        "DELETE FROM dbo.SatisKampaniyasi " &
                        "WHERE Id = @Id AND SetirVersiyasi = @SetirVersiyasi " &
                        "AND Veziyyet = 0 AND BitmeVaxti > SYSDATETIME();", connection, transaction)

                        command.Parameters.Add("@Id", SqlDbType.Int).Value = id
                        command.Parameters.Add("@SetirVersiyasi", SqlDbType.Timestamp, 8).Value = rowVersion

                        ' Zero affected rows can mean a different row version, a state other
                        ' than 0, an end time already passed, or a missing Id. All of these
                        ' surface as the same concurrency exception.
                        If command.ExecuteNonQuery() <> 1 Then
                            Throw New SatisKampaniyaConcurrencyException()
                        End If
                    End Using

                    transaction.Commit()
                Catch
                    Try
                        transaction.Rollback()
                    Catch
                    End Try

                    Throw
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Inserts the header with Veziyyet fixed at 0 and the same user as creator and last
    ''' modifier. It returns the new identity.
    ''' </summary>
    Private Function InsertHeader(connection As SqlConnection,
                                  transaction As SqlTransaction,
                                  model As SatisKampaniyaModel,
                                  currentUserId As Integer?) As Integer
        ' SCOPE_IDENTITY returns the identity generated in this batch's scope, so ids produced
        ' by other sessions or triggers cannot be returned here.
        Using command As New SqlCommand(
            "INSERT INTO dbo.SatisKampaniyasi (Ad, Aciqlama, Veziyyet, HedefNovu, EndirimNovu, " &
            "EndirimDeyeri, MinimumMiqdar, MinimumSebetMeblegi, MehsulUzreMiqdarLimiti, " &
            "BaslamaVaxti, BitmeVaxti, HefteninGunleri, GunBaslamaSaati, GunBitmeSaati, " &
            "Prioritet, YaradanIstifadeciId, DeyisdirenIstifadeciId, Yaradildi, Yenilendi) " &
            "VALUES (@Ad, @Aciqlama, 0, @HedefNovu, @EndirimNovu, @EndirimDeyeri, " &
            "@MinimumMiqdar, @MinimumSebetMeblegi, @MehsulUzreMiqdarLimiti, @BaslamaVaxti, " &
            "@BitmeVaxti, @HefteninGunleri, @GunBaslamaSaati, @GunBitmeSaati, @Prioritet, " &
            "@IstifadeciId, @IstifadeciId, SYSDATETIME(), SYSDATETIME()); " &
            "SELECT CAST(SCOPE_IDENTITY() AS int);",
            connection,
            transaction)

            AddHeaderParameters(command, model, currentUserId)
            ' The Integer returned here becomes the KampaniyaId that InsertTargets writes into
            ' the child tables in the same transaction.
            Return Convert.ToInt32(command.ExecuteScalar(), CultureInfo.InvariantCulture)
        End Using
    End Function

    ''' <summary>
    ''' The WHERE clause enforces optimistic concurrency and limits edits to states 0 and 2.
    ''' Creator columns and Veziyyet are never changed here.
    ''' </summary>
    Private Sub UpdateHeader(connection As SqlConnection,
                             transaction As SqlTransaction,
                             model As SatisKampaniyaModel,
                             currentUserId As Integer?)
        Using command As New SqlCommand(
            "UPDATE dbo.SatisKampaniyasi SET Ad = @Ad, Aciqlama = @Aciqlama, HedefNovu = @HedefNovu, " &
            "EndirimNovu = @EndirimNovu, EndirimDeyeri = @EndirimDeyeri, " &
            "MinimumMiqdar = @MinimumMiqdar, MinimumSebetMeblegi = @MinimumSebetMeblegi, " &
            "MehsulUzreMiqdarLimiti = @MehsulUzreMiqdarLimiti, BaslamaVaxti = @BaslamaVaxti, " &
            "BitmeVaxti = @BitmeVaxti, HefteninGunleri = @HefteninGunleri, GunBaslamaSaati = @GunBaslamaSaati, " &
            "GunBitmeSaati = @GunBitmeSaati, Prioritet = @Prioritet, " &
            "DeyisdirenIstifadeciId = @IstifadeciId, Yenilendi = SYSDATETIME() " &
            "WHERE Id = @Id AND SetirVersiyasi = @SetirVersiyasi AND Veziyyet IN (0, 2);",
            connection,
            transaction)

            AddHeaderParameters(command, model, currentUserId)
            command.Parameters.Add("@Id", SqlDbType.Int).Value = model.Id
            command.Parameters.Add("@SetirVersiyasi", SqlDbType.Timestamp, 8).Value = model.SetirVersiyasi

            If command.ExecuteNonQuery() <> 1 Then
                Throw New SatisKampaniyaConcurrencyException()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Shared by the insert and the update, so both write the columns with identical types,
    ''' sizes and precision.
    ''' </summary>
    Private Shared Sub AddHeaderParameters(command As SqlCommand,
                                           model As SatisKampaniyaModel,
                                           currentUserId As Integer?)
        command.Parameters.Add("@Ad", SqlDbType.NVarChar, 150).Value = model.Ad
        ' A blank or whitespace description is stored as NULL rather than as empty text.
        command.Parameters.Add("@Aciqlama", SqlDbType.NVarChar, 500).Value =
            If(String.IsNullOrWhiteSpace(model.Aciqlama), CObj(DBNull.Value), model.Aciqlama)
        ' The enums are written as tinyint, so each value must fit in a Byte. CByte throws an
        ' OverflowException above 255.
        command.Parameters.Add("@HedefNovu", SqlDbType.TinyInt).Value = CByte(model.HedefNovu)
        command.Parameters.Add("@EndirimNovu", SqlDbType.TinyInt).Value = CByte(model.EndirimNovu)

        With command.Parameters.Add("@EndirimDeyeri", SqlDbType.Decimal)
            .Precision = 18
            .Scale = 4
            .Value = model.EndirimDeyeri
        End With

        AddNullableDecimal(command, "@MinimumMiqdar", model.MinimumMiqdar, 18, 3)
        AddNullableDecimal(command, "@MinimumSebetMeblegi", model.MinimumSebetMeblegi, 18, 4)
        AddNullableDecimal(command, "@MehsulUzreMiqdarLimiti", model.MehsulUzreMiqdarLimiti, 18, 3)
        command.Parameters.Add("@BaslamaVaxti", SqlDbType.DateTime2).Value = model.BaslamaVaxti
        command.Parameters.Add("@BitmeVaxti", SqlDbType.DateTime2).Value = model.BitmeVaxti
        command.Parameters.Add("@HefteninGunleri", SqlDbType.TinyInt).Value = CByte(model.HefteninGunleri)
        AddNullableTime(command, "@GunBaslamaSaati", model.GunBaslamaSaati)
        AddNullableTime(command, "@GunBitmeSaati", model.GunBitmeSaati)
        command.Parameters.Add("@Prioritet", SqlDbType.Int).Value = model.Prioritet
        ' A missing user id is written as NULL in both the creator and the modifier columns.
        command.Parameters.Add("@IstifadeciId", SqlDbType.Int).Value =
            If(currentUserId.HasValue, CObj(currentUserId.Value), DBNull.Value)
    End Sub

    ''' <summary>
    ''' The table names come only from this fixed array, so the concatenated DELETE text is
    ''' never built from caller input.
    ''' </summary>
    Private Shared Sub DeleteAllTargets(connection As SqlConnection,
                                        transaction As SqlTransaction,
                                        campaignId As Integer)
        Dim tables = New String() {
            "dbo.SatisKampaniyaMehsul",
            "dbo.SatisKampaniyaMehsulQrupu",
            "dbo.SatisKampaniyaKateqoriya",
            "dbo.SatisKampaniyaTedarukcu",
            "dbo.SatisKampaniyaTedarukcuQrupu",
            "dbo.SatisKampaniyaMarka"
        }

        For Each tableName In tables
            Using command As New SqlCommand(
                "DELETE FROM " & tableName & " WHERE KampaniyaId = @KampaniyaId;",
                connection,
                transaction)
                command.Parameters.Add("@KampaniyaId", SqlDbType.Int).Value = campaignId
                command.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Writes one child row per key for the campaign's target type. All products needs no rows,
    ''' and an unknown type throws before anything is written.
    ''' </summary>
    Private Shared Sub InsertTargets(connection As SqlConnection,
                                     transaction As SqlTransaction,
                                     campaignId As Integer,
                                     targetType As SatisKampaniyaHedefNovu,
                                     targetKeys As IEnumerable(Of String))

        If targetType = SatisKampaniyaHedefNovu.ButunMehsullar Then
            Return
        End If

        Dim table As String
        Dim column As String
        Dim parameterType As SqlDbType

        Select Case targetType
            Case SatisKampaniyaHedefNovu.SecilmisMehsullar
                table = "dbo.SatisKampaniyaMehsul"
                column = "MehsulId"
                parameterType = SqlDbType.Int
            Case SatisKampaniyaHedefNovu.MehsulQruplari
                table = "dbo.SatisKampaniyaMehsulQrupu"
                column = "MehsulQrupuId"
                parameterType = SqlDbType.Int
            Case SatisKampaniyaHedefNovu.Kateqoriyalar
                table = "dbo.SatisKampaniyaKateqoriya"
                column = "KateqoriyaId"
                parameterType = SqlDbType.Int
            Case SatisKampaniyaHedefNovu.Tedarukcular
                table = "dbo.SatisKampaniyaTedarukcu"
                column = "TedarukcuId"
                parameterType = SqlDbType.Int
            Case SatisKampaniyaHedefNovu.TedarukcuQruplari
                table = "dbo.SatisKampaniyaTedarukcuQrupu"
                column = "TedarukcuQrupuId"
                parameterType = SqlDbType.Int
            Case SatisKampaniyaHedefNovu.Markalar
                table = "dbo.SatisKampaniyaMarka"
                column = "Marka"
                parameterType = SqlDbType.NVarChar
            Case Else
                Throw New ArgumentOutOfRangeException(NameOf(targetType))
        End Select

        Dim sql = "INSERT INTO " & table & " (KampaniyaId, " & column & ") VALUES " &
                   "(@KampaniyaId, @Hedef);"

        Using command As New SqlCommand(sql, connection, transaction)
            command.Parameters.Add("@KampaniyaId", SqlDbType.Int).Value = campaignId
            ' One parameter object is reused for every key. Each loop pass only changes its
            ' Value.
            Dim targetParameter = command.Parameters.Add("@Hedef", parameterType)

            If parameterType = SqlDbType.NVarChar Then
                ' SqlCommand.Prepare requires an explicit size for variable-length parameters.
                ' Without this the brand insert would throw at Prepare.
                targetParameter.Size = 50
            End If

            ' The statement is prepared once and run once per key.
            command.Prepare()

            ' A null key list inserts nothing. Duplicate keys are not removed, so each one is
            ' sent as its own insert.
            For Each targetKey In If(targetKeys, Enumerable.Empty(Of String)())
                Dim normalizedKey = If(targetKey, String.Empty).Trim()

                If parameterType = SqlDbType.Int Then
                    ' Numeric types need integer text. A null, blank or non-numeric key throws
                    ' a FormatException, which makes Save roll back the header and every
                    ' target.
                    targetParameter.Value = Int32.Parse(
                        normalizedKey, CultureInfo.InvariantCulture)
                Else
                    targetParameter.Value = normalizedKey
                End If

                command.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Reads the stored keys as trimmed invariant strings, in the same form as GetTargetOptions
    ''' keys. The command carries no transaction, so the caller's connection must not have an
    ''' open one.
    ''' </summary>
    Private Shared Function LoadSelectedTargetKeys(connection As SqlConnection,
                                                   campaignId As Integer,
                                                   targetType As SatisKampaniyaHedefNovu) As List(Of String)
        If targetType = SatisKampaniyaHedefNovu.ButunMehsullar Then
            Return New List(Of String)()
        End If

        Dim table As String
        Dim column As String

        Select Case targetType
            Case SatisKampaniyaHedefNovu.SecilmisMehsullar
                table = "dbo.SatisKampaniyaMehsul"
                column = "MehsulId"
            Case SatisKampaniyaHedefNovu.MehsulQruplari
                table = "dbo.SatisKampaniyaMehsulQrupu"
                column = "MehsulQrupuId"
            Case SatisKampaniyaHedefNovu.Kateqoriyalar
                table = "dbo.SatisKampaniyaKateqoriya"
                column = "KateqoriyaId"
            Case SatisKampaniyaHedefNovu.Tedarukcular
                table = "dbo.SatisKampaniyaTedarukcu"
                column = "TedarukcuId"
            Case SatisKampaniyaHedefNovu.TedarukcuQruplari
                table = "dbo.SatisKampaniyaTedarukcuQrupu"
                column = "TedarukcuQrupuId"
            Case SatisKampaniyaHedefNovu.Markalar
                table = "dbo.SatisKampaniyaMarka"
                column = "Marka"
            Case Else
                Throw New ArgumentOutOfRangeException(NameOf(targetType))
        End Select

        Dim results As New List(Of String)()
        Dim sql = "SELECT " & column & " FROM " & table & " WHERE KampaniyaId = @KampaniyaId;"

        Using command As New SqlCommand(sql, connection)
            command.Parameters.Add("@KampaniyaId", SqlDbType.Int).Value = campaignId
            Using reader As SqlDataReader = command.ExecuteReader()
                While reader.Read()
                    results.Add(Convert.ToString(reader(0), CultureInfo.InvariantCulture).Trim())
                End While
            End Using
        End Using

        Return results
    End Function

    ''' <summary>
    ''' Convenience overload that opens its own connection and runs the procedure outside any
    ''' transaction.
    ''' </summary>
    Private Sub ExecuteStateProcedure(procedureName As String,
                                      id As Integer,
                                      currentUserId As Integer?,
                                      rowVersion As Byte())
        Using connection As New SqlConnection(_connectionStringProvider())
            connection.Open()
            ExecuteStateProcedure(procedureName, id, currentUserId, rowVersion, connection, Nothing)
        End Using
    End Sub

    ''' <summary>
    ''' Runs a state-change procedure on the connection and transaction the caller provides. A
    ''' null row version is sent as NULL, and the procedure decides what that means.
    ''' </summary>
    Private Shared Sub ExecuteStateProcedure(procedureName As String,
                                             id As Integer,
                                             currentUserId As Integer?,
                                             rowVersion As Byte(),
                                             connection As SqlConnection,
                                             transaction As SqlTransaction)
        Using command As New SqlCommand(procedureName, connection, transaction)
            command.CommandType = CommandType.StoredProcedure
            command.Parameters.Add("@KampaniyaId", SqlDbType.Int).Value = id
            command.Parameters.Add("@IstifadeciId", SqlDbType.Int).Value =
                If(currentUserId.HasValue, CObj(currentUserId.Value), DBNull.Value)
            command.Parameters.Add("@GozlenilenSetirVersiyasi", SqlDbType.VarBinary, 8).Value =
                If(rowVersion Is Nothing, CObj(DBNull.Value), CObj(rowVersion))
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' sp_getapplock returns 0 or more when the lock is granted and a negative code on timeout,
    ''' cancellation or deadlock. It waits up to 10000 ms, and anything below zero becomes a
    ''' user-facing error asking to retry in a few seconds.
    ''' </summary>
    Private Shared Sub AcquirePublishLock(connection As SqlConnection,
                                          transaction As SqlTransaction)
        Using command As New SqlCommand(
            "DECLARE @Netice int; " &
            "EXEC @Netice = sys.sp_getapplock " &
            "@Resource = @Resource, @LockMode = N'Exclusive', " &
            "@LockOwner = N'Transaction', @LockTimeout = 10000; " &
            "SELECT @Netice;",
            connection,
            transaction)

            command.Parameters.Add("@Resource", SqlDbType.NVarChar, 255).Value = PublishLockResource

            Dim lockResult = Convert.ToInt32(command.ExecuteScalar(), CultureInfo.InvariantCulture)

            If lockResult < 0 Then
                Throw New SatisKampaniyaException(
                    "Başqa istifadəçi hazırda kampaniya yayımlayır. " &
                    "Bir neçə saniyə sonra yenidən cəhd edin.")
            End If
        End Using
    End Sub


    ''' <summary>
    ''' The SQL narrows candidates to those with crossing date ranges and shared targets. The
    ''' reader is closed first, and the in-memory filter then keeps only the rows for which
    ''' IslemeVaxtlariToqqusur returns True, comparing both campaigns' ranges, weekday sets and
    ''' daily hours. The transaction is Nothing on the preview path.
    ''' </summary>
    Private Shared Function LoadPublishedDateOverlaps(connection As SqlConnection,
                                                      transaction As SqlTransaction,
                                                      model As SatisKampaniyaModel) _
    As List(Of SatisKampaniyaYayinToqqusmasi)

        Dim candidates As New List(Of SatisKampaniyaYayinToqqusmasi)()

        ' The date parameters come from the model, so the tested range is the one being
        ' published. It may differ from the stored row, whose targets the SQL reads.
        Using command As New SqlCommand(PublishedDateOverlapSql, connection, transaction)
            command.Parameters.Add("@Id", SqlDbType.Int).Value = model.Id
            command.Parameters.Add("@BaslamaVaxti", SqlDbType.DateTime2).Value = model.BaslamaVaxti
            command.Parameters.Add("@BitmeVaxti", SqlDbType.DateTime2).Value = model.BitmeVaxti

            Using reader As SqlDataReader = command.ExecuteReader()
                While reader.Read()
                    candidates.Add(New SatisKampaniyaYayinToqqusmasi() With {
                        .Id = Convert.ToInt32(reader("Id"), CultureInfo.InvariantCulture),
                        .Ad = Convert.ToString(reader("Ad")),
                        .HedefNovuAdi = Convert.ToString(reader("HedefNovuAdi")),
                        .Prioritet = Convert.ToInt32(reader("Prioritet"), CultureInfo.InvariantCulture),
                        .BaslamaVaxti = Convert.ToDateTime(reader("BaslamaVaxti"), CultureInfo.InvariantCulture),
                        .BitmeVaxti = Convert.ToDateTime(reader("BitmeVaxti"), CultureInfo.InvariantCulture),
                        .HefteninGunleri = CType(
                            Convert.ToByte(reader("HefteninGunleri"), CultureInfo.InvariantCulture),
                            KampaniyaHefteninGunleri),
                        .GunBaslamaSaati = ReadNullableTime(reader, "GunBaslamaSaati"),
                        .GunBitmeSaati = ReadNullableTime(reader, "GunBitmeSaati")
                    })
                End While
            End Using
        End Using

        Return candidates.
        Where(Function(item) SatisKampaniyaQaydalari.IslemeVaxtlariToqqusur(
            model.BaslamaVaxti,
            model.BitmeVaxti,
            model.HefteninGunleri,
            model.GunBaslamaSaati,
            model.GunBitmeSaati,
            item.BaslamaVaxti,
            item.BitmeVaxti,
            item.HefteninGunleri,
            item.GunBaslamaSaati,
            item.GunBitmeSaati)).
        ToList()
    End Function

    ''' <summary>
    ''' Builds a list row from a reader that must include every column the Siyahi query selects.
    ''' The enum casts do not check the stored value.
    ''' </summary>
    Private Shared Function MapListItem(reader As SqlDataReader) As SatisKampaniyaSiyahiSetri
        Dim item As New SatisKampaniyaSiyahiSetri()
        item.Id = Convert.ToInt32(reader("Id"), CultureInfo.InvariantCulture)
        item.Ad = Convert.ToString(reader("Ad"))
        ' Convert.ToString turns a DBNull description into an empty string, so callers never
        ' see Nothing here.
        item.Aciqlama = Convert.ToString(reader("Aciqlama"))
        item.Veziyyet = CType(Convert.ToByte(reader("Veziyyet"), CultureInfo.InvariantCulture), SatisKampaniyaVeziyyeti)
        item.CariVeziyyet = Convert.ToString(reader("CariVeziyyet"))
        item.HedefNovu = CType(Convert.ToByte(reader("HedefNovu"), CultureInfo.InvariantCulture), SatisKampaniyaHedefNovu)
        item.HedefNovuAdi = Convert.ToString(reader("HedefNovuAdi"))
        item.HedefSayi = Convert.ToInt32(reader("HedefSayi"), CultureInfo.InvariantCulture)
        item.EndirimNovu = CType(Convert.ToByte(reader("EndirimNovu"), CultureInfo.InvariantCulture), SatisKampaniyaEndirimNovu)
        item.EndirimNovuAdi = Convert.ToString(reader("EndirimNovuAdi"))
        item.EndirimDeyeri = Convert.ToDecimal(reader("EndirimDeyeri"), CultureInfo.InvariantCulture)
        item.MinimumMiqdar = ReadNullableDecimal(reader, "MinimumMiqdar")
        item.MinimumSebetMeblegi = ReadNullableDecimal(reader, "MinimumSebetMeblegi")
        item.MehsulUzreMiqdarLimiti = ReadNullableDecimal(reader, "MehsulUzreMiqdarLimiti")
        item.BaslamaVaxti = Convert.ToDateTime(reader("BaslamaVaxti"), CultureInfo.InvariantCulture)
        item.BitmeVaxti = Convert.ToDateTime(reader("BitmeVaxti"), CultureInfo.InvariantCulture)
        item.HefteninGunleri = CType(Convert.ToByte(reader("HefteninGunleri"), CultureInfo.InvariantCulture), KampaniyaHefteninGunleri)
        item.GunBaslamaSaati = ReadNullableTime(reader, "GunBaslamaSaati")
        item.GunBitmeSaati = ReadNullableTime(reader, "GunBitmeSaati")
        item.Prioritet = Convert.ToInt32(reader("Prioritet"), CultureInfo.InvariantCulture)
        ' The row version is kept as raw bytes. Callers hand it back to the update, delete and
        ' state calls for the concurrency check.
        item.SetirVersiyasi = CType(reader("SetirVersiyasi"), Byte())
        Return item
    End Function

    ''' <summary>
    ''' Maps a GetById row into the editable model. The target keys are left for GetById to fill
    ''' afterwards.
    ''' </summary>
    Private Shared Function MapCampaign(reader As SqlDataReader) As SatisKampaniyaModel
        Dim model As New SatisKampaniyaModel()
        model.Id = Convert.ToInt32(reader("Id"), CultureInfo.InvariantCulture)
        model.Ad = Convert.ToString(reader("Ad"))
        model.Aciqlama = Convert.ToString(reader("Aciqlama"))
        model.Veziyyet = CType(Convert.ToByte(reader("Veziyyet"), CultureInfo.InvariantCulture), SatisKampaniyaVeziyyeti)
        model.HedefNovu = CType(Convert.ToByte(reader("HedefNovu"), CultureInfo.InvariantCulture), SatisKampaniyaHedefNovu)
        model.EndirimNovu = CType(Convert.ToByte(reader("EndirimNovu"), CultureInfo.InvariantCulture), SatisKampaniyaEndirimNovu)
        model.EndirimDeyeri = Convert.ToDecimal(reader("EndirimDeyeri"), CultureInfo.InvariantCulture)
        model.MinimumMiqdar = ReadNullableDecimal(reader, "MinimumMiqdar")
        model.MinimumSebetMeblegi = ReadNullableDecimal(reader, "MinimumSebetMeblegi")
        model.MehsulUzreMiqdarLimiti = ReadNullableDecimal(reader, "MehsulUzreMiqdarLimiti")
        model.BaslamaVaxti = Convert.ToDateTime(reader("BaslamaVaxti"), CultureInfo.InvariantCulture)
        model.BitmeVaxti = Convert.ToDateTime(reader("BitmeVaxti"), CultureInfo.InvariantCulture)
        model.HefteninGunleri = CType(Convert.ToByte(reader("HefteninGunleri"), CultureInfo.InvariantCulture), KampaniyaHefteninGunleri)
        model.GunBaslamaSaati = ReadNullableTime(reader, "GunBaslamaSaati")
        model.GunBitmeSaati = ReadNullableTime(reader, "GunBitmeSaati")
        model.Prioritet = Convert.ToInt32(reader("Prioritet"), CultureInfo.InvariantCulture)
        model.YaradanIstifadeciId = ReadNullableInteger(reader, "YaradanIstifadeciId")
        model.DeyisdirenIstifadeciId = ReadNullableInteger(reader, "DeyisdirenIstifadeciId")
        model.Yaradildi = Convert.ToDateTime(reader("Yaradildi"), CultureInfo.InvariantCulture)
        model.Yenilendi = Convert.ToDateTime(reader("Yenilendi"), CultureInfo.InvariantCulture)
        model.SetirVersiyasi = CType(reader("SetirVersiyasi"), Byte())
        Return model
    End Function

    ''' <summary>
    ''' Each nullable reader returns Nothing for DBNull and converts with the invariant culture
    ''' otherwise.
    ''' </summary>
    Private Shared Function ReadNullableDecimal(reader As SqlDataReader, name As String) As Decimal?
        If reader(name) Is DBNull.Value Then
            Return Nothing
        End If

        Return Convert.ToDecimal(reader(name), CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ReadNullableInteger(reader As SqlDataReader, name As String) As Integer?
        If reader(name) Is DBNull.Value Then
            Return Nothing
        End If

        Return Convert.ToInt32(reader(name), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' SQL Server time columns come back from SqlDataReader as TimeSpan, so a direct cast is
    ''' enough.
    ''' </summary>
    Private Shared Function ReadNullableTime(reader As SqlDataReader, name As String) As TimeSpan?
        If reader(name) Is DBNull.Value Then
            Return Nothing
        End If

        Return CType(reader(name), TimeSpan)
    End Function

    ''' <summary>
    ''' Treats blank text like a missing value, so a whitespace-only filter turns its condition
    ''' off instead of searching for spaces.
    ''' </summary>
    Private Shared Sub AddNullableNVarChar(command As SqlCommand,
                                           name As String,
                                           size As Integer,
                                           value As String)
        command.Parameters.Add(name, SqlDbType.NVarChar, size).Value =
            If(String.IsNullOrWhiteSpace(value), CObj(DBNull.Value), CObj(value))
    End Sub

    Private Shared Sub AddNullableDateTime2(command As SqlCommand,
                                            name As String,
                                            value As DateTime?)
        command.Parameters.Add(name, SqlDbType.DateTime2).Value =
            If(value.HasValue, CObj(value.Value), DBNull.Value)
    End Sub

    ''' <summary>
    ''' Precision and scale are set per call: money-like values use scale 4 and quantities use
    ''' scale 3.
    ''' </summary>
    Private Shared Sub AddNullableDecimal(command As SqlCommand,
                                          name As String,
                                          value As Decimal?,
                                          precision As Byte,
                                          scale As Byte)
        With command.Parameters.Add(name, SqlDbType.Decimal)
            .Precision = precision
            .Scale = scale
            .Value = If(value.HasValue, CObj(value.Value), DBNull.Value)
        End With
    End Sub

    Private Shared Sub AddNullableTime(command As SqlCommand,
                                       name As String,
                                       value As TimeSpan?)
        command.Parameters.Add(name, SqlDbType.Time).Value =
            If(value.HasValue, CObj(value.Value), DBNull.Value)
    End Sub

    ''' <summary>
    ''' Trims the text, and returns Nothing for null, empty or whitespace input.
    ''' </summary>
    Private Shared Function NormalizeNullable(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then
            Return Nothing
        End If

        Return value.Trim()
    End Function

End Class
