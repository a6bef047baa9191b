Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Linq

''' <summary>
''' Builds report tables from SELECT queries over the store database: stock balances bucketed by
''' product group or by supplier with per-product drill-down, a supplier settlement report, and
''' group sales with returns. Every public Shared function opens its own SqlConnection, and the
''' supplier-based reports first call ResolveSupplierColumn on that connection to find which
''' supplier column dbo.mehsul has, then splice it into SQL templates. Balance filters and bucket
''' expressions become SQL text, while ids, dates and flags go in as SqlParameters, and FillTable
''' runs every query into a named DataTable. The summary and drill-down queries share the same
''' bucket expressions, so an id read from a summary row selects exactly that row's products in the
''' matching Mehsullari call. The payment report is then post-processed by AddPaymentExplanations,
''' which adds the Status and HesabIzahi text columns.
''' </summary>
Public NotInheritable Class MagazaHesabatDataService

    ''' <summary>
    ''' The private constructor keeps the class from being instantiated, since every member is
    ''' Shared.
    ''' </summary>
    Private Sub New()
    End Sub

#Region "Store reports"

    ''' <summary>
    ''' The supplier pick list is the unfiltered supplier summary, so each entry already carries its
    ''' product count and stock totals, and it includes the 0 bucket for products with no usable
    ''' supplier.
    ''' </summary>
    Public Shared Function TedarukcuQaliqSecimleri() As DataTable
        Return LoadQaliqXulasesi(qrupaGore:=False, filter:=QaliqFilteri.Hamisi)
    End Function

    Public Shared Function TedarukcuQaliqXulasesi(filter As QaliqFilteri) As DataTable
        Return LoadQaliqXulasesi(qrupaGore:=False, filter:=filter)
    End Function

    ''' <summary>
    ''' tedarukcuId should come from the TedarukcuId column of a supplier summary row; passing 0
    ''' lists the products whose supplier value is null, zero, one or negative.
    ''' </summary>
    Public Shared Function TedarukcuQaliqMehsullari(tedarukcuId As Integer, filter As QaliqFilteri) As DataTable
        Return LoadQaliqMehsullari(qrupaGore:=False, dimensionIdValue:=tedarukcuId, filter:=filter)
    End Function

    ''' <summary>
    ''' The group pick list is the unfiltered group summary, including bucket 0 for products with no
    ''' group.
    ''' </summary>
    Public Shared Function QrupQaliqSecimleri() As DataTable
        Return LoadQaliqXulasesi(qrupaGore:=True, filter:=QaliqFilteri.Hamisi)
    End Function

    ''' <summary>
    ''' Lists every group bucket with its product count, regardless of stock balance, without the
    ''' stock value columns of QrupQaliqSecimleri.
    ''' </summary>
    Public Shared Function QrupSecimleri() As DataTable
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()
            ' The CASE expressions must match the ones in LoadQaliqXulasesi and
            ' LoadQaliqMehsullari character for character in meaning, so that QrupId 0 here means
            ' the same unassigned bucket there. GROUP BY repeats the full expressions because SQL
            ' Server cannot group by a SELECT alias.
            Const sql As String = "
SELECT
    CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN me.idqrub ELSE 0 END AS QrupId,
    CASE WHEN ISNULL(me.idqrub, 0) > 0
         THEN COALESCE(NULLIF(mq.qrubad, N''), N'(Adsız qrup)')
         ELSE N'(Qrup təyin edilməyib)' END AS Qrup,
    COUNT_BIG(*) AS MehsulSayi
FROM dbo.mehsul AS me
LEFT JOIN dbo.mehsulqrub AS mq ON mq.id = me.idqrub
GROUP BY
    CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN me.idqrub ELSE 0 END,
    CASE WHEN ISNULL(me.idqrub, 0) > 0
         THEN COALESCE(NULLIF(mq.qrubad, N''), N'(Adsız qrup)')
         ELSE N'(Qrup təyin edilməyib)' END
ORDER BY Qrup;
"
            Return FillTable(connection, sql, Nothing, "QrupSecimleri")
        End Using
    End Function

    Public Shared Function QrupQaliqXulasesi(filter As QaliqFilteri) As DataTable
        Return LoadQaliqXulasesi(qrupaGore:=True, filter:=filter)
    End Function

    ''' <summary>
    ''' qrupId 0 selects products whose idqrub is null, zero or negative.
    ''' </summary>
    Public Shared Function QrupQaliqMehsullari(qrupId As Integer, filter As QaliqFilteri) As DataTable
        Return LoadQaliqMehsullari(qrupaGore:=True, dimensionIdValue:=qrupId, filter:=filter)
    End Function

    ''' <summary>
    ''' One query serves both dimensions: the If block picks the id expression, name expression,
    ''' join and column aliases, and the template below is filled with them, so both summaries
    ''' return the same value columns under different id and name headings.
    ''' </summary>
    Private Shared Function LoadQaliqXulasesi(qrupaGore As Boolean, filter As QaliqFilteri) As DataTable
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()

            Dim dimensionIdExpression As String
            Dim dimensionNameExpression As String
            Dim dimensionJoin As String
            Dim dimensionIdAlias As String
            Dim dimensionNameAlias As String

            If qrupaGore Then
                ' Group bucket rule: any idqrub above 0 is kept and everything else, null
                ' included, collapses into bucket 0. A group row whose qrubad is empty or missing
                ' still gets its own bucket under a placeholder name.
                dimensionIdExpression = "CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN me.idqrub ELSE 0 END"
                dimensionNameExpression = "CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN COALESCE(NULLIF(mq.qrubad, N''), N'(Adsız qrup)') ELSE N'(Qrup təyin edilməyib)' END"
                dimensionJoin = "LEFT JOIN dbo.mehsulqrub AS mq ON mq.id = me.idqrub"
                dimensionIdAlias = "QrupId"
                dimensionNameAlias = "Qrup"
            Else
                ' The supplier column name differs between databases, so it is looked up on this
                ' already open connection before any SQL is built; this throws when neither known
                ' column exists.
                Dim supplierColumn As String = ResolveSupplierColumn(connection)
                Dim productSupplierExpression As String = "me." & supplierColumn
                ' Supplier bucket rule: only values above 1 are kept as supplier ids, so null, 0,
                ' 1 and negative values all fall into bucket 0. For example, a product with
                ' supplier value 1 is counted under the unassigned supplier label, not under
                ' supplier 1.
                dimensionIdExpression = "CASE WHEN ISNULL(" & productSupplierExpression & ", 0) > 1 THEN " & productSupplierExpression & " ELSE 0 END"
                ' The supplier name falls back from cariad to firma to a placeholder, with empty
                ' strings treated like nulls by NULLIF.
                dimensionNameExpression = "CASE WHEN ISNULL(" & productSupplierExpression & ", 0) > 1 THEN COALESCE(NULLIF(cr.cariad, N''), NULLIF(cr.firma, N''), N'(Adsız tədarükçü)') ELSE N'(Tədarükçü təyin edilməyib)' END"
                dimensionJoin = "LEFT JOIN dbo.cariler AS cr ON cr.id = " & productSupplierExpression
                dimensionIdAlias = "TedarukcuId"
                dimensionNameAlias = "Tedarukcu"
            End If

            ' Each placeholder is swapped in by String.Replace, which replaces every occurrence,
            ' so __DIMENSION_ID__ and __DIMENSION_NAME__ land in both the SELECT list and the
            ' GROUP BY. Null qalan, aqiymet and sqiymet count as 0, so such a product adds to
            ' MehsulSayi but nothing to the sums. Buckets are ordered by AlisDeyeri, highest
            ' first, and then by name.
            Const template As String = "
SELECT
    __DIMENSION_ID__ AS __ID_ALIAS__,
    __DIMENSION_NAME__ AS __NAME_ALIAS__,
    COUNT_BIG(*) AS MehsulSayi,
    CAST(SUM(ISNULL(me.qalan, 0)) AS decimal(38,3)) AS QalanMiqdar,
    CAST(SUM(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0)) AS decimal(38,2)) AS AlisDeyeri,
    CAST(SUM(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0)) AS decimal(38,2)) AS SatisDeyeri
FROM dbo.mehsul AS me
__DIMENSION_JOIN__
WHERE __BALANCE_FILTER__
GROUP BY __DIMENSION_ID__, __DIMENSION_NAME__
ORDER BY AlisDeyeri DESC, __NAME_ALIAS__;
"

            ' Only fixed literals and the bracketed name returned by ResolveSupplierColumn are
            ' substituted here; no caller-supplied value reaches the SQL text.
            Dim sql As String = template.
                Replace("__DIMENSION_ID__", dimensionIdExpression).
                Replace("__DIMENSION_NAME__", dimensionNameExpression).
                Replace("__DIMENSION_JOIN__", dimensionJoin).
                Replace("__BALANCE_FILTER__", QaliqFilterSql(filter)).
                Replace("__ID_ALIAS__", dimensionIdAlias).
                Replace("__NAME_ALIAS__", dimensionNameAlias)
            Return FillTable(connection, sql, Nothing, If(qrupaGore, "QrupQaliqXulasesi", "TedarukcuQaliqXulasesi"))
        End Using
    End Function

    ''' <summary>
    ''' Returns one row per product in the chosen bucket that passes the balance filter. The bucket
    ''' id is compared through the same CASE expression the summary uses, so the rows add up to that
    ''' summary row.
    ''' </summary>
    Private Shared Function LoadQaliqMehsullari(qrupaGore As Boolean, dimensionIdValue As Integer, filter As QaliqFilteri) As DataTable
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()

            Dim dimensionIdExpression As String
            If qrupaGore Then
                dimensionIdExpression = "CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN me.idqrub ELSE 0 END"
            Else
                Dim supplierColumn As String = ResolveSupplierColumn(connection)
                Dim productSupplierExpression As String = "me." & supplierColumn
                dimensionIdExpression = "CASE WHEN ISNULL(" & productSupplierExpression & ", 0) > 1 THEN " & productSupplierExpression & " ELSE 0 END"
            End If

            ' The window aggregates over Filtered repeat the bucket totals on every row, so a
            ' caller can read the totals from any row. When no product matches, no rows come back
            ' and there are no totals either. Sira numbers rows in the same order as the final
            ' ORDER BY.
            Const template As String = "
