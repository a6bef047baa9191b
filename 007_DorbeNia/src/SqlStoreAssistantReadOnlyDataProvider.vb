Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

''' <summary>
''' Runs read-only lookups against the shop database. Each public method opens its own connection
''' through OpenConnection, runs one parameterized query and maps the rows into result objects.
''' Reader, command and connection are all disposed by Using before the method returns, even when
''' cancellation throws.
''' </summary>
Public NotInheritable Class SqlStoreAssistantReadOnlyDataProvider
    Implements IStoreAssistantReadOnlyDataProvider

    ''' <summary>
    ''' Evaluated on every query, so a changed connection string takes effect at the next lookup.
    ''' </summary>
    Private ReadOnly connectionStringProvider As Func(Of String)

    Public Sub New(provider As Func(Of String))
        If provider Is Nothing Then Throw New ArgumentNullException(NameOf(provider))
        connectionStringProvider = provider
    End Sub

    Public Function SearchProducts(query As String, maximumCount As Integer, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult) Implements IStoreAssistantReadOnlyDataProvider.SearchProducts
        ' Name, barcode and code are all matched as substrings. Rows with aktiv = 0 are excluded,
        ' while NULL aktiv counts as active. Exact barcode or code hits sort first, then rows sort
        ' by name, and maximumCount becomes @limit.
        Return ReadProducts("SELECT TOP (@limit) m.id, ISNULL(m.mehsul,N'') mehsul, ISNULL(m.barkod,N'') barkod, ISNULL(m.kod,N'') kod, CAST(ISNULL(m.aqiymet,0) AS decimal(18,4)) aqiymet, CAST(ISNULL(m.sqiymet,0) AS decimal(18,4)) sqiymet FROM dbo.mehsul m WHERE ISNULL(m.aktiv,1)=1 AND (m.mehsul LIKE @pattern OR m.barkod LIKE @pattern OR m.kod LIKE @pattern) ORDER BY CASE WHEN m.barkod=@exact OR m.kod=@exact THEN 0 ELSE 1 END, m.mehsul", query, maximumCount, cancellationToken)
    End Function

    Public Function GetStockBalances(productOrBarcode As String, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult) Implements IStoreAssistantReadOnlyDataProvider.GetStockBalances
        ' Stock on hand is SUM(giren) minus SUM(cixan) over malhereket rows. The LEFT JOIN plus
        ' COALESCE yields 0 for a product with no movements. Example: giren 10 and 5, cixan 3
        ' gives 12.000. Only the name is a substring match here; barcode and code must match
        ' exactly.
        Return ReadProducts("SELECT TOP (8) m.id, ISNULL(m.mehsul,N'') mehsul, ISNULL(m.barkod,N'') barkod, ISNULL(m.kod,N'') kod, CAST(COALESCE(SUM(h.giren),0)-COALESCE(SUM(h.cixan),0) AS decimal(18,3)) qaliq FROM dbo.mehsul m LEFT JOIN dbo.malhereket h ON h.idmal=m.id WHERE ISNULL(m.aktiv,1)=1 AND (m.mehsul LIKE @pattern OR m.barkod=@exact OR m.kod=@exact) GROUP BY m.id,m.mehsul,m.barkod,m.kod ORDER BY CASE WHEN m.barkod=@exact OR m.kod=@exact THEN 0 ELSE 1 END,m.mehsul", productOrBarcode, Nothing, cancellationToken)
    End Function

    Public Function GetLastPurchasePrices(productOrBarcode As String, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult) Implements IStoreAssistantReadOnlyDataProvider.GetLastPurchasePrices
        ' OUTER APPLY takes the newest malhereket row with idqaimetipi=1 for each product, ordered
        ' by tarix1, then saat, then id to break ties. With no such row, the price falls back to
        ' mehsul.aqiymet and tarix1 is NULL, so LastPurchaseDate stays unset.
        Return ReadProducts("SELECT TOP (8) m.id,ISNULL(m.mehsul,N'') mehsul,ISNULL(m.barkod,N'') barkod,ISNULL(m.kod,N'') kod,CAST(ISNULL(lastbuy.girenqiymet,ISNULL(m.aqiymet,0)) AS decimal(18,4)) aqiymet,lastbuy.tarix1 FROM dbo.mehsul m OUTER APPLY (SELECT TOP (1) h.girenqiymet,h.tarix1 FROM dbo.malhereket h WHERE h.idmal=m.id AND h.idqaimetipi=1 ORDER BY h.tarix1 DESC,h.saat DESC,h.id DESC) lastbuy WHERE ISNULL(m.aktiv,1)=1 AND (m.mehsul LIKE @pattern OR m.barkod=@exact OR m.kod=@exact) ORDER BY CASE WHEN m.barkod=@exact OR m.kod=@exact THEN 0 ELSE 1 END,m.mehsul", productOrBarcode, Nothing, cancellationToken)
    End Function

    Public Function GetTodaySales(cancellationToken As CancellationToken) As StoreAssistantTodaySalesResult Implements IStoreAssistantReadOnlyDataProvider.GetTodaySales
        ' Cancellation is checked only here, before connecting. Nothing is checked while the
        ' single query runs.
        cancellationToken.ThrowIfCancellationRequested()
        Using connection = OpenConnection()
            ' tarix1 must fall in the half-open range from today's local midnight up to, but
            ' excluding, tomorrow's. An aggregate with no GROUP BY always yields one row, so no
            ' matches give count 0 and total 0.00.
            Using command As New SqlCommand("SELECT COUNT(*) say,CAST(COALESCE(SUM(yekunmebleg),0) AS decimal(18,2)) yekun FROM dbo.Qaimeler WHERE idqaimetip=5 AND tarix1>=@from AND tarix1<@to", connection)
                command.Parameters.Add("@from", SqlDbType.DateTime).Value = Date.Today
                command.Parameters.Add("@to", SqlDbType.DateTime).Value = Date.Today.AddDays(1)
                Using reader = command.ExecuteReader(CommandBehavior.SingleRow)
                    If reader.Read() Then
                        Return New StoreAssistantTodaySalesResult With {.DocumentCount = Convert.ToInt32(reader("say"), CultureInfo.InvariantCulture), .TotalAmount = Convert.ToDecimal(reader("yekun"), CultureInfo.InvariantCulture)}
                    End If
                End Using
            End Using
        End Using
        Return New StoreAssistantTodaySalesResult()
    End Function

    Public Function GetCurrentBalances(accountQuery As String, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantAccountResult) Implements IStoreAssistantReadOnlyDataProvider.GetCurrentBalances
        cancellationToken.ThrowIfCancellationRequested()
        Dim rows As New List(Of StoreAssistantAccountResult)()
        Using connection = OpenConnection()
            ' The balance is SUM(mexaric) minus SUM(medaxil) plus evvelkiborc. Example: mexaric
            ' 100, medaxil 40 and evvelkiborc 15 give 75.00. Unlike the product queries, there is
            ' no aktiv filter here.
            Using command As New SqlCommand("SELECT TOP (8) c.id,ISNULL(c.cariad,N'') cariad,ISNULL(c.kodu,N'') kod,CAST(COALESCE(SUM(h.mexaric),0)-COALESCE(SUM(h.medaxil),0)+COALESCE(c.evvelkiborc,0) AS decimal(18,2)) qaliq FROM dbo.cariler c LEFT JOIN dbo.hereketler h ON h.idcari=c.id WHERE c.cariad LIKE @pattern OR c.kodu=@exact GROUP BY c.id,c.cariad,c.kodu,c.evvelkiborc ORDER BY CASE WHEN c.kodu=@exact THEN 0 ELSE 1 END,c.cariad", connection)
                AddLookupParameters(command, accountQuery)
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        ' Checked between rows, so cancellation can stop a read partway through.
                        ' The Using blocks still dispose everything.
                        cancellationToken.ThrowIfCancellationRequested()
                        rows.Add(New StoreAssistantAccountResult With {.Id = Convert.ToInt32(reader("id"), CultureInfo.InvariantCulture), .Name = Convert.ToString(reader("cariad"), CultureInfo.CurrentCulture), .Code = Convert.ToString(reader("kod"), CultureInfo.CurrentCulture), .Balance = Convert.ToDecimal(reader("qaliq"), CultureInfo.InvariantCulture)})
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>
    ''' Id, name, barcode and code are always read. Each optional column is read only when the query
    ''' selects it and its value is not NULL, so the SQL passed in decides which properties get
    ''' filled.
    ''' </summary>
    Private Function ReadProducts(sql As String, query As String, maximumCount As Integer?, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult)
        cancellationToken.ThrowIfCancellationRequested()
        Dim rows As New List(Of StoreAssistantProductResult)()
        Using connection = OpenConnection()
            Using command As New SqlCommand(sql, connection)
                ' Only SearchProducts passes a count. The other product queries hard-code TOP (8)
                ' and receive Nothing, so no @limit parameter is added.
                If maximumCount.HasValue Then command.Parameters.Add("@limit", SqlDbType.Int).Value = maximumCount.Value
                AddLookupParameters(command, query)
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        cancellationToken.ThrowIfCancellationRequested()
                        Dim row As New StoreAssistantProductResult With {
                            .Id = Convert.ToInt32(reader("id"), CultureInfo.InvariantCulture),
                            .Name = Convert.ToString(reader("mehsul"), CultureInfo.CurrentCulture),
                            .Barcode = Convert.ToString(reader("barkod"), CultureInfo.CurrentCulture),
                            .Code = Convert.ToString(reader("kod"), CultureInfo.CurrentCulture)
                        }
                        If HasColumn(reader, "qaliq") AndAlso Not reader("qaliq") Is DBNull.Value Then row.StockBalance = Convert.ToDecimal(reader("qaliq"), CultureInfo.InvariantCulture)
                        If HasColumn(reader, "aqiymet") AndAlso Not reader("aqiymet") Is DBNull.Value Then row.PurchasePrice = Convert.ToDecimal(reader("aqiymet"), CultureInfo.InvariantCulture)
                        If HasColumn(reader, "sqiymet") AndAlso Not reader("sqiymet") Is DBNull.Value Then row.SalePrice = Convert.ToDecimal(reader("sqiymet"), CultureInfo.InvariantCulture)
                        If HasColumn(reader, "tarix1") AndAlso Not reader("tarix1") Is DBNull.Value Then row.LastPurchaseDate = Convert.ToDateTime(reader("tarix1"), CultureInfo.CurrentCulture)
                        rows.Add(row)
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    Private Function OpenConnection() As SqlConnection
        Dim connectionString = connectionStringProvider()
        ' A missing or blank connection string fails before any SqlConnection is built.
        If String.IsNullOrWhiteSpace(connectionString) Then Throw New InvalidOperationException("Mağaza verilənlər bazası bağlantısı tapılmadı.")
        Dim connection As New SqlConnection(connectionString)
        connection.Open()
        ' The connection is returned already open. Every caller disposes it with Using.
        Return connection
    End Function

    Private Shared Sub AddLookupParameters(command As SqlCommand, query As String)
        ' A Nothing query is treated as empty. Example: "  cola " becomes @exact "cola" and
        ' @pattern "%cola%". An empty query produces the pattern "%%", which matches every
        ' non-null value, so results come back in ORDER BY order up to the row cap.
        Dim trimmed = If(query, String.Empty).Trim()
        command.Parameters.Add("@exact", SqlDbType.NVarChar, 200).Value = trimmed
        ' The size is 202 so the two added percent signs fit around a 200-character @exact value.
        command.Parameters.Add("@pattern", SqlDbType.NVarChar, 202).Value = "%" & trimmed & "%"
    End Sub

    Private Shared Function HasColumn(record As IDataRecord, name As String) As Boolean
        ' A linear, case-insensitive scan of the column names, repeated for every row and every
        ' optional column.
        For index = 0 To record.FieldCount - 1
            If String.Equals(record.GetName(index), name, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

End Class
