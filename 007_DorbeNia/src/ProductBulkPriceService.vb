Option Strict On
Option Explicit On

Imports System.Data.SqlClient

''' <summary>
''' Builds and runs parameterized T-SQL that changes sale price or VAT columns on many dbo.mehsul
''' rows at once. BuildOperationPlan turns the chosen operation into SQL fragments: value
''' expressions, change and invalid predicates, update assignments and preview columns.
''' BuildScopeCte wraps those fragments in an OperationScope CTE that BuildWhereClause filters.
''' Preview returns a summary and a capped sample in one round trip, while Apply repeats the summary
''' inside a serializable transaction, refuses empty, invalid or no-op runs, updates, and commits
''' only if the updated count equals the counted changes. Request values reach SQL only as
''' parameters from AddRequestParameters, which every scope or update command must receive.
''' </summary>
Friend NotInheritable Class ProductBulkPriceService
    ''' <summary>
    ''' Set on every command that runs the scope CTE or the update; the lookup queries keep the
    ''' SqlCommand default.
    ''' </summary>
    Private Const CommandTimeoutSeconds As Integer = 180
    ''' <summary>
    ''' Limits only the sample table; the summary still aggregates over every matched row, so counts
    ''' and averages are never truncated to this sample.
    ''' </summary>
    Private Const PreviewRowLimit As Integer = 300

    Public Function GetOperationOptions() As List(Of ProductBulkPriceOperationOption)
        Return New List(Of ProductBulkPriceOperationOption) From {
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.IncreaseSaleByPercent,
                .Name = "Satış qiymətini faizlə artır",
                .ValueCaption = "Artım faizi",
                .Description = "Mövcud satış qiymətinin üzərinə göstərilən faiz əlavə ediləcək."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.DecreaseSaleByPercent,
                .Name = "Satış qiymətini faizlə azalt",
                .ValueCaption = "Azalma faizi",
                .Description = "Mövcud satış qiymətindən göstərilən faiz çıxılacaq."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.IncreaseSaleByAmount,
                .Name = "Satış qiymətini məbləğlə artır",
                .ValueCaption = "Artım məbləği (AZN)",
                .Description = "Hər uyğun məhsulun satış qiymətinə eyni məbləğ əlavə ediləcək."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.DecreaseSaleByAmount,
                .Name = "Satış qiymətini məbləğlə azalt",
                .ValueCaption = "Azalma məbləği (AZN)",
                .Description = "Hər uyğun məhsulun satış qiymətindən eyni məbləğ çıxılacaq."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.SetSaleFromPurchasePercent,
                .Name = "Alış qiyməti + faiz → satış qiyməti",
                .ValueCaption = "Alış üzərinə faiz",
                .Description = "Satış qiyməti alış qiymətinin üzərinə göstərilən faiz əlavə olunaraq yenidən hesablanacaq."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.SetVatValue,
                .Name = "ƏDV dəyərini təyin et",
                .ValueCaption = "Yeni ƏDV",
                .Description = "Uyğun məhsulların ƏDV dəyəri göstərilən rəqəmlə əvəz ediləcək."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.SetVatRate,
                .Name = "ƏDV dərəcəsini təyin et",
                .ValueCaption = "ƏDV dərəcəsi",
                .Description = "Uyğun məhsulların ƏDV dərəcəsi göstərilən rəqəmlə əvəz ediləcək."
            },
            New ProductBulkPriceOperationOption With {
                .Operation = ProductBulkPriceOperation.SetVatAndRate,
                .Name = "ƏDV və dərəcəni birlikdə təyin et",
                .ValueCaption = "Yeni ƏDV",
                .SecondaryValueCaption = "ƏDV dərəcəsi",
                .UsesSecondaryValue = True,
                .Description = "ƏDV və ƏDV dərəcəsi eyni əməliyyatda birlikdə yenilənəcək. Məsələn: ƏDV 2, dərəcə 6."
            }
        }
    End Function

    Public Function GetGroups() As List(Of ProductBulkLookupItem)
        Return LoadLookup(
            "SELECT id, qrubad FROM dbo.mehsulqrub ORDER BY qrubad;",
            "qrubad")
    End Function

    Public Function GetCategories() As List(Of ProductBulkLookupItem)
        Return LoadLookup(
            "SELECT id, kateqoriyad FROM dbo.mehsulkateqroiya ORDER BY kateqoriyad;",
            "kateqoriyad")
    End Function

    Public Function GetUnits() As List(Of ProductBulkLookupItem)
        Return LoadLookup(
            "SELECT id, olcu FROM dbo.mehsulolcu ORDER BY olcu;",
            "olcu")
    End Function

    ''' <summary>
    ''' Read-only: nothing is locked or written, so the figures can differ from what Apply later
    ''' finds, which is why Apply recomputes them itself.
    ''' </summary>
    Public Function Preview(request As ProductBulkPriceRequest) As ProductBulkPricePreview
        ValidateRequest(request)

        Dim plan = BuildOperationPlan(request.Operation)
        ' A CTE lives for one statement only, so the same text is prefixed to both queries below;
        ' its leading semicolon keeps WITH valid when it follows the summary statement in the same
        ' batch.
        Dim scopeCte = BuildScopeCte(plan)

        ' With no matching rows SUM and AVG yield NULL, so ISNULL turns every figure into 0 while
        ' MatchedCount is 0; Deyisib and Etibarsiz are 0/1 flags, so their sums are row counts.
        Dim summarySql =
            scopeCte & Environment.NewLine &
            "SELECT" & Environment.NewLine &
            "    COUNT(1) AS MatchedCount," & Environment.NewLine &
            "    ISNULL(SUM(Deyisib), 0) AS ChangedCount," & Environment.NewLine &
            "    ISNULL(SUM(Etibarsiz), 0) AS InvalidPriceCount," & Environment.NewLine &
            "    ISNULL(AVG(IndikiDeyer), 0) AS CurrentAverage," & Environment.NewLine &
            "    ISNULL(AVG(YeniDeyer), 0) AS NewAverage," & Environment.NewLine &
            "    ISNULL(SUM(YeniDeyer - IndikiDeyer), 0) AS TotalDifference," & Environment.NewLine &
            "    ISNULL(AVG(IndikiIkinciDeyer), 0) AS CurrentSecondaryAverage," & Environment.NewLine &
            "    ISNULL(AVG(YeniIkinciDeyer), 0) AS NewSecondaryAverage," & Environment.NewLine &
            "    ISNULL(SUM(YeniIkinciDeyer - IndikiIkinciDeyer), 0) AS SecondaryDifference" & Environment.NewLine &
            "FROM OperationScope;"

        ' Changed rows sort first (Deyisib 1 maps to 0), then by name and id, so the capped sample
        ' shows rows that will change before unchanged ones and ties order the same each run.
        Dim sampleSql =
            scopeCte & Environment.NewLine &
            "SELECT TOP (" & PreviewRowLimit.ToString() & ")" & Environment.NewLine &
            "    Id," & Environment.NewLine &
            "    Mehsul AS [Məhsul]," & Environment.NewLine &
            "    Barkod AS [Barkod]," & Environment.NewLine &
            "    Qrup AS [Qrup]," & Environment.NewLine &
            "    Kateqoriya AS [Kateqoriya]," & Environment.NewLine &
            "    Olcu AS [Ölçü]," & Environment.NewLine &
            "    " & plan.PreviewProjection & Environment.NewLine &
            "FROM OperationScope" & Environment.NewLine &
            "ORDER BY CASE WHEN Deyisib = 1 THEN 0 ELSE 1 END, Mehsul, Id;"

        ' The connection is not opened here because SqlDataAdapter.Fill opens and closes a closed
        ' connection itself.
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            ' Both statements go in one batch, so one set of parameters serves both and Fill
            ' returns the summary as Tables(0) and the sample as Tables(1).
            Using command As New SqlCommand(summarySql & Environment.NewLine & sampleSql, connection)
                command.CommandTimeout = CommandTimeoutSeconds
                AddRequestParameters(command, request)

                Dim result As New DataSet()
                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(result)
                End Using

                ' An aggregate without GROUP BY always returns one row, so a missing table or row
                ' means the batch did not produce the expected result sets.
                If result.Tables.Count < 2 OrElse result.Tables(0).Rows.Count = 0 Then
                    Throw New InvalidOperationException("Qiymət önizləməsi hazırlanmadı.")
                End If

                Dim row = result.Tables(0).Rows(0)
                Return New ProductBulkPricePreview With {
                    .MatchedCount = ToInteger(row("MatchedCount")),
                    .ChangedCount = ToInteger(row("ChangedCount")),
                    .InvalidPriceCount = ToInteger(row("InvalidPriceCount")),
                    .CurrentAverage = ToDecimal(row("CurrentAverage")),
                    .NewAverage = ToDecimal(row("NewAverage")),
                    .TotalDifference = ToDecimal(row("TotalDifference")),
                    .HasSecondaryValue = plan.HasSecondaryValue,
                    .CurrentSecondaryAverage = ToDecimal(row("CurrentSecondaryAverage")),
                    .NewSecondaryAverage = ToDecimal(row("NewSecondaryAverage")),
                    .SecondaryDifference = ToDecimal(row("SecondaryDifference")),
                    .SampleRows = result.Tables(1)
                }
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Recomputes everything from the request instead of trusting an earlier Preview result, so a
    ''' stale preview cannot drive the update.
    ''' </summary>
    Public Function Apply(request As ProductBulkPriceRequest) As ProductBulkPriceApplyResult
        ValidateRequest(request)
        Dim plan = BuildOperationPlan(request.Operation)

        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()
            ' Runs on the same open connection the update uses, so whatever it sets there is in
            ' place before the transaction starts.
            AuditSessionContext.SetForOpenConnection(connection)
            ' Under Serializable the range locks taken by the summary scan are held until commit,
            ' so other sessions cannot change or insert matching rows between the count and the
            ' UPDATE.
            Using transaction = connection.BeginTransaction(IsolationLevel.Serializable)
                Try
                    ' The reader inside is disposed before the UPDATE command runs, which matters
                    ' because one connection cannot run a second command while a reader is open
                    ' unless MARS is on.
                    Dim preview = PreviewInsideTransaction(connection, transaction, request, plan)
                    ' Checks run in this order: nothing matched, then any invalid result, then
                    ' nothing to change; each throw reaches the Catch and rolls back.
                    If preview.MatchedCount = 0 Then
                        Throw New InvalidOperationException("Seçilmiş şərtlərə uyğun məhsul tapılmadı.")
                    End If

                    ' A single invalid row blocks the whole run; for example, DecreaseSaleByAmount
                    ' of 5 on a price of 3.00 gives -2.00, so nothing is updated even if every
                    ' other row is fine.
                    If preview.InvalidPriceCount > 0 Then
                        Throw New InvalidOperationException(preview.InvalidPriceCount.ToString() & " məhsulda yeni dəyər etibarsız alınır. Dəyəri və ya filtrləri dəyişib yenidən önizləyin.")
                    End If

                    If preview.ChangedCount = 0 Then
                        Throw New InvalidOperationException("Seçilmiş əməliyyat heç bir məhsulun qiymətini dəyişmir.")
                    End If

                    ' Uses the same WHERE text as the CTE plus ChangePredicate, so only rows
                    ' counted in Deyisib are touched. OUTPUT INTO the table variable records each
                    ' updated id, and the final SELECT counts them. The fragments rely on the
                    ' alias m, which matches the CTE's alias.
                    Dim applySql =
                        "DECLARE @ChangedProducts TABLE (Id int NOT NULL PRIMARY KEY); " &
                        "UPDATE m SET " & plan.UpdateAssignments & " " &
                        "OUTPUT inserted.id INTO @ChangedProducts(Id) " &
                        "FROM dbo.mehsul AS m " &
                        BuildWhereClause() & " AND (" & plan.ChangePredicate & "); " &
                        "SELECT COUNT(1) FROM @ChangedProducts;"

                    Dim affectedRows As Integer
                    Using command As New SqlCommand(applySql, connection, transaction)
                        command.CommandTimeout = CommandTimeoutSeconds
                        AddRequestParameters(command, request)
                        ' The UPDATE sends its output into the table variable rather than to the
                        ' client, so the first result set, and thus the scalar, is the COUNT.
                        affectedRows = Convert.ToInt32(command.ExecuteScalar())
                    End Using

                    ' A mismatch means the updated rows differ from what was counted moments
                    ' earlier; the throw reaches the Catch, which undoes the update.
                    If affectedRows <> preview.ChangedCount Then
                        Throw New DBConcurrencyException("Önizləmə ilə tətbiq olunan məhsul sayı uyğun gəlmədi. Əməliyyat geri qaytarıldı; yenidən önizləyin.")
                    End If

                    ' AppliedAt is the local clock after commit, not a database time.
                    transaction.Commit()
                    Return New ProductBulkPriceApplyResult With {
                        .AffectedRows = affectedRows,
                        .AppliedAt = Date.Now
                    }
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs the same summary as Preview, without the sample, on the caller's transaction. SqlClient
    ''' requires commands on a connection with a pending local transaction to carry that
    ''' transaction, so it is passed to the command.
    ''' </summary>
    Private Function PreviewInsideTransaction(
        connection As SqlConnection,
        transaction As SqlTransaction,
        request As ProductBulkPriceRequest,
        plan As ProductBulkOperationPlan) As ProductBulkPricePreview

        ' Column names must stay identical to Preview's summary because both results are read by
        ' the same names.
        Dim summarySql =
            BuildScopeCte(plan) & Environment.NewLine &
            "SELECT " &
            "COUNT(1) AS MatchedCount, " &
            "ISNULL(SUM(Deyisib), 0) AS ChangedCount, " &
            "ISNULL(SUM(Etibarsiz), 0) AS InvalidPriceCount, " &
            "ISNULL(AVG(IndikiDeyer), 0) AS CurrentAverage, " &
            "ISNULL(AVG(YeniDeyer), 0) AS NewAverage, " &
            "ISNULL(SUM(YeniDeyer - IndikiDeyer), 0) AS TotalDifference, " &
            "ISNULL(AVG(IndikiIkinciDeyer), 0) AS CurrentSecondaryAverage, " &
            "ISNULL(AVG(YeniIkinciDeyer), 0) AS NewSecondaryAverage, " &
            "ISNULL(SUM(YeniIkinciDeyer - IndikiIkinciDeyer), 0) AS SecondaryDifference " &
            "FROM OperationScope;"

        Using command As New SqlCommand(summarySql, connection, transaction)
            command.CommandTimeout = CommandTimeoutSeconds
            AddRequestParameters(command, request)

            Using reader = command.ExecuteReader()
                ' The aggregate always yields one row, so this guards only against an unexpected
                ' empty result.
                If Not reader.Read() Then
                    Throw New InvalidOperationException("Tətbiqdən əvvəl qiymətlər yoxlanıla bilmədi.")
                End If

                Return New ProductBulkPricePreview With {
                    .MatchedCount = ToInteger(reader("MatchedCount")),
                    .ChangedCount = ToInteger(reader("ChangedCount")),
                    .InvalidPriceCount = ToInteger(reader("InvalidPriceCount")),
                    .CurrentAverage = ToDecimal(reader("CurrentAverage")),
                    .NewAverage = ToDecimal(reader("NewAverage")),
                    .TotalDifference = ToDecimal(reader("TotalDifference")),
                    .HasSecondaryValue = plan.HasSecondaryValue,
                    .CurrentSecondaryAverage = ToDecimal(reader("CurrentSecondaryAverage")),
                    .NewSecondaryAverage = ToDecimal(reader("NewSecondaryAverage")),
                    .SecondaryDifference = ToDecimal(reader("SecondaryDifference"))
                }
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The query must return an int-convertible column named id and the column given by nameColumn;
    ''' a NULL id makes Convert.ToInt32 throw, and a NULL name becomes an empty string.
    ''' </summary>
    Private Function LoadLookup(sql As String, nameColumn As String) As List(Of ProductBulkLookupItem)
        ' The first item has Id Nothing; passed back as a filter id, NullableValue turns it into
        ' DBNull and BuildWhereClause skips that filter.
        Dim result As New List(Of ProductBulkLookupItem) From {
            New ProductBulkLookupItem With {
                .Id = Nothing,
                .Name = "Hamısı"
            }
        }

        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlCommand(sql, connection)
                ' Opened explicitly because ExecuteReader, unlike SqlDataAdapter.Fill, needs an
                ' open connection.
                connection.Open()
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        result.Add(New ProductBulkLookupItem With {
                            .Id = Convert.ToInt32(reader("id")),
                            .Name = Convert.ToString(reader(nameColumn)).Trim()
                        })
                    End While
                End Using
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Yields one row per matching product with display columns, the plan's current and new values,
    ''' and the 0/1 flags Deyisib and Etibarsiz. LEFT JOINs keep products with no group, category or
    ''' unit, showing empty names, and filtering uses only ids. Plan fragments are inlined as text
    ''' from BuildOperationPlan, while request values arrive only as parameters.
    ''' </summary>
    Private Shared Function BuildScopeCte(plan As ProductBulkOperationPlan) As String
        Return ";WITH OperationScope AS (" &
               "SELECT " &
               "m.id AS Id, " &
               "ISNULL(m.mehsul, '') AS Mehsul, " &
               "ISNULL(m.barkod, '') AS Barkod, " &
               "ISNULL(g.qrubad, '') AS Qrup, " &
               "ISNULL(k.kateqoriyad, '') AS Kateqoriya, " &
               "ISNULL(o.olcu, '') AS Olcu, " &
               "CONVERT(decimal(18, 2), ISNULL(m.aqiymet, 0)) AS AlisQiymeti, " &
               plan.CurrentExpression & " AS IndikiDeyer, " &
               plan.NewExpression & " AS YeniDeyer, " &
               plan.SecondaryCurrentExpression & " AS IndikiIkinciDeyer, " &
               plan.SecondaryNewExpression & " AS YeniIkinciDeyer, " &
               "CASE WHEN " & plan.ChangePredicate & " THEN 1 ELSE 0 END AS Deyisib, " &
               "CASE WHEN " & plan.InvalidPredicate & " THEN 1 ELSE 0 END AS Etibarsiz " &
               "FROM dbo.mehsul AS m " &
               "LEFT JOIN dbo.mehsulqrub AS g ON g.id = m.idqrub " &
               "LEFT JOIN dbo.mehsulkateqroiya AS k ON k.id = m.idkateqoriya " &
               "LEFT JOIN dbo.mehsulolcu AS o ON o.id = m.idolcu " &
               BuildWhereClause() &
               ") "
    End Function

    Private Shared Function BuildWhereClause() As String
        Return "WHERE (@ActiveOnly = 0 OR ISNULL(m.aktiv, 1) = 1) " &
               "AND (@GroupId IS NULL OR m.idqrub = @GroupId) " &
               "AND (@CategoryId IS NULL OR m.idkateqoriya = @CategoryId) " &
               "AND (@UnitId IS NULL OR m.idolcu = @UnitId)"
    End Function

    ''' <summary>
    ''' Every value is cast to decimal(18, 2) on both sides of each comparison, so a price that
    ''' rounds back to itself is not counted as changed. For example, 0.5% on 0.99 gives 0.99495,
    ''' which rounds to 0.99, so Deyisib is 0 and the row is not updated.
    ''' </summary>
    Private Shared Function BuildOperationPlan(operation As ProductBulkPriceOperation) As ProductBulkOperationPlan
        Select Case operation
            Case ProductBulkPriceOperation.IncreaseSaleByPercent
                ' Example: 10% on 19.99 gives 19.99 × 1.1 = 21.989, which rounds to 21.99. A NULL
                ' m.sqiymet is read as 0.00, stays 0.00, and so fails ChangePredicate and is left
                ' NULL.
                Dim expression = "CONVERT(decimal(18, 2), ROUND(ISNULL(m.sqiymet, 0) * (1 + (@Value / 100.0)), 2))"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.sqiymet = " & expression,
                    .PreviewProjection = "AlisQiymeti AS [Alış qiyməti], IndikiDeyer AS [İndiki satış], YeniDeyer AS [Yeni satış], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.DecreaseSaleByPercent
                ' ValidateRequest caps the percent at 100, so 100% sets the price to 0.00; for
                ' example, 15% off 40.00 gives 34.00.
                Dim expression = "CONVERT(decimal(18, 2), ROUND(ISNULL(m.sqiymet, 0) * (1 - (@Value / 100.0)), 2))"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.sqiymet = " & expression,
                    .PreviewProjection = "AlisQiymeti AS [Alış qiyməti], IndikiDeyer AS [İndiki satış], YeniDeyer AS [Yeni satış], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.IncreaseSaleByAmount
                ' Example: adding 2.50 to 10.00 gives 12.50. Validation rejects zero and negative
                ' amounts, so every non-NULL price changes, and a NULL price becomes 2.50 as well.
                Dim expression = "CONVERT(decimal(18, 2), ROUND(ISNULL(m.sqiymet, 0) + @Value, 2))"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.sqiymet = " & expression,
                    .PreviewProjection = "AlisQiymeti AS [Alış qiyməti], IndikiDeyer AS [İndiki satış], YeniDeyer AS [Yeni satış], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.DecreaseSaleByAmount
                ' Goes negative when the amount exceeds the price, for example 3.00 - 5 = -2.00.
                ' That row sets Etibarsiz, and Apply then refuses the whole run.
                Dim expression = "CONVERT(decimal(18, 2), ROUND(ISNULL(m.sqiymet, 0) - @Value, 2))"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.sqiymet = " & expression,
                    .PreviewProjection = "AlisQiymeti AS [Alış qiyməti], IndikiDeyer AS [İndiki satış], YeniDeyer AS [Yeni satış], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.SetSaleFromPurchasePercent
                ' Reads m.aqiymet but compares with and writes m.sqiymet. For example, m.aqiymet
                ' 10.00 at 25% gives 12.50, and a row already at 12.50 is left alone. A NULL
                ' m.aqiymet counts as 0.00, so such a row's sale price becomes 0.00.
                Dim expression = "CONVERT(decimal(18, 2), ROUND(ISNULL(m.aqiymet, 0) * (1 + (@Value / 100.0)), 2))"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.sqiymet, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.sqiymet = " & expression,
                    .PreviewProjection = "AlisQiymeti AS [Alış qiyməti], IndikiDeyer AS [İndiki satış], YeniDeyer AS [Yeni satış], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.SetVatValue
                ' A NULL m.edv is compared as 0.00, so setting 0 leaves NULL rows unchanged and
                ' untouched by the UPDATE.
                Dim expression = "CONVERT(decimal(18, 2), @Value)"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.edv, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.edv, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.edv = @Value",
                    .PreviewProjection = "IndikiDeyer AS [İndiki ƏDV], YeniDeyer AS [Yeni ƏDV], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.SetVatRate
                ' Same scheme as SetVatValue but on m.edvderece; a NULL rate compares as 0.00.
                Dim expression = "CONVERT(decimal(18, 2), @Value)"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.edvderece, 0))",
                    .NewExpression = expression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), 0)",
                    .SecondaryNewExpression = "CONVERT(decimal(18, 2), 0)",
                    .ChangePredicate = expression & " <> CONVERT(decimal(18, 2), ISNULL(m.edvderece, 0))",
                    .InvalidPredicate = expression & " < 0",
                    .UpdateAssignments = "m.edvderece = @Value",
                    .PreviewProjection = "IndikiDeyer AS [İndiki ƏDV dərəcəsi], YeniDeyer AS [Yeni ƏDV dərəcəsi], (YeniDeyer - IndikiDeyer) AS [Fərq]"
                }

            Case ProductBulkPriceOperation.SetVatAndRate
                ' A row counts as changed if either column differs, and then both columns are
                ' overwritten. HasSecondaryValue lets the preview report the second pair, while
                ' the other plans use a constant 0, so their secondary aggregates are always 0.
                Dim vatExpression = "CONVERT(decimal(18, 2), @Value)"
                Dim rateExpression = "CONVERT(decimal(18, 2), @SecondaryValue)"
                Return New ProductBulkOperationPlan With {
                    .CurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.edv, 0))",
                    .NewExpression = vatExpression,
                    .SecondaryCurrentExpression = "CONVERT(decimal(18, 2), ISNULL(m.edvderece, 0))",
                    .SecondaryNewExpression = rateExpression,
                    .HasSecondaryValue = True,
                    .ChangePredicate = "(" & vatExpression & " <> CONVERT(decimal(18, 2), ISNULL(m.edv, 0)) OR " &
                                       rateExpression & " <> CONVERT(decimal(18, 2), ISNULL(m.edvderece, 0)))",
                    .InvalidPredicate = "(" & vatExpression & " < 0 OR " & rateExpression & " < 0)",
                    .UpdateAssignments = "m.edv = @Value, m.edvderece = @SecondaryValue",
                    .PreviewProjection = "IndikiDeyer AS [İndiki ƏDV], YeniDeyer AS [Yeni ƏDV], IndikiIkinciDeyer AS [İndiki ƏDV dərəcəsi], YeniIkinciDeyer AS [Yeni ƏDV dərəcəsi]"
                }

            ' Catches enum values that have no plan here; ValidateRequest does not reject them, so
            ' this is where they fail.
            Case Else
                Throw New InvalidOperationException("Seçilmiş toplu əməliyyat dəstəklənmir.")
        End Select
    End Function

    Private Shared Sub AddRequestParameters(command As SqlCommand, request As ProductBulkPriceRequest)
        command.Parameters.Add("@Value", SqlDbType.Decimal).Value = request.Value
        command.Parameters("@Value").Precision = 18
        command.Parameters("@Value").Scale = 4

        command.Parameters.Add("@SecondaryValue", SqlDbType.Decimal).Value = If(request.SecondaryValue, CDec(0))
        command.Parameters("@SecondaryValue").Precision = 18
        command.Parameters("@SecondaryValue").Scale = 4

        command.Parameters.Add("@ActiveOnly", SqlDbType.Bit).Value = request.ActiveOnly
        command.Parameters.Add("@GroupId", SqlDbType.Int).Value = NullableValue(request.GroupId)
        command.Parameters.Add("@CategoryId", SqlDbType.Int).Value = NullableValue(request.CategoryId)
        command.Parameters.Add("@UnitId", SqlDbType.Int).Value = NullableValue(request.UnitId)
    End Sub

    Private Shared Function NullableValue(value As Integer?) As Object
        Return If(value.HasValue, CObj(value.Value), DBNull.Value)
    End Function

    ''' <summary>
    ''' A negative value is always rejected. Zero is rejected only for the four sale adjustments, so
    ''' SetSaleFromPurchasePercent with 0 copies m.aqiymet into m.sqiymet. The decrease percent must
    ''' be at most 100, and VAT operations allow a primary value up to 100. SetVatAndRate also needs
    ''' a secondary value in 0–100, and other operations ignore the secondary value.
    ''' </summary>
    Private Shared Sub ValidateRequest(request As ProductBulkPriceRequest)
        If request Is Nothing Then
            Throw New ArgumentNullException(NameOf(request))
        End If

        If request.Value < 0D Then
            Throw New InvalidOperationException("Faiz və ya məbləğ mənfi ola bilməz.")
        End If

        Select Case request.Operation
            Case ProductBulkPriceOperation.IncreaseSaleByPercent,
                 ProductBulkPriceOperation.DecreaseSaleByPercent,
                 ProductBulkPriceOperation.IncreaseSaleByAmount,
                 ProductBulkPriceOperation.DecreaseSaleByAmount
                If request.Value = 0D Then
                    Throw New InvalidOperationException("Dəyişiklik dəyəri sıfırdan böyük olmalıdır.")
                End If
        End Select

        If request.Operation = ProductBulkPriceOperation.DecreaseSaleByPercent AndAlso request.Value > 100D Then
            Throw New InvalidOperationException("Faizlə azalma 100%-dən böyük ola bilməz.")
        End If

        If request.Operation = ProductBulkPriceOperation.SetVatValue OrElse
           request.Operation = ProductBulkPriceOperation.SetVatRate OrElse
           request.Operation = ProductBulkPriceOperation.SetVatAndRate Then
            If request.Value > 100D Then
                Throw New InvalidOperationException("ƏDV və ya ƏDV dərəcəsi 100-dən böyük ola bilməz.")
            End If
        End If

        If request.Operation = ProductBulkPriceOperation.SetVatAndRate Then
            If Not request.SecondaryValue.HasValue Then
                Throw New InvalidOperationException("ƏDV dərəcəsini daxil edin.")
            End If

            If request.SecondaryValue.Value < 0D OrElse request.SecondaryValue.Value > 100D Then
                Throw New InvalidOperationException("ƏDV dərəcəsi 0–100 aralığında olmalıdır.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The summary columns are already ISNULL-wrapped, so the NULL branch is a fallback; Convert
    ''' handles whatever boxed numeric type the reader returns.
    ''' </summary>
    Private Shared Function ToInteger(value As Object) As Integer
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return 0
        End If
        Return Convert.ToInt32(value)
    End Function

    ''' <summary>
    ''' Same fallback for decimal values, such as AVG results over decimal(18, 2) columns.
    ''' </summary>
    Private Shared Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return 0D
        End If
        Return Convert.ToDecimal(value)
    End Function
End Class