WITH Filtered AS (
    SELECT
        me.id AS MehsulId,
        ISNULL(me.mehsul, N'') AS Mehsul,
        ISNULL(me.barkod, N'') AS Barkod,
        CAST(ISNULL(me.qalan, 0) AS decimal(38,3)) AS QalanMiqdar,
        CAST(ISNULL(me.aqiymet, 0) AS decimal(38,2)) AS AlisQiymeti,
        CAST(ISNULL(me.sqiymet, 0) AS decimal(38,2)) AS SatisQiymeti,
        CAST(ISNULL(me.qalan, 0) * ISNULL(me.aqiymet, 0) AS decimal(38,2)) AS AlisDeyeri,
        CAST(ISNULL(me.qalan, 0) * ISNULL(me.sqiymet, 0) AS decimal(38,2)) AS SatisDeyeri
    FROM dbo.mehsul AS me
    WHERE __BALANCE_FILTER__
      AND __DIMENSION_ID__ = @DimensionId
)
SELECT
    ROW_NUMBER() OVER (ORDER BY Mehsul, MehsulId) AS Sira,
    MehsulId,
    Mehsul,
    Barkod,
    QalanMiqdar,
    AlisQiymeti,
    SatisQiymeti,
    AlisDeyeri,
    SatisDeyeri,
    COUNT_BIG(*) OVER () AS UmumiMehsulSayi,
    SUM(QalanMiqdar) OVER () AS UmumiQalanMiqdar,
    SUM(AlisDeyeri) OVER () AS UmumiAlisDeyeri,
    SUM(SatisDeyeri) OVER () AS UmumiSatisDeyeri
