Imports DbProcesses
Imports System.Data
Imports System.Data.SqlClient

Public NotInheritable Class SifarisHazirlamaService

    Private Const ProcedureName As String = "dbo.p_Sifaris_Teklifleri"

    ''' <summary>
    ''' The private constructor stops instances from being created, so every member is called
    ''' through the type.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Passing Nothing makes the main overload build a default filter, so the procedure gets a
    ''' target quantity of 10, suppliers included, and not only best sellers.
    ''' </summary>
    Public Shared Function LoadSuggestions(range As ReportDateRange) As DataTable
        Return LoadSuggestions(range, Nothing)
    End Function

    ''' <summary>
    ''' Runs the procedure, fills a fresh table, then normalizes it after the connection is closed,
    ''' so callers always get every expected column with defaults filled in.
    ''' </summary>
    Public Shared Function LoadSuggestions(range As ReportDateRange, filter As SifarisHazirlamaFilter) As DataTable
        Dim table As New DataTable("SifarisTeklifleri")
        ' A new filter leaves HedefGun, MinimumSatisMiqdari and MaksimumQaliq as Nothing, so those
        ' reach the procedure as SQL NULL.
        Dim currentFilter = If(filter, New SifarisHazirlamaFilter())

        Using con As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using cmd As New SqlCommand(ProcedureName, con)
                cmd.CommandType = CommandType.StoredProcedure
                ' 180 seconds replaces the ADO.NET default of 30, so a long-running procedure call
                ' does not time out early.
                cmd.CommandTimeout = 180

                Dim basTarix As Nullable(Of Date) = Nothing
                Dim sonTarix As Nullable(Of Date) = Nothing
                ' Both dates are set only together. When HasDateFilter is true, StartDate and
                ' EndDate must both hold values, or reading Value throws. The time of day is
                ' dropped.
                If range IsNot Nothing AndAlso range.HasDateFilter Then
                    basTarix = range.StartDate.Value.Date
                    sonTarix = range.EndDate.Value.Date
                End If

                ' The Sql*Value helpers turn missing values into DBNull.Value, because a parameter
                ' whose Value is Nothing is treated as not supplied rather than as NULL.
                cmd.Parameters.Add("@BasTarix", SqlDbType.DateTime).Value = SqlDateValue(basTarix)
                cmd.Parameters.Add("@SonTarix", SqlDbType.DateTime).Value = SqlDateValue(sonTarix)
                cmd.Parameters.Add("@HedefGun", SqlDbType.Int).Value = SqlIntegerValue(currentFilter.HedefGun)
                cmd.Parameters.Add("@MinimumSatisMiqdari", SqlDbType.Decimal).Value = SqlDecimalValue(currentFilter.MinimumSatisMiqdari)
                ' Precision and scale declare the parameter as decimal(18,3), so quantities keep
                ' three fractional digits.
                cmd.Parameters("@MinimumSatisMiqdari").Precision = 18
                cmd.Parameters("@MinimumSatisMiqdari").Scale = 3
                ' This parameter always goes as NULL with decimal(18,2); the filter has no
                ' property that feeds it.
                Dim minimumMenfeet = cmd.Parameters.Add("@MinimumMenfeet", SqlDbType.Decimal)
                minimumMenfeet.Value = DBNull.Value
                minimumMenfeet.Precision = 18
                minimumMenfeet.Scale = 2
                cmd.Parameters.Add("@MaksimumQaliq", SqlDbType.Decimal).Value = SqlDecimalValue(currentFilter.MaksimumQaliq)
                cmd.Parameters("@MaksimumQaliq").Precision = 18
                cmd.Parameters("@MaksimumQaliq").Scale = 3
                cmd.Parameters.Add("@TedarukcusuzDaxil", SqlDbType.Bit).Value = SqlBooleanValue(currentFilter.TedarukcusuzDaxil)
                cmd.Parameters.Add("@YalnizCoxSatilan", SqlDbType.Bit).Value = SqlBooleanValue(currentFilter.YalnizCoxSatilan)

                Using da As New SqlDataAdapter(cmd)
                    ' Fill opens the closed connection itself and closes it again afterwards, so
                    ' no explicit Open is needed.
                    da.Fill(table)
                End Using
            End Using
        End Using

        ' The requested order quantity comes from the filter, not from the procedure result, and
        ' is applied to every row.
        NormalizeSuggestions(table, currentFilter.SifarisMiqdari)
        Return table
    End Function

    ''' <summary>
    ''' Returns an empty Summary with Info kind when the table is Nothing. Counts are taken row by
    ''' row, so rows must already be normalized for the texts to make sense.
    ''' </summary>
    Public Shared Function BuildSummary(table As DataTable, range As ReportDateRange) As Summary
        Dim result As New Summary()
        If table Is Nothing Then
            Return result
        End If

        ' Suppliers are counted once regardless of case. After normalization, rows without a
        ' supplier carry the same placeholder text, so together they add one supplier to the
        ' count.
        Dim suppliers As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        For Each row As DataRow In table.Rows
            result.ProductCount += 1

            Dim supplier = ReadText(row, "Tedarukcu")
            If supplier.Length > 0 Then
                suppliers.Add(supplier)
            End If

            ' The sum uses the normalized quantity; for example, three rows with the default 10
            ' give 30.
            result.TotalOrderQuantity += ReadDecimal(row, "SifarisMiqdari")

            ' The threshold is inclusive: Prioritet 90 counts as urgent, 89 does not.
            If ReadInteger(row, "Prioritet") >= 90 Then
                result.UrgentCount += 1
            End If

            ' Ids of 0 or 1 (or below) count as without supplier; ids that were null are set to 0
            ' during normalization, so they count here.
            If ReadInteger(row, "TedarukcuId") <= 1 Then
                result.WithoutSupplierCount += 1
            End If
        Next

        result.SupplierCount = suppliers.Count
        ' Zero rows yield Info, any urgent row yields Warning, and otherwise Good.
        If result.ProductCount = 0 Then
            result.StatusText = "Qaliq limitine dusen mehsul tapilmadi."
            result.InsightText = "Sistem hazir qaliq sayina gore sifaris siyahisi hazirlayir."
            result.InsightKind = ModernReportInsightKind.Info
        Else
            ' The n0 format uses the current culture's group separator and no decimals, so 1234
            ' shows as 1,234 under an English culture.
            result.StatusText = $"{result.ProductCount:n0} mehsul ucun sifaris teklifi hazirlandi."
            If result.UrgentCount > 0 Then
                result.InsightText = $"{result.UrgentCount:n0} mehsul tecili gorunur. Tedarukcu melum deyilse sistem onu tedarukcusuz ayirir."
                result.InsightKind = ModernReportInsightKind.Warning
            Else
                result.InsightText = "Sifaris siyahisi hazir qaliq sayina gore hazirlanib."
                result.InsightKind = ModernReportInsightKind.Good
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Makes the procedure's result predictable for readers: it adds missing columns, replaces null
    ''' or blank cells with defaults, overwrites the order quantity and derives the text columns.
    ''' </summary>
    Private Shared Sub NormalizeSuggestions(table As DataTable, requestedOrderQuantity As Nullable(Of Decimal))
        table.TableName = "SifarisTeklifleri"

        ' Columns already returned by the procedure keep their own types; only missing ones are
        ' added with the listed type, so later writes never hit a missing column.
        EnsureColumn(table, "Sira", GetType(Integer))
        EnsureColumn(table, "TedarukcuId", GetType(Integer))
        EnsureColumn(table, "Tedarukcu", GetType(String))
        EnsureColumn(table, "TedarukcuMenbeyi", GetType(String))
        EnsureColumn(table, "idmehsul", GetType(Integer))
        EnsureColumn(table, "Kod", GetType(String))
        EnsureColumn(table, "MehsulAdi", GetType(String))
        EnsureColumn(table, "Barkod", GetType(String))
        EnsureColumn(table, "QalanMiqdar", GetType(Decimal))
        EnsureColumn(table, "SatilanMiqdar", GetType(Decimal))
        EnsureColumn(table, "GunlukSatis", GetType(Decimal))
        EnsureColumn(table, "StokGun", GetType(Decimal))
        EnsureColumn(table, "HedefGun", GetType(Integer))
        EnsureColumn(table, "HedefMiqdar", GetType(Decimal))
        EnsureColumn(table, "SifarisMiqdari", GetType(Decimal))
        EnsureColumn(table, "AlisQiymeti", GetType(Decimal))
        EnsureColumn(table, "SifarisDeyeri", GetType(Decimal))
        EnsureColumn(table, "SatisQiymeti", GetType(Decimal))
        EnsureColumn(table, "ProqnozSatisDeyeri", GetType(Decimal))
        EnsureColumn(table, "ProqnozMenfeet", GetType(Decimal))
        EnsureColumn(table, "SatisMebleg", GetType(Decimal))
        EnsureColumn(table, "MayaDeyeri", GetType(Decimal))
        EnsureColumn(table, "Menfeet", GetType(Decimal))
        EnsureColumn(table, "SatisSenedSayi", GetType(Integer))
        EnsureColumn(table, "SonSatisTarixi", GetType(Date))
        EnsureColumn(table, "SifarisSebebi", GetType(String))
        EnsureColumn(table, "SatisGucu", GetType(String))
        EnsureColumn(table, "MenfeetGucu", GetType(String))
        EnsureColumn(table, "Prioritet", GetType(Integer))
        EnsureColumn(table, "ReportRowKind", GetType(String))
        EnsureColumn(table, "AnalizBasTarix", GetType(Date))
        EnsureColumn(table, "AnalizSonTarix", GetType(Date))
        EnsureColumn(table, "AnalizGunSayi", GetType(Integer))
        EnsureColumn(table, "HesabIzah", GetType(String))
        EnsureColumn(table, "DetailText", GetType(String))

        ' Blank or whitespace-only values count as missing too, so they are replaced as well.
        For Each row As DataRow In table.Rows
            SetTextIfNull(row, "Tedarukcu", "Tedarukcusuz / son alis tapilmadi")
            SetTextIfNull(row, "TedarukcuMenbeyi", "Teyin edilmeyib")
            SetTextIfNull(row, "MehsulAdi", "(adsiz mehsul)")
            SetTextIfNull(row, "Barkod", "")
            SetTextIfNull(row, "Kod", "")
            SetTextIfNull(row, "SifarisSebebi", "")
            SetTextIfNull(row, "SatisGucu", "")
            SetTextIfNull(row, "MenfeetGucu", "")
            SetTextIfNull(row, "ReportRowKind", "Info")
            SetZeroIfNull(row, "Sira")
            SetZeroIfNull(row, "TedarukcuId")
            SetZeroIfNull(row, "idmehsul")
            SetZeroIfNull(row, "QalanMiqdar")
            SetZeroIfNull(row, "SatilanMiqdar")
            SetZeroIfNull(row, "GunlukSatis")
            SetZeroIfNull(row, "StokGun")
            SetZeroIfNull(row, "HedefGun")
            SetZeroIfNull(row, "HedefMiqdar")
            SetZeroIfNull(row, "SifarisMiqdari")
            SetZeroIfNull(row, "AlisQiymeti")
            SetZeroIfNull(row, "SifarisDeyeri")
            SetZeroIfNull(row, "SatisQiymeti")
            SetZeroIfNull(row, "ProqnozSatisDeyeri")
            SetZeroIfNull(row, "ProqnozMenfeet")
            SetZeroIfNull(row, "SatisMebleg")
            SetZeroIfNull(row, "MayaDeyeri")
            SetZeroIfNull(row, "Menfeet")
            SetZeroIfNull(row, "SatisSenedSayi")
            SetZeroIfNull(row, "Prioritet")
            SetZeroIfNull(row, "AnalizGunSayi")
            ' Any quantity from the procedure, including the zero set just above, is replaced. A
            ' request of 12.3 becomes 13; Nothing or 0.5 becomes 10.
            row("SifarisMiqdari") = NormalizeOrderQuantity(requestedOrderQuantity)
            ' Simplifying runs after the default, so an empty reason stays empty; unknown reasons
            ' pass through unchanged.
            row("SifarisSebebi") = SimplifyReason(ReadText(row, "SifarisSebebi"))
            row("SatisGucu") = SimplifySalesStrength(ReadText(row, "SatisGucu"))
            ' This must come after the quantity and text rewrites, because the detail text reads
            ' those final values.
            row("DetailText") = BuildDetailText(row)

            ' An explanation already supplied by the procedure is kept; only blank ones are
            ' generated.
            If String.IsNullOrWhiteSpace(Convert.ToString(row("HesabIzah"))) Then
                row("HesabIzah") = BuildShortExplanation(row)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uses the already normalized quantity and stock. Both are shown with no decimals, so a stock
    ''' of 4.6 appears as 5.
    ''' </summary>
    Private Shared Function BuildShortExplanation(row As DataRow) As String
        Return $"{ReadText(row, "MehsulAdi")} ucun hazir qaliq {ReadDecimal(row, "QalanMiqdar"):n0}-dir. Sistem {ReadDecimal(row, "SifarisMiqdari"):n0} eded sifaris teklif edir."
    End Function

    ''' <summary>
    ''' Builds a multi-line text with one labelled line per value; missing texts show as empty
    ''' because ReadText returns an empty string.
    ''' </summary>
    Private Shared Function BuildDetailText(row As DataRow) As String
        Dim tedarukcu = ReadText(row, "Tedarukcu")
        Dim mehsul = ReadText(row, "MehsulAdi")
        Dim sifaris = ReadDecimal(row, "SifarisMiqdari")
        Dim qaliq = ReadDecimal(row, "QalanMiqdar")
        Dim menbe = ReadText(row, "TedarukcuMenbeyi")
        Dim sebeb = ReadText(row, "SifarisSebebi")
        Dim guc = ReadText(row, "SatisGucu")

        Return "Sifaris izahi" & Environment.NewLine &
               "Tedarukcu: " & tedarukcu & " (" & menbe & ")" & Environment.NewLine &
               "Mehsul: " & mehsul & Environment.NewLine &
               $"Hazir qaliq: {qaliq:n0}." & Environment.NewLine &
               "Sistem deyerlendirmesi: " & guc & "." & Environment.NewLine &
               $"Sifaris edilecek say: {sifaris:n0}." & Environment.NewLine &
               "Sebeb: " & sebeb
    End Function

    ''' <summary>
    ''' Strips the time once more, so a caller-supplied value never carries a time into the DateTime
    ''' parameter.
    ''' </summary>
    Private Shared Function SqlDateValue(value As Nullable(Of Date)) As Object
        If value.HasValue Then
            Return value.Value.Date
        End If
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Matches are exact and case-sensitive; two source texts can map to the same short text.
    ''' </summary>
    Private Shared Function SimplifyReason(reason As String) As String
        Select Case reason
            Case "Cox satilir ve menfeetlidir", "Cox satildigi ucun tamamlanmalidir"
                Return "Guclu gedir, qaliq tamamlanmalidir"
            Case "Menfeetli satisa gore tamamlanmalidir", "Satis suretine gore tamamlanmalidir"
                Return "Qaliq azalib, sifaris lazimdir"
            Case "Hedef dovr ucun az qalir"
                Return "Qaliq azdir"
            Case Else
                Return reason
        End Select
    End Function

    ''' <summary>
    ''' Works like SimplifyReason: exact matches are shortened and anything else is returned as is.
    ''' </summary>
    Private Shared Function SimplifySalesStrength(value As String) As String
        Select Case value
            Case "Cox satilan"
                Return "Guclu gedir"
            Case "Yaxsi satilan"
                Return "Yaxsi gedir"
            Case "Normal satis"
                Return "Normal"
            Case Else
                Return value
        End Select
    End Function

    Private Shared Function SqlIntegerValue(value As Nullable(Of Integer)) As Object
        If value.HasValue Then
            Return value.Value
        End If
        Return DBNull.Value
    End Function

    Private Shared Function SqlDecimalValue(value As Nullable(Of Decimal)) As Object
        If value.HasValue Then
            Return value.Value
        End If
        Return DBNull.Value
    End Function

    Private Shared Function SqlBooleanValue(value As Nullable(Of Boolean)) As Object
        If value.HasValue Then
            Return value.Value
        End If
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Any value below 1, including zero and negatives, falls back to 10; otherwise it is rounded
    ''' up to a whole number.
    ''' </summary>
    Private Shared Function NormalizeOrderQuantity(value As Nullable(Of Decimal)) As Decimal
        Dim quantity = If(value, 10D)
        If quantity < 1D Then
            quantity = 10D
        End If
        Return Math.Ceiling(quantity)
    End Function

    ''' <summary>
    ''' Only the column name is checked; an existing column of a different type is left untouched.
    ''' </summary>
    Private Shared Sub EnsureColumn(table As DataTable, columnName As String, columnType As Type)
        If Not table.Columns.Contains(columnName) Then
            table.Columns.Add(columnName, columnType)
        End If
    End Sub

    ''' <summary>
    ''' Returns quietly when the column is absent. Writing the integer 0 into a Decimal column is
    ''' converted by the DataRow.
    ''' </summary>
    Private Shared Sub SetZeroIfNull(row As DataRow, columnName As String)
        If Not row.Table.Columns.Contains(columnName) Then
            Return
        End If
        If row.IsNull(columnName) OrElse String.IsNullOrWhiteSpace(Convert.ToString(row(columnName))) Then
            row(columnName) = 0
        End If
    End Sub

    ''' <summary>
    ''' Same rule as SetZeroIfNull, but writes the given default text.
    ''' </summary>
    Private Shared Sub SetTextIfNull(row As DataRow, columnName As String, defaultValue As String)
        If Not row.Table.Columns.Contains(columnName) Then
            Return
        End If
        If row.IsNull(columnName) OrElse String.IsNullOrWhiteSpace(Convert.ToString(row(columnName))) Then
            row(columnName) = defaultValue
        End If
    End Sub

    ''' <summary>
    ''' Missing column, null row or DBNull gives 0; text that is not a number makes Convert throw.
    ''' </summary>
    Private Shared Function ReadDecimal(row As DataRow, columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return 0D
        End If
        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' Same fallback as ReadDecimal. A value that is not an integer is rounded by Convert.ToInt32,
    ''' which rounds halves to even.
    ''' </summary>
    Private Shared Function ReadInteger(row As DataRow, columnName As String) As Integer
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return 0
        End If
        Return Convert.ToInt32(row(columnName))
    End Function

    ''' <summary>
    ''' Trims the result, so values padded with spaces compare and display cleanly, for example in
    ''' the supplier set.
    ''' </summary>
    Private Shared Function ReadText(row As DataRow, columnName As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return String.Empty
        End If
        Return Convert.ToString(row(columnName)).Trim()
    End Function

    ''' <summary>
    ''' Result of BuildSummary. The text properties start empty and the kind starts as Info, so an
    ''' empty summary is still safe to display.
    ''' </summary>
    Public Class Summary
        Public Property ProductCount As Integer
        Public Property SupplierCount As Integer
        Public Property UrgentCount As Integer
        Public Property WithoutSupplierCount As Integer
        Public Property TotalOrderQuantity As Decimal
        Public Property TotalOrderValue As Decimal
        Public Property TotalForecastSales As Decimal
        Public Property TotalForecastProfit As Decimal
        Public Property StatusText As String = String.Empty
        Public Property InsightText As String = String.Empty
        Public Property InsightKind As ModernReportInsightKind = ModernReportInsightKind.Info
    End Class

    ''' <summary>
    ''' Nothing in any property reaches the procedure as NULL; SifarisMiqdari is never sent and only
    ''' sets the quantity written into each row.
    ''' </summary>
    Public Class SifarisHazirlamaFilter
        Public Property HedefGun As Nullable(Of Integer)
        Public Property MinimumSatisMiqdari As Nullable(Of Decimal)
        Public Property MaksimumQaliq As Nullable(Of Decimal)
        Public Property SifarisMiqdari As Nullable(Of Decimal) = 10D
        Public Property TedarukcusuzDaxil As Nullable(Of Boolean) = True
        Public Property YalnizCoxSatilan As Nullable(Of Boolean) = False
    End Class
End Class
