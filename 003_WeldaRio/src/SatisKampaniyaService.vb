''' <summary>
''' Holds no instance state: each call either opens its own connection or works on the one the
''' caller passes in, so calls do not depend on one another.
''' </summary>
Public NotInheritable Class SatisKampaniyaService
    ''' <summary>
    ''' The two table type names below must match the column order built in CreateBasketTable and
    ''' CreateApplicationTable. A structured parameter is sent by position, so reordering columns on
    ''' either side mismatches the data.
    ''' </summary>
    Private Const HesablamaProcedure As String = "dbo.p_SatisKampaniya_SebetiHesabla"
    Private Const YaddaSaxlamaProcedure As String = "dbo.p_SatisKampaniya_TetbiqiYaddaSaxla"
    Private Const SebetTypeName As String = "dbo.SatisKampaniyaSebetSetriType"
    Private Const TetbiqTypeName As String = "dbo.SatisKampaniyaTetbiqSetriType"

    ''' <summary>
    ''' Checks whether any promotion is active, using a half-open window where the start is
    ''' inclusive and the end exclusive. For example, a promotion that ends at 18:00 is not active
    ''' when checked at 18:00.
    ''' </summary>
    Public Function AktivKampaniyaVar(connectionString As String, yoxlamaVaxti As Date) As Boolean
        If String.IsNullOrWhiteSpace(connectionString) Then
            Throw New ArgumentException("Verilənlər bazası bağlantısı boşdur.", NameOf(connectionString))
        End If

        Using connection As New Global.System.Data.SqlClient.SqlConnection(connectionString)
            connection.Open()
            Using existsCommand As New Global.System.Data.SqlClient.SqlCommand(
                "SELECT CASE WHEN OBJECT_ID(N'dbo.SatisKampaniyasi', N'U') IS NULL THEN 0 ELSE 1 END;",
                connection)
                ' If the promotions table does not exist, the method reports no active promotion
                ' instead of letting the second query fail on a missing object.
                If Convert.ToInt32(existsCommand.ExecuteScalar()) = 0 Then Return False
            End Using

            Using command As New Global.System.Data.SqlClient.SqlCommand(
                "SELECT CASE WHEN EXISTS (SELECT 1 FROM dbo.SatisKampaniyasi WHERE Veziyyet = 1 AND BaslamaVaxti <= @YoxlamaVaxti AND BitmeVaxti > @YoxlamaVaxti) THEN 1 ELSE 0 END;",
                connection)
                command.CommandTimeout = 10
                command.Parameters.Add("@YoxlamaVaxti", Global.System.Data.SqlDbType.DateTime2).Value = yoxlamaVaxti
                Return Convert.ToInt32(command.ExecuteScalar()) = 1
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs on the caller's open connection and transaction, so the saved promotion rows commit or
    ''' roll back together with the rest of the sale. The caller owns both objects and keeps them
    ''' alive until commit.
    ''' </summary>
    Public Sub TetbiqiYaddaSaxla(connection As Global.System.Data.SqlClient.SqlConnection,
                                   transaction As Global.System.Data.SqlClient.SqlTransaction,
                                   idempotencyKey As Guid,
                                   qaimeId As Integer,
                                   emeliyyatNovu As Byte,
                                   istifadeciId As Integer?,
                                   setirler As IReadOnlyCollection(Of SatisKampaniyaYaddaSaxlamaSetri))
        If connection Is Nothing Then Throw New ArgumentNullException(NameOf(connection))
        If transaction Is Nothing Then Throw New ArgumentNullException(NameOf(transaction))
        ' An all-empty GUID is rejected because the procedure receives this key as the identity of
        ' the save request.
        If idempotencyKey = Guid.Empty Then Throw New ArgumentException("Idempotency açarı boşdur.", NameOf(idempotencyKey))
        If qaimeId <= 0 Then Throw New ArgumentOutOfRangeException(NameOf(qaimeId))
        ' Only operation types 1 through 3 inclusive are accepted. Values 0 or 4 throw before any
        ' database work.
        If emeliyyatNovu < 1 OrElse emeliyyatNovu > 3 Then Throw New ArgumentOutOfRangeException(NameOf(emeliyyatNovu))
        ' A null or empty list is a no-op: the procedure is not called and nothing is written.
        If setirler Is Nothing OrElse setirler.Count = 0 Then Return

        Try
            Using command As New Global.System.Data.SqlClient.SqlCommand(YaddaSaxlamaProcedure, connection, transaction)
                command.CommandType = Global.System.Data.CommandType.StoredProcedure
                command.CommandTimeout = 15
                command.Parameters.Add("@IdempotencyKey", Global.System.Data.SqlDbType.UniqueIdentifier).Value = idempotencyKey
                command.Parameters.Add("@QaimeId", Global.System.Data.SqlDbType.Int).Value = qaimeId
                ' The channel is always sent as 1 from this service.
                command.Parameters.Add("@Kanal", Global.System.Data.SqlDbType.TinyInt).Value = 1
                command.Parameters.Add("@EmeliyyatNovu", Global.System.Data.SqlDbType.TinyInt).Value = emeliyyatNovu
                command.Parameters.Add("@IstifadeciId", Global.System.Data.SqlDbType.Int).Value =
                    If(istifadeciId.HasValue, CType(istifadeciId.Value, Object), DBNull.Value)

                Dim tableParameter = command.Parameters.Add("@Setirler", Global.System.Data.SqlDbType.Structured)
                tableParameter.TypeName = TetbiqTypeName
                tableParameter.Value = CreateApplicationTable(setirler)

                ' The result rows are read and discarded so the procedure's output is consumed
                ' inside the Try, where a limit error raised while it runs can still be caught.
                Using reader = command.ExecuteReader()
                    While reader.Read()
                    End While
                End Using
            End Using
        Catch ex As Global.System.Data.SqlClient.SqlException When IsQuantityLimitConflict(ex)
            Throw New SatisKampaniyaLimitDeyisdiException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the basket to the pricing procedure and joins each returned row back to its basket
    ''' line by SetirNo. The name, barcode, unit price and manual discount come from the caller's
    ''' line; quantities and promotion data come from the procedure. A null or empty basket returns
    ''' an empty result without touching the database.
    ''' </summary>
    Public Async Function HesablaAsync(connectionString As String,
                                       sebet As IReadOnlyCollection(Of SatisKampaniyaSebetSetri)) As Task(Of SatisKampaniyaHesabi)
        If String.IsNullOrWhiteSpace(connectionString) Then
            Throw New ArgumentException("Verilənlər bazası bağlantısı boşdur.", NameOf(connectionString))
        End If

        If sebet Is Nothing OrElse sebet.Count = 0 Then Return New SatisKampaniyaHesabi()
        ValidateBasket(sebet)
        ' ToDictionary cannot hit a duplicate key here because ValidateBasket has already rejected
        ' repeated line numbers.
        Dim basketByLineNo = sebet.ToDictionary(Function(setir) setir.SetirNo)
        Dim hesab As New SatisKampaniyaHesabi()

        Using connection As New Global.System.Data.SqlClient.SqlConnection(connectionString)
            Await connection.OpenAsync().ConfigureAwait(False)
            Using command As New Global.System.Data.SqlClient.SqlCommand(HesablamaProcedure, connection)
                command.CommandType = Global.System.Data.CommandType.StoredProcedure
                command.CommandTimeout = 15
                Dim tableParameter = command.Parameters.Add("@Setirler", Global.System.Data.SqlDbType.Structured)
                tableParameter.TypeName = SebetTypeName
                tableParameter.Value = CreateBasketTable(sebet)
                ' No pricing time is sent, so the procedure decides which moment it prices
                ' against.
                command.Parameters.Add("@HesablamaVaxti", Global.System.Data.SqlDbType.DateTime2).Value = DBNull.Value

                Using reader = Await command.ExecuteReaderAsync().ConfigureAwait(False)
                    While Await reader.ReadAsync().ConfigureAwait(False)
                        ' Result columns are read by ordinal: 0 line number, 1 product, 2
                        ' requested qty, 3 promotion qty, 4 normal-price qty, 5 base price, 6-9
                        ' promotion id/name/type/value, 10-12 limit/used/remaining, 13 promotion
                        ' unit price, 14 discount amount.
                        Dim lineNo = reader.GetInt32(0)
                        ' Throws KeyNotFoundException if the procedure returns a line number that
                        ' is not in the basket.
                        Dim basketLine As SatisKampaniyaSebetSetri = basketByLineNo(lineNo)
                        Dim kampaniyaId = If(reader.IsDBNull(6), CType(Nothing, Integer?), reader.GetInt32(6))
                        Dim endirimNovu = If(reader.IsDBNull(8), CType(Nothing, Byte?), reader.GetByte(8))
                        Dim endirimDeyeri = If(reader.IsDBNull(9), CType(Nothing, Decimal?), reader.GetDecimal(9))
                        Dim requestedQuantity = reader.GetDecimal(2)
                        Dim applied = reader.GetDecimal(3)
                        Dim manual = reader.GetDecimal(4)
                        Dim campaignUnitPrice = reader.GetDecimal(13)
                        ' The manual price applies the cashier's percent, clamped to 0-100. For
                        ' example, 12.50 with 10% gives 12.50 × 90 / 100 = 11.25, rounded to 4
                        ' places away from zero.
                        Dim manualUnitPrice = Math.Round(basketLine.VahidQiymet *
                                                       (100D - ClampPercent(basketLine.ElIleEndirimFaizi)) / 100D,
                                                       4, MidpointRounding.AwayFromZero)
                        ' The promotion wins only if one was returned, some quantity was applied,
                        ' and its unit price is strictly lower. With a manual price of 11.25, a
                        ' promotion price of 11.00 applies, but 11.25 does not.
                        Dim canApply = kampaniyaId.HasValue AndAlso applied > 0D AndAlso
                                       campaignUnitPrice < manualUnitPrice
                        Dim blockReason As String = Nothing
                        If Not canApply Then
                            ' The first reason means a promotion matched but the manual discount
                            ' is at least as good. The second covers no matched promotion or zero
                            ' applied quantity.
                            blockReason = If(kampaniyaId.HasValue AndAlso applied > 0D,
                                "Əl ilə verilən endirim kampaniyadan daha sərfəlidir.",
                                "Məhsul hədəfi, vaxt, minimum səbət/miqdar şərti uyğun deyil və ya məhsul limiti bitib.")
                        End If
                        Dim netLineAmount As Decimal
                        Dim lineDiscount As Decimal
                        If canApply Then
                            ' The amount mixes both prices, for example 11.00 × 2 promotion units
                            ' + 11.25 × 1 normal unit = 33.25.
                            netLineAmount = Math.Round(campaignUnitPrice * applied +
                                                       manualUnitPrice * manual, 4, MidpointRounding.AwayFromZero)
                            ' The discount amount is taken from the procedure as returned and is
                            ' not recomputed from the prices here.
                            lineDiscount = reader.GetDecimal(14)
                        Else
                            ' When blocked, the whole requested quantity moves to the manual price
                            ' and the discount becomes zero. For example, 3 × 11.25 = 33.75.
                            applied = 0D
                            manual = requestedQuantity
                            netLineAmount = Math.Round(manualUnitPrice * requestedQuantity, 4, MidpointRounding.AwayFromZero)
                            lineDiscount = 0D
                        End If

                        ' Promotion id, name and promotion unit price are kept even on blocked
                        ' lines, alongside the reason, so the line can show which promotion was
                        ' refused.
                        hesab.Setirler.Add(New SatisKampaniyaHesabSetri With {
                            .SetirNo = lineNo,
                            .MehsulId = reader.GetInt32(1),
                            .MehsulAdi = basketLine.MehsulAdi,
                            .Barkod = basketLine.Barkod,
                            .Miqdar = requestedQuantity,
                            .KampaniyaliMiqdar = applied,
                            .AdiQiymetleMiqdar = manual,
                            .EsasVahidQiymet = reader.GetDecimal(5),
                            .KampaniyaId = kampaniyaId,
                            .KampaniyaAdi = If(reader.IsDBNull(7), Nothing, reader.GetString(7)),
                            .EndirimNovu = endirimNovu,
                            .EndirimDeyeri = endirimDeyeri,
                            .MehsulUzreMiqdarLimiti = ReadNullableDecimal(reader, 10),
                            .EvvelIstifadeEdilmisMiqdar = ReadNullableDecimal(reader, 11),
                            .KampaniyadanSonraQalanMiqdar = ReadNullableDecimal(reader, 12),
                            .KampaniyaliVahidQiymet = campaignUnitPrice,
                            .EndirimMeblegi = lineDiscount,
                            .NetSetirMeblegi = netLineAmount,
                            .TetbiqOlunur = canApply,
                            .TetbiqOlunmamaSebebi = blockReason
                        })
                    End While
                End Using
            End Using
        End Using

        Return hesab
    End Function

    ''' <summary>
    ''' Stops at the first null line, non-positive line number, product or quantity, negative price,
    ''' or repeated line number. A zero price is allowed. The manual percent is not checked here;
    ''' ClampPercent bounds it instead.
    ''' </summary>
    Private Shared Sub ValidateBasket(sebet As IEnumerable(Of SatisKampaniyaSebetSetri))
        Dim seen As New HashSet(Of Integer)()
        For Each setir In sebet
            If setir Is Nothing OrElse setir.SetirNo <= 0 OrElse setir.MehsulId <= 0 OrElse
               setir.Miqdar <= 0D OrElse setir.VahidQiymet < 0D Then
                Throw New InvalidOperationException("Kampaniya üçün səbət sətrinin məlumatları düzgün deyil.")
            End If
            If Not seen.Add(setir.SetirNo) Then
                Throw New InvalidOperationException("Kampaniya səbətində təkrarlanan sətir nömrəsi var.")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only line number, product, quantity and unit price go to the database. The manual discount,
    ''' name and barcode stay local and are used only when building the result.
    ''' </summary>
    Private Shared Function CreateBasketTable(sebet As IEnumerable(Of SatisKampaniyaSebetSetri)) As Global.System.Data.DataTable
        Dim table As New Global.System.Data.DataTable()
        table.Columns.Add("SetirNo", GetType(Integer))
        table.Columns.Add("MehsulId", GetType(Integer))
        table.Columns.Add("Miqdar", GetType(Decimal))
        table.Columns.Add("VahidQiymet", GetType(Decimal))
        For Each setir In sebet
            table.Rows.Add(setir.SetirNo, setir.MehsulId, setir.Miqdar, setir.VahidQiymet)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Missing MalHereketId and OriginalTetbiqId values become DBNull. Name and barcode are trimmed
    ''' and cut to 200 and 100 characters by DbText.
    ''' </summary>
    Private Shared Function CreateApplicationTable(setirler As IEnumerable(Of SatisKampaniyaYaddaSaxlamaSetri)) As Global.System.Data.DataTable
        Dim table As New Global.System.Data.DataTable()
        table.Columns.Add("SetirNo", GetType(Integer))
        table.Columns.Add("MalHereketId", GetType(Integer))
        table.Columns.Add("KampaniyaId", GetType(Integer))
        table.Columns.Add("MehsulId", GetType(Integer))
        table.Columns.Add("MehsulAdi", GetType(String))
        table.Columns.Add("Barkod", GetType(String))
        table.Columns.Add("Miqdar", GetType(Decimal))
        table.Columns.Add("EsasVahidQiymet", GetType(Decimal))
        table.Columns.Add("KampaniyaliVahidQiymet", GetType(Decimal))
        table.Columns.Add("EndirimMeblegi", GetType(Decimal))
        table.Columns.Add("OriginalTetbiqId", GetType(Long))

        For Each setir In setirler
            table.Rows.Add(
                setir.SetirNo,
                If(setir.MalHereketId.HasValue, CType(setir.MalHereketId.Value, Object), DBNull.Value),
                setir.KampaniyaId,
                setir.MehsulId,
                DbText(setir.MehsulAdi, 200),
                DbText(setir.Barkod, 100),
                setir.Miqdar,
                setir.EsasVahidQiymet,
                setir.KampaniyaliVahidQiymet,
                setir.EndirimMeblegi,
                If(setir.OriginalTetbiqId.HasValue, CType(setir.OriginalTetbiqId.Value, Object), DBNull.Value))
        Next
        Return table
    End Function

    ''' <summary>
    ''' Bounds the value to the range 0-100: 150 becomes 100, giving a price of zero, and -5 becomes
    ''' 0, giving the full price.
    ''' </summary>
    Private Shared Function ClampPercent(value As Decimal) As Decimal
        Return Math.Max(0D, Math.Min(100D, value))
    End Function

    Private Shared Function ReadNullableDecimal(reader As Global.System.Data.SqlClient.SqlDataReader, ordinal As Integer) As Decimal?
        If reader.IsDBNull(ordinal) Then Return Nothing
        Return reader.GetDecimal(ordinal)
    End Function

    ''' <summary>
    ''' Detects the limit conflict by text only, matching either the ASCII or the Azerbaijani
    ''' spelling regardless of case. If the procedure's message wording changes, these errors are no
    ''' longer translated.
    ''' </summary>
    Private Shared Function IsQuantityLimitConflict(ex As Global.System.Data.SqlClient.SqlException) As Boolean
        If ex Is Nothing Then Return False
        Return ex.Message.IndexOf("Mehsul uzre kampaniya miqdar limiti", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
               ex.Message.IndexOf("Məhsul üzrə kampaniya miqdar limiti", StringComparison.OrdinalIgnoreCase) >= 0
    End Function

    ''' <summary>
    ''' Null or whitespace-only text becomes DBNull. Other text is trimmed first and then truncated,
    ''' so "  ABC  " with a limit of 2 becomes "AB".
    ''' </summary>
    Private Shared Function DbText(value As String, maxLength As Integer) As Object
        Dim text = If(value, "").Trim()
        If text = "" Then Return DBNull.Value
        If text.Length > maxLength Then text = text.Substring(0, maxLength)
        Return text
    End Function
End Class