FROM Filtered
ORDER BY Mehsul, MehsulId;
"

            Dim sql As String = template.
                Replace("__BALANCE_FILTER__", QaliqFilterSql(filter)).
                Replace("__DIMENSION_ID__", dimensionIdExpression)
            ' Math.Max turns a negative id into 0, which selects the unassigned bucket rather than
            ' matching nothing.
            Dim parameters As New List(Of SqlParameter) From {
                New SqlParameter("@DimensionId", SqlDbType.Int) With {.Value = Math.Max(0, dimensionIdValue)}
            }

            Return FillTable(connection, sql, parameters, If(qrupaGore, "QrupQaliqMehsullari", "TedarukcuQaliqMehsullari"))
        End Using
    End Function

#End Region

#Region "Supplier payments"

    ''' <summary>
    ''' Offers only real supplier rows with id above 1 that have at least one product pointing at
    ''' them through the resolved column, or at least one hereketler row of type 1010 or 4. Unlike
    ''' the payment report, it never offers the 0 bucket.
    ''' </summary>
    Public Shared Function OdenisTedarukcuSecimleri() As DataTable
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()

            Dim supplierColumn As String = ResolveSupplierColumn(connection)

            Const templateSql As String = "
SELECT
    c.id AS TedarukcuId,
    COALESCE(NULLIF(c.cariad, N''), NULLIF(c.firma, N''), N'(Adsız tədarükçü)') AS Tedarukcu
FROM dbo.cariler AS c
WHERE c.id > 1
  AND (
      EXISTS (SELECT 1 FROM dbo.mehsul AS m WHERE ISNULL(m.__SUPPLIER_COLUMN__, 0) = c.id)
      OR EXISTS (
          SELECT 1
          FROM dbo.hereketler AS h
          WHERE h.idcari = c.id AND h.idherekettip IN (1010, 4)
      )
  )
ORDER BY COALESCE(NULLIF(c.cariad, N''), NULLIF(c.firma, N''), N'(Adsız tədarükçü)');
"

            ' The supplier column is substituted unprefixed because the subquery aliases
            ' dbo.mehsul as m and the placeholder already follows "m.".
            Return FillTable(connection, templateSql.Replace("__SUPPLIER_COLUMN__", supplierColumn), Nothing, "OdenisTedarukcuSecimleri")
        End Using
    End Function

    ''' <summary>
    ''' Produces one settlement row per supplier bucket, with OdenilecekMebleg equal to
    ''' XalisSatilanMalMayaDeyeri minus OdenilenMebleg. A positive tedarukcuId limits the report to
    ''' that supplier, and yalnizOdenilecek keeps only rows with a positive balance.
    ''' </summary>
    Public Shared Function TedarukcuSatisOdenisHesabati(basTarix As DateTime, sonTarix As DateTime, butunDovr As Boolean, tedarukcuId As Integer, yalnizOdenilecek As Boolean) As DataTable
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()

            Dim supplierColumn As String = ResolveSupplierColumn(connection)
            Dim sql As String = BuildPaymentSql(supplierColumn)
            ' .Date strips the time so the SQL can treat @SonTarix as a whole day. When butunDovr
            ' is True, @HasDateFilter is 0 and the two dates are sent but never compared. A
            ' negative tedarukcuId is clamped to 0, which the SQL treats as all suppliers.
            Dim parameters As New List(Of SqlParameter) From {
                New SqlParameter("@BasTarix", SqlDbType.DateTime) With {.Value = basTarix.Date},
                New SqlParameter("@SonTarix", SqlDbType.DateTime) With {.Value = sonTarix.Date},
                New SqlParameter("@HasDateFilter", SqlDbType.Bit) With {.Value = Not butunDovr},
                New SqlParameter("@TedarukcuId", SqlDbType.Int) With {.Value = Math.Max(0, tedarukcuId)},
                New SqlParameter("@YalnizOdenilecek", SqlDbType.Bit) With {.Value = yalnizOdenilecek}
            }

            Dim table As DataTable = FillTable(connection, sql, parameters, "TedarukcuSatisOdenis")
            ' The Status and HesabIzahi text is computed on the client from the filled columns, so
            ' it must run after FillTable and reads column names that BuildPaymentSql produces.
            AddPaymentExplanations(table)
            Return table
        End Using
    End Function

#End Region

#Region "Group sales"

    ''' <summary>
    ''' With a qrupId, returns one row per product in that group; without one, returns one summary
    ''' row per group across all groups. qrupId 0 gives the products with no group.
    ''' </summary>
    Public Shared Function QrupSatisHesabati(basTarix As DateTime, sonTarix As DateTime, butunDovr As Boolean, qrupId As Integer?) As DataTable
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            connection.Open()

            ' qrupId.HasValue chooses the product-level query. The summary query binds @QrupId as
            ' DBNull, and the IS NULL test in ProductRows then lets every group through.
            Dim sql As String = BuildGroupSalesSql(qrupId.HasValue)
            ' CObj makes both branches of If Object, so the parameter can hold either an Integer
            ' or DBNull.Value.
            Dim qrupIdParameter As New SqlParameter("@QrupId", SqlDbType.Int) With {.Value = If(qrupId.HasValue, CObj(qrupId.Value), DBNull.Value)}
            Dim parameters As New List(Of SqlParameter) From {
                New SqlParameter("@BasTarix", SqlDbType.DateTime) With {.Value = basTarix.Date},
                New SqlParameter("@SonTarix", SqlDbType.DateTime) With {.Value = sonTarix.Date},
                New SqlParameter("@HasDateFilter", SqlDbType.Bit) With {.Value = Not butunDovr}
            }
            parameters.Add(qrupIdParameter)

            Return FillTable(connection, sql, parameters, "QrupSatisHesabati")
        End Using
    End Function

#End Region

    ''' <summary>
    ''' Returns the bracketed supplier column name from one of two fixed literals, so the text
    ''' spliced into SQL is always one of those two strings. When both columns exist, the ORDER BY
    ''' makes idtedaukcu win. Every supplier report runs this lookup once per call on its own
    ''' connection.
    ''' </summary>
    Private Shared Function ResolveSupplierColumn(connection As SqlConnection) As String
        Const sql As String = "
SELECT TOP (1) COLUMN_NAME
FROM INFORMATION_SCHEMA.COLUMNS
WHERE TABLE_SCHEMA = 'dbo'
  AND TABLE_NAME = 'mehsul'
  AND COLUMN_NAME IN ('idtedaukcu', 'idtedarukcu')
ORDER BY CASE COLUMN_NAME WHEN 'idtedaukcu' THEN 0 ELSE 1 END;
"
        Using command As New SqlCommand(sql, connection)
            command.CommandTimeout = 15
            ' ExecuteScalar returns Nothing when the query finds no row; both Nothing and DBNull
            ' become an empty string, which matches no Case below.
            Dim value As Object = command.ExecuteScalar()
            Dim columnName As String = If(value Is Nothing OrElse value Is DBNull.Value, String.Empty, Convert.ToString(value))
            Select Case columnName
                Case "idtedaukcu"
                    Return "[idtedaukcu]"
                Case "idtedarukcu"
                    Return "[idtedarukcu]"
            End Select
        End Using

        ' This is reached only when dbo.mehsul has neither column, and it aborts the whole report.
        Throw New InvalidOperationException("Məhsul cədvəlində tədarükçü sütunu tapılmadı.")
    End Function

    ''' <summary>
    ''' Maps the balance filter to a WHERE condition on qalan, with null qalan treated as 0, so such
    ''' products fall under Sifir. Hamisi, and any other value, gives an always-true condition.
    ''' </summary>
    Private Shared Function QaliqFilterSql(filter As QaliqFilteri) As String
        Select Case filter
            Case QaliqFilteri.Musbet
                Return "ISNULL(me.qalan, 0) > 0"
            Case QaliqFilteri.Menfi
                Return "ISNULL(me.qalan, 0) < 0"
            Case QaliqFilteri.Sifir
                Return "ISNULL(me.qalan, 0) = 0"
            Case Else
                Return "1 = 1"
        End Select
    End Function

    ''' <summary>
    ''' Runs one query on the caller's open connection and returns the result as a DataTable named
    ''' tableName. Because the connection is already open, Fill leaves it open, and closing it is
    ''' left to the caller's Using block.
    ''' </summary>
    Private Shared Function FillTable(connection As SqlConnection, sql As String, parameters As IEnumerable(Of SqlParameter), tableName As String) As DataTable
        Dim table As New DataTable(tableName)
        Using command As New SqlCommand(sql, connection)
            ' Reports get 120 seconds, against 15 for the schema lookup in ResolveSupplierColumn,
            ' because the report queries aggregate over whole tables.
            command.CommandTimeout = 120
            If parameters IsNot Nothing Then
                ' The parameters are copied into an array because AddRange takes an array and the
                ' argument may be any sequence.
                command.Parameters.AddRange(parameters.ToArray())
            End If
            Using adapter As New SqlDataAdapter(command)
                adapter.Fill(table)
            End Using
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Adds the Status and HesabIzahi columns only if they are missing, so running it twice on the
    ''' same table does not throw, and then overwrites both values on every row.
    ''' </summary>
    Private Shared Sub AddPaymentExplanations(table As DataTable)
        If Not table.Columns.Contains("Status") Then
            table.Columns.Add("Status", GetType(String))
        End If
        If Not table.Columns.Contains("HesabIzahi") Then
            table.Columns.Add("HesabIzahi", GetType(String))
        End If

        For Each row As DataRow In table.Rows
            Dim alislarinDeyeri As Decimal = ReadDecimal(row, "XalisSatilanMalMayaDeyeri")
            Dim odenen As Decimal = ReadDecimal(row, "OdenilenMebleg")
            Dim fark As Decimal = ReadDecimal(row, "OdenilecekMebleg")

            Dim statusText As String
            Dim resultText As String
            ' Only the sign of OdenilecekMebleg picks the text. For example, a net cost of 1300
            ' and payments of 1000 give 300, which is shown as owed, while a payment of 1500 gives
            ' -200, shown through Math.Abs as 200.00 overpaid. Exactly 0 is the closed case.
            If fark > 0D Then
                statusText = "Ödəniləcək"
                resultText = fark.ToString("n2") & " AZN ödəməliyik"
            ElseIf fark < 0D Then
                statusText = "Artıq ödəniş"
                resultText = Math.Abs(fark).ToString("n2") & " AZN artıq ödəmişik"
            Else
                statusText = "Bağlı"
                resultText = "hesab bağlıdır"
            End If

            row("Status") = statusText
            ' The sentence restates the SQL subtraction with the row's own three values, formatted
            ' with "n2" in the current culture.
            row("HesabIzahi") = String.Format("Xalis satılan malın maya dəyəri {0:n2} AZN - ödəniş {1:n2} AZN = {2:n2} AZN; nəticə: {3}.", alislarinDeyeri, odenen, fark, resultText)
        Next
    End Sub

    ''' <summary>
    ''' A null row, a missing column or a DB null all read as 0, so a missing amount column yields
    ''' the closed status instead of an exception.
    ''' </summary>
    Private Shared Function ReadDecimal(row As DataRow, columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return 0D
        End If
        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' detailMode chooses the final SELECT, while both modes share the CTE chain: ProductGroups
    ''' assigns every product its group bucket using the same rule as the stock reports, Movements
    ''' lists sale and return lines, and ProductRows adds them up per product.
    ''' </summary>
    Private Shared Function BuildGroupSalesSql(detailMode As Boolean) As String
        ' In Movements each UNION ALL branch puts zeros in the other branch's columns, so the two
        ' branches line up and the SUMs in ProductRows combine sales and returns. NULLIF skips
        ' zero values as well as nulls. For a sale line with cixan 0, miqdar 3,
        ' endrimsonracixanqiymet null and cixanqiymet 4.50, quantity is 3 and SatisMeblegi 13.50.
        ' Sales are dated by the header h.tarix1 and returns by the line mh.tarix1. Menfeet is net
        ' sales minus net cost: sales 100, returns 10, cost 70 and return cost 7 give 90 - 63 =
        ' 27.
        Dim commonCte As String = "
WITH ProductGroups AS (
    SELECT
        me.id AS MehsulId,
        CASE WHEN ISNULL(me.idqrub, 0) > 0 THEN me.idqrub ELSE 0 END AS QrupId,
        CASE WHEN ISNULL(me.idqrub, 0) > 0
             THEN COALESCE(NULLIF(mq.qrubad, N''), N'(Adsız qrup)')
             ELSE N'(Qrup təyin edilməyib)' END AS Qrup,
        ISNULL(me.mehsul, N'') AS Mehsul,
        ISNULL(me.barkod, N'') AS Barkod
    FROM dbo.mehsul AS me
    LEFT JOIN dbo.mehsulqrub AS mq ON mq.id = me.idqrub
),
Movements AS (
    SELECT
        pg.QrupId,
        pg.Qrup,
        pg.MehsulId,
        pg.Mehsul,
        pg.Barkod,
        CAST(COALESCE(NULLIF(mh.cixan, 0), NULLIF(mh.miqdar, 0), 0) AS decimal(38,3)) AS SatilanMiqdar,
        CAST(0 AS decimal(38,3)) AS QaytarilanMiqdar,
        CAST(COALESCE(NULLIF(mh.cixan, 0), NULLIF(mh.miqdar, 0), 0) *
             COALESCE(NULLIF(mh.qiymet, 0), NULLIF(me.sqiymet, 0), 0) AS decimal(38,2)) AS EndirimsizSatisMeblegi,
        CAST(COALESCE(NULLIF(mh.cixan, 0), NULLIF(mh.miqdar, 0), 0) *
             COALESCE(NULLIF(mh.endrimsonracixanqiymet, 0), NULLIF(mh.cixanqiymet, 0), NULLIF(mh.qiymet, 0), NULLIF(me.sqiymet, 0), 0) AS decimal(38,2)) AS SatisMeblegi,
        CAST(0 AS decimal(38,2)) AS QaytarmaMeblegi,
        CAST(COALESCE(NULLIF(mh.cixan, 0), NULLIF(mh.miqdar, 0), 0) *
             COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(38,2)) AS MayaDeyeri,
        CAST(0 AS decimal(38,2)) AS QaytarmaMayaDeyeri
    FROM dbo.hereketler AS h
    INNER JOIN dbo.malhereket AS mh ON mh.idqaime = h.idqaime
    INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
    INNER JOIN ProductGroups AS pg ON pg.MehsulId = me.id
    WHERE h.idherekettip = 2
      AND mh.idqaimetipi = 5
      AND (@HasDateFilter = 0 OR (h.tarix1 >= @BasTarix AND h.tarix1 < DATEADD(day, 1, @SonTarix)))

    UNION ALL

    SELECT
        pg.QrupId,
        pg.Qrup,
        pg.MehsulId,
        pg.Mehsul,
        pg.Barkod,
        CAST(0 AS decimal(38,3)) AS SatilanMiqdar,
        CAST(COALESCE(NULLIF(mh.giren, 0), NULLIF(mh.miqdar, 0), 0) AS decimal(38,3)) AS QaytarilanMiqdar,
        CAST(0 AS decimal(38,2)) AS EndirimsizSatisMeblegi,
        CAST(0 AS decimal(38,2)) AS SatisMeblegi,
        CAST(COALESCE(NULLIF(mh.giren, 0), NULLIF(mh.miqdar, 0), 0) *
             COALESCE(NULLIF(mh.qiymet, 0), NULLIF(mh.endrimsonracixanqiymet, 0), NULLIF(me.sqiymet, 0), 0) AS decimal(38,2)) AS QaytarmaMeblegi,
        CAST(0 AS decimal(38,2)) AS MayaDeyeri,
        CAST(COALESCE(NULLIF(mh.giren, 0), NULLIF(mh.miqdar, 0), 0) *
             COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(mh.girenqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(38,2)) AS QaytarmaMayaDeyeri
    FROM dbo.malhereket AS mh
    INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
    INNER JOIN ProductGroups AS pg ON pg.MehsulId = me.id
    WHERE mh.idqaimetipi = 6
      AND (@HasDateFilter = 0 OR (mh.tarix1 >= @BasTarix AND mh.tarix1 < DATEADD(day, 1, @SonTarix)))
),
ProductRows AS (
    SELECT
        QrupId,
        Qrup,
        MehsulId,
        Mehsul,
        Barkod,
        CAST(SUM(SatilanMiqdar) AS decimal(38,3)) AS SatilanMiqdar,
        CAST(SUM(QaytarilanMiqdar) AS decimal(38,3)) AS QaytarilanMiqdar,
        CAST(SUM(SatilanMiqdar) - SUM(QaytarilanMiqdar) AS decimal(38,3)) AS XalisSatilanMiqdar,
        CAST(SUM(EndirimsizSatisMeblegi) AS decimal(38,2)) AS EndirimsizSatisMeblegi,
        CAST(SUM(SatisMeblegi) AS decimal(38,2)) AS SatisMeblegi,
        CAST(SUM(QaytarmaMeblegi) AS decimal(38,2)) AS QaytarmaMeblegi,
        CAST(SUM(SatisMeblegi) - SUM(QaytarmaMeblegi) AS decimal(38,2)) AS XalisSatisMeblegi,
        CAST(SUM(MayaDeyeri) - SUM(QaytarmaMayaDeyeri) AS decimal(38,2)) AS XalisMayaDeyeri,
        CAST((SUM(SatisMeblegi) - SUM(QaytarmaMeblegi)) - (SUM(MayaDeyeri) - SUM(QaytarmaMayaDeyeri)) AS decimal(38,2)) AS Menfeet
    FROM Movements
    WHERE @QrupId IS NULL OR QrupId = @QrupId
    GROUP BY QrupId, Qrup, MehsulId, Mehsul, Barkod
)
"

        ' Product rows are ranked by XalisSatisMeblegi, highest first, with Mehsul and MehsulId
        ' breaking ties so the numbering is stable.
        If detailMode Then
            Return commonCte & "
SELECT
    ROW_NUMBER() OVER (ORDER BY XalisSatisMeblegi DESC, Mehsul, MehsulId) AS Sira,
    QrupId,
    Qrup,
    MehsulId,
    Mehsul,
    Barkod,
    SatilanMiqdar,
    QaytarilanMiqdar,
    XalisSatilanMiqdar,
    EndirimsizSatisMeblegi,
    SatisMeblegi,
    QaytarmaMeblegi,
    XalisSatisMeblegi,
    XalisMayaDeyeri,
    Menfeet
FROM ProductRows
ORDER BY XalisSatisMeblegi DESC, Mehsul, MehsulId;
"
        End If

        ' MehsulSayi counts the ProductRows in a group, meaning products with at least one sale or
        ' return line in the period, not every product in the group. The outer ORDER BY refers to
        ' the summed XalisSatisMeblegi alias, so it matches the ROW_NUMBER order.
        Return commonCte & "
SELECT
    ROW_NUMBER() OVER (ORDER BY SUM(XalisSatisMeblegi) DESC, Qrup) AS Sira,
    QrupId,
    Qrup,
    COUNT_BIG(*) AS MehsulSayi,
    CAST(SUM(SatilanMiqdar) AS decimal(38,3)) AS SatilanMiqdar,
    CAST(SUM(QaytarilanMiqdar) AS decimal(38,3)) AS QaytarilanMiqdar,
    CAST(SUM(XalisSatilanMiqdar) AS decimal(38,3)) AS XalisSatilanMiqdar,
    CAST(SUM(EndirimsizSatisMeblegi) AS decimal(38,2)) AS EndirimsizSatisMeblegi,
    CAST(SUM(SatisMeblegi) AS decimal(38,2)) AS SatisMeblegi,
    CAST(SUM(QaytarmaMeblegi) AS decimal(38,2)) AS QaytarmaMeblegi,
    CAST(SUM(XalisSatisMeblegi) AS decimal(38,2)) AS XalisSatisMeblegi,
    CAST(SUM(XalisMayaDeyeri) AS decimal(38,2)) AS XalisMayaDeyeri,
    CAST(SUM(Menfeet) AS decimal(38,2)) AS Menfeet
FROM ProductRows
GROUP BY QrupId, Qrup
ORDER BY XalisSatisMeblegi DESC, Qrup;
"
    End Function

    ''' <summary>
    ''' Two placeholders are needed: __PRODUCT_SUPPLIER__ becomes the column prefixed with "me." for
    ''' the CTEs that join several tables, and __SUPPLIER_COLUMN__ stays unprefixed for the Stock
    ''' CTE, which reads dbo.mehsul without an alias.
    ''' </summary>
    Private Shared Function BuildPaymentSql(supplierColumn As String) As String
        Dim productSupplierExpression As String = "me." & supplierColumn

        ' Each activity CTE is keyed by the product's supplier value, with null taken as 0. Only
        ' value 1 is excluded, so 0 and null become one row named by the placeholder, since
        ' Suppliers holds only ids above 1. In Sales and SalesReturns, a null or zero cixan or giren
        ' falls back to miqdar, as in the group sales report. The chained FULL OUTER JOINs match each
        ' CTE on the first non-null key so far, so a supplier missing from Purchases still lines
        ' up across the others. AlinanMal, the stock columns and the Ferqli columns are only shown
        ' and never enter OdenilecekMebleg. Without a supplier id, rows whose listed amounts are
        ' all zero are dropped; with an id, that supplier's row is kept even when all its amounts
        ' are zero.
        Const template As String = "
WITH Suppliers AS (
    SELECT
        id AS TedarukcuId,
        COALESCE(NULLIF(cariad, N''), NULLIF(firma, N''), N'(Adsız tədarükçü)') AS Tedarukcu
    FROM dbo.cariler
    WHERE id > 1
),
Purchases AS (
    SELECT
        ISNULL(__PRODUCT_SUPPLIER__, 0) AS TedarukcuId,
        SUM(CAST(ISNULL(mh.giren, 0) * COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS AlinanMal,
        COUNT(DISTINCT CASE WHEN ISNULL(mh.idcari, 0) > 1 AND mh.idcari <> ISNULL(__PRODUCT_SUPPLIER__, 0) THEN mh.idmal END) AS FerqliTedarukculuMehsulSayi,
        SUM(CAST(CASE WHEN ISNULL(mh.idcari, 0) > 1 AND mh.idcari <> ISNULL(__PRODUCT_SUPPLIER__, 0)
            THEN ISNULL(mh.giren, 0) * COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0)
            ELSE 0 END AS decimal(18,2))) AS FerqliTedarukculuAlisMeblegi
    FROM dbo.hereketler AS h
    INNER JOIN dbo.malhereket AS mh ON mh.idqaime = h.idqaime
    INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
    WHERE h.idherekettip = 1
      AND mh.idqaimetipi = 1
      AND ISNULL(__PRODUCT_SUPPLIER__, 0) <> 1
      AND (@HasDateFilter = 0 OR (h.tarix1 >= @BasTarix AND h.tarix1 < DATEADD(day, 1, @SonTarix)))
    GROUP BY ISNULL(__PRODUCT_SUPPLIER__, 0)
),
Sales AS (
    SELECT
        ISNULL(__PRODUCT_SUPPLIER__, 0) AS TedarukcuId,
        SUM(CAST(COALESCE(NULLIF(mh.cixan, 0), NULLIF(mh.miqdar, 0), 0) * COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(mh.girenqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS SatilanMalMayaDeyeri
    FROM dbo.hereketler AS h
    INNER JOIN dbo.malhereket AS mh ON mh.idqaime = h.idqaime
    INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
    WHERE h.idherekettip = 2
      AND mh.idqaimetipi = 5
      AND ISNULL(__PRODUCT_SUPPLIER__, 0) <> 1
      AND (@HasDateFilter = 0 OR (h.tarix1 >= @BasTarix AND h.tarix1 < DATEADD(day, 1, @SonTarix)))
    GROUP BY ISNULL(__PRODUCT_SUPPLIER__, 0)
),
SalesReturns AS (
    SELECT
        ISNULL(__PRODUCT_SUPPLIER__, 0) AS TedarukcuId,
        SUM(CAST(COALESCE(NULLIF(mh.giren, 0), NULLIF(mh.miqdar, 0), 0) * COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(mh.girenqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS SatisQaytarmaMayaDeyeri
    FROM dbo.malhereket AS mh
    INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal
    WHERE mh.idqaimetipi = 6
      AND ISNULL(__PRODUCT_SUPPLIER__, 0) <> 1
      AND (@HasDateFilter = 0 OR (mh.tarix1 >= @BasTarix AND mh.tarix1 < DATEADD(day, 1, @SonTarix)))
    GROUP BY ISNULL(__PRODUCT_SUPPLIER__, 0)
),
Stock AS (
    SELECT
        ISNULL(__SUPPLIER_COLUMN__, 0) AS TedarukcuId,
        SUM(CAST(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) * ISNULL(aqiymet, 0) ELSE 0 END AS decimal(18,2))) AS QalanMalDeyeri,
        SUM(CASE WHEN ISNULL(qalan, 0) < 0 THEN 1 ELSE 0 END) AS MenfiStokMehsulSayi,
        SUM(CAST(CASE WHEN ISNULL(qalan, 0) < 0 THEN ABS(ISNULL(qalan, 0) * ISNULL(aqiymet, 0)) ELSE 0 END AS decimal(18,2))) AS MenfiStokMayaDeyeri
    FROM dbo.mehsul
    WHERE ISNULL(__SUPPLIER_COLUMN__, 0) <> 1
    GROUP BY ISNULL(__SUPPLIER_COLUMN__, 0)
),
Payments AS (
    SELECT
        idcari AS TedarukcuId,
        SUM(CAST(ISNULL(mexaric, 0) AS decimal(18,2))) AS OdenilenMebleg,
        MAX(tarix1) AS SonOdenisTarixi
    FROM dbo.hereketler
    WHERE idherekettip IN (1010, 4)
      AND idcari > 1
      AND (@HasDateFilter = 0 OR (tarix1 >= @BasTarix AND tarix1 < DATEADD(day, 1, @SonTarix)))
    GROUP BY idcari
),
Rows AS (
    SELECT
        COALESCE(p.TedarukcuId, sa.TedarukcuId, sr.TedarukcuId, st.TedarukcuId, pay.TedarukcuId) AS TedarukcuId,
        ISNULL(p.AlinanMal, 0) AS AlinanMal,
        ISNULL(sa.SatilanMalMayaDeyeri, 0) AS SatilanMalMayaDeyeri,
        ISNULL(sr.SatisQaytarmaMayaDeyeri, 0) AS SatisQaytarmaMayaDeyeri,
        CAST(ISNULL(sa.SatilanMalMayaDeyeri, 0) - ISNULL(sr.SatisQaytarmaMayaDeyeri, 0) AS decimal(18,2)) AS XalisSatilanMalMayaDeyeri,
        ISNULL(st.QalanMalDeyeri, 0) AS QalanMalDeyeri,
        ISNULL(st.MenfiStokMehsulSayi, 0) AS MenfiStokMehsulSayi,
        ISNULL(st.MenfiStokMayaDeyeri, 0) AS MenfiStokMayaDeyeri,
        ISNULL(p.FerqliTedarukculuMehsulSayi, 0) AS FerqliTedarukculuMehsulSayi,
        ISNULL(p.FerqliTedarukculuAlisMeblegi, 0) AS FerqliTedarukculuAlisMeblegi,
        ISNULL(pay.OdenilenMebleg, 0) AS OdenilenMebleg,
        pay.SonOdenisTarixi
    FROM Purchases AS p
    FULL OUTER JOIN Sales AS sa ON sa.TedarukcuId = p.TedarukcuId
    FULL OUTER JOIN SalesReturns AS sr ON sr.TedarukcuId = COALESCE(p.TedarukcuId, sa.TedarukcuId)
    FULL OUTER JOIN Stock AS st ON st.TedarukcuId = COALESCE(p.TedarukcuId, sa.TedarukcuId, sr.TedarukcuId)
    FULL OUTER JOIN Payments AS pay ON pay.TedarukcuId = COALESCE(p.TedarukcuId, sa.TedarukcuId, sr.TedarukcuId, st.TedarukcuId)
),
ReportRows AS (
    SELECT
        r.TedarukcuId,
        COALESCE(s.Tedarukcu, N'(Adsız tədarükçü)') AS Tedarukcu,
        r.AlinanMal,
        r.SatilanMalMayaDeyeri,
        r.SatisQaytarmaMayaDeyeri,
        r.XalisSatilanMalMayaDeyeri,
        r.QalanMalDeyeri,
        r.MenfiStokMehsulSayi,
        r.MenfiStokMayaDeyeri,
        r.FerqliTedarukculuMehsulSayi,
        r.FerqliTedarukculuAlisMeblegi,
        r.OdenilenMebleg,
        r.SonOdenisTarixi,
        CAST(r.XalisSatilanMalMayaDeyeri - r.OdenilenMebleg AS decimal(18,2)) AS OdenilecekMebleg
    FROM Rows AS r
    LEFT JOIN Suppliers AS s ON s.TedarukcuId = r.TedarukcuId
    WHERE (@TedarukcuId <= 0 OR r.TedarukcuId = @TedarukcuId)
      AND (@TedarukcuId > 0 OR r.AlinanMal <> 0 OR r.SatilanMalMayaDeyeri <> 0 OR r.SatisQaytarmaMayaDeyeri <> 0 OR r.OdenilenMebleg <> 0 OR r.QalanMalDeyeri <> 0)
)
SELECT
    ROW_NUMBER() OVER (ORDER BY Tedarukcu) AS Sira,
    TedarukcuId,
    Tedarukcu,
    AlinanMal,
    SatilanMalMayaDeyeri,
    SatisQaytarmaMayaDeyeri,
    XalisSatilanMalMayaDeyeri,
    QalanMalDeyeri,
    MenfiStokMehsulSayi,
    MenfiStokMayaDeyeri,
    FerqliTedarukculuMehsulSayi,
    FerqliTedarukculuAlisMeblegi,
    OdenilenMebleg,
    SonOdenisTarixi,
    OdenilecekMebleg
FROM ReportRows
WHERE @YalnizOdenilecek = 0 OR OdenilecekMebleg > 0
ORDER BY Tedarukcu;
"

        ' Both replacements insert only the name chosen by ResolveSupplierColumn.
        Return template.
            Replace("__PRODUCT_SUPPLIER__", productSupplierExpression).
            Replace("__SUPPLIER_COLUMN__", supplierColumn)
    End Function

End Class
