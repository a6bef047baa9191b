Imports System
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports System.Linq
Imports System.Threading
Imports System.Threading.Tasks

''' <summary>
''' Exposes a fixed set of read-only lookup tools by name and runs them. The constructor builds
''' a case-insensitive map from name to definition once, Definitions hands out a sorted snapshot
''' of it, and ExecuteAsync runs Execute on the thread pool. Execute checks the tool name, then
''' its risk level, then the permission policy. It then reads and validates the arguments,
''' queries the data provider and turns the rows into text formatted for az-Latn-AZ. Every
''' success returns both that text and the raw provider result.
''' </summary>
Public NotInheritable Class StoreAssistantToolRegistry
    Private ReadOnly provider As IStoreAssistantReadOnlyDataProvider
    Private ReadOnly permissionPolicy As IStoreAssistantPermissionPolicy
    ''' <summary>
    ''' Keys compare with OrdinalIgnoreCase, so callers may send a tool name in any letter case;
    ''' the map is never changed after construction.
    ''' </summary>
    Private ReadOnly definitionsByName As Dictionary(Of String, StoreAssistantToolDefinition)

    Public Sub New(ByVal dataProvider As IStoreAssistantReadOnlyDataProvider,
                  ByVal permissions As IStoreAssistantPermissionPolicy)
        If dataProvider Is Nothing Then Throw New System.ArgumentNullException(NameOf(dataProvider))
        If permissions Is Nothing Then Throw New System.ArgumentNullException(NameOf(permissions))

        provider = dataProvider
        permissionPolicy = permissions
        ' ToDictionary throws if two definitions share a name under case-insensitive
        ' comparison, so every entry in CreateDefinitions needs a distinct name.
        definitionsByName = CreateDefinitions().ToDictionary(Function(item) item.Name,
                                                             StringComparer.OrdinalIgnoreCase)
    End Sub

    Public ReadOnly Property Definitions As IReadOnlyList(Of StoreAssistantToolDefinition)
        Get
            ' Builds a new list, ordered by name, on every read, so callers get a stable order
            ' and cannot alter the map.
            Return New ReadOnlyCollection(Of StoreAssistantToolDefinition)(
                definitionsByName.Values.OrderBy(Function(item) item.Name).ToList())
        End Get
    End Property

    Public Function ExecuteAsync(ByVal toolName As String,
                                 ByVal arguments As IReadOnlyDictionary(Of String, Object),
                                 ByVal cancellationToken As CancellationToken) _
        As Task(Of StoreAssistantToolResult)

        ' Because the token is passed to Task.Run, a token that is already cancelled yields a
        ' cancelled task without running Execute. Exceptions thrown inside, such as
        ' ArgumentException for a missing argument, surface as a faulted task.
        Return Task.Run(Function() Execute(toolName, arguments, cancellationToken), cancellationToken)
    End Function

    Private Function Execute(ByVal toolName As String,
                             ByVal arguments As IReadOnlyDictionary(Of String, Object),
                             ByVal cancellationToken As CancellationToken) _
        As StoreAssistantToolResult

        ' Checked once, before any gate; later cancellation is handled by the provider calls,
        ' which receive the same token.
        cancellationToken.ThrowIfCancellationRequested()

        Dim definition As StoreAssistantToolDefinition = Nothing
        ' A blank name is rejected before the lookup, because Dictionary.TryGetValue throws on
        ' a Nothing key.
        If String.IsNullOrWhiteSpace(toolName) OrElse
           Not definitionsByName.TryGetValue(toolName, definition) Then
            Return StoreAssistantToolResult.Fail("Naməlum və ya icazəsiz köməkçi funksiyasıdır.")
        End If

        ' Every definition in CreateDefinitions is ReadOperation, so this gate only rejects
        ' definitions of another risk level added to that list.
        If definition.Risk <> StoreAssistantToolRisk.ReadOperation Then
            Return StoreAssistantToolResult.Fail("Dəyişiklik edən əməliyyat bu mərhələdə bağlıdır.")
        End If

        ' Runs before any argument is read, so a denied user never reaches the provider or
        ' triggers argument errors.
        If Not permissionPolicy.IsAllowed(definition.Permission) Then
            Return StoreAssistantToolResult.Fail(
                "Bu məlumatı görmək üçün istifadəçi səlahiyyətiniz yoxdur.")
        End If

        ' Switches on definition.Name rather than toolName because the name is the registered
        ' spelling, so "mehsulaxtar" still reaches the MehsulAxtar case.
        Select Case definition.Name
            Case "MehsulAxtar"
                Dim searchText As String = RequiredText(arguments, "sorgu")
                ' An absent or unparsable limit gives 8, and other values are clamped, so 50
                ' becomes 20 and 0 becomes 1.
                Dim limit As Integer = OptionalInteger(arguments, "limit", 8, 1, 20)
                Dim products = provider.SearchProducts(searchText, limit, cancellationToken)
                Return StoreAssistantToolResult.Ok(FormatProducts(products), products)

            Case "StokQaligiGetir"
                Dim searchText As String = RequiredText(arguments, "mehsul_ve_ya_barkod")
                Dim products = provider.GetStockBalances(searchText, cancellationToken)
                ' Reuses the product formatter with the stock field added; the raw list is
                ' returned alongside the text.
                Return StoreAssistantToolResult.Ok(FormatProducts(products, includeStock:=True), products)

            Case "SonAlisQiymetiGetir"
                Dim searchText As String = RequiredText(arguments, "mehsul_ve_ya_barkod")
                Dim products = provider.GetLastPurchasePrices(searchText, cancellationToken)
                ' Adds the purchase price and, when known, the last purchase date to each
                ' line.
                Return StoreAssistantToolResult.Ok(FormatProducts(products, includePrice:=True), products)

            Case "BugunkuSatisGetir"
                ' Reads no arguments, so anything the caller sent is ignored, which matches
                ' this tool's empty schema.
                Dim sales = provider.GetTodaySales(cancellationToken)
                ' Shows the total with two decimals in az-Latn-AZ number format, followed by
                ' the manat sign.
                Dim content As String = String.Format(
                    CultureInfo.GetCultureInfo("az-Latn-AZ"),
                    "Bu gün {0} satış sənədi üzrə yekun {1:N2} ₼ satış var.",
                    sales.DocumentCount,
                    sales.TotalAmount)
                Return StoreAssistantToolResult.Ok(content, sales)

            Case "CariQaliqGetir"
                Dim searchText As String = RequiredText(arguments, "cari")
                Dim accounts = provider.GetCurrentBalances(searchText, cancellationToken)
                Return StoreAssistantToolResult.Ok(FormatAccounts(accounts), accounts)

            Case Else
                ' Reached only when a definition is registered in CreateDefinitions without a
                ' matching Case here.
                Return StoreAssistantToolResult.Fail("Funksiya qeydiyyatlı olsa da icraçısı tapılmadı.")
        End Select
    End Function

    ''' <summary>
    ''' Each definition carries a name, a description, a JSON Schema string for its arguments,
    ''' the permission it needs and its risk level. The schema's property names must match the
    ''' keys that Execute reads through RequiredText and OptionalInteger.
    ''' </summary>
    Private Shared Function CreateDefinitions() _
        As IEnumerable(Of StoreAssistantToolDefinition)

        Return {
            New StoreAssistantToolDefinition(
                    "MehsulAxtar",
                    "Ada, barkoda və ya koda görə aktiv məhsulları tapır.",
                    "{""type"":""object"",""properties"":{""sorgu"":{""type"":""string""}," &
                    """limit"":{""type"":""integer"",""minimum"":1,""maximum"":20}}," &
                    """required"" : [""sorgu""],""additionalProperties"":false}",
                    StoreAssistantPermission.Products,
                    StoreAssistantToolRisk.ReadOperation),
            New StoreAssistantToolDefinition(
                    "StokQaligiGetir",
                    "Məhsul və ya barkod üzrə cari stok qalığını qaytarır.",
                    "{""type"":""object"",""properties"":{""mehsul_ve_ya_barkod"":" &
                    "{""type"":""string""}},""required"" : [""mehsul_ve_ya_barkod""]," &
                    """additionalProperties"":false}",
                    StoreAssistantPermission.StockBalance,
                    StoreAssistantToolRisk.ReadOperation),
            New StoreAssistantToolDefinition(
                    "SonAlisQiymetiGetir",
                    "Məhsulun son alış qiymətini və tarixini qaytarır.",
                    "{""type"":""object"",""properties"":{""mehsul_ve_ya_barkod"":" &
                    "{""type"":""string""}},""required"" : [""mehsul_ve_ya_barkod""]," &
                    """additionalProperties"":false}",
                    StoreAssistantPermission.ProductPrices,
                    StoreAssistantToolRisk.ReadOperation),
            New StoreAssistantToolDefinition(
                    "BugunkuSatisGetir",
                    "Cari gün üzrə satış sənədlərinin sayını və yekun məbləğini qaytarır.",
                    "{""type"":""object"",""properties"":{},""additionalProperties"":false}",
                    StoreAssistantPermission.Sales,
                    StoreAssistantToolRisk.ReadOperation),
            New StoreAssistantToolDefinition(
                    "CariQaliqGetir",
                    "Cari hesabın kod və ya adına görə qalığını qaytarır.",
                    "{""type"":""object"",""properties"":{""cari"":{""type"":""string""}}," &
                    """required"" : [""cari""],""additionalProperties"":false}",
                    StoreAssistantPermission.Customers,
                    StoreAssistantToolRisk.ReadOperation)
        }
    End Function

    ''' <summary>
    ''' Returns the argument trimmed. Throws ArgumentException when the map is Nothing, the key
    ''' is absent, or the value converts to an empty or whitespace string; Convert.ToString
    ''' turns Nothing into an empty string.
    ''' </summary>
    Private Shared Function RequiredText(ByVal arguments As IReadOnlyDictionary(Of String, Object),
                                          ByVal name As String) As String
        Dim value As Object = Nothing
        If arguments Is Nothing OrElse
           Not TryGetArgument(arguments, name, value) OrElse
           String.IsNullOrWhiteSpace(Convert.ToString(value)) Then
            Throw New System.ArgumentException("'" & name & "' arqumenti tələb olunur.")
        End If

        Return Convert.ToString(value).Trim()
    End Function

    ''' <summary>
    ''' Returns defaultValue when the map or key is missing or the value does not parse as an
    ''' integer, and otherwise clamps the result into minimum..maximum. With 8, 1 and 20: "5"
    ''' gives 5, "35" gives 20, "-3" gives 1 and "2.5" gives 8.
    ''' </summary>
    Private Shared Function OptionalInteger(ByVal arguments As IReadOnlyDictionary(Of String, Object),
                                            ByVal name As String,
                                            ByVal defaultValue As Integer,
                                            ByVal minimum As Integer,
                                            ByVal maximum As Integer) As Integer
        Dim value As Object = Nothing
        If arguments Is Nothing OrElse Not TryGetArgument(arguments, name, value) Then
            Return defaultValue
        End If

        Dim parsed As Integer
        If Not Integer.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture),
                                parsed) Then
            Return defaultValue
        End If

        Return Math.Max(minimum, Math.Min(maximum, parsed))
    End Function

    ''' <summary>
    ''' Tries the dictionary's own lookup first, then scans for a key that is equal when case is
    ''' ignored, so "Sorgu" matches "sorgu" even in a case-sensitive map. If several keys match
    ''' that way, the first in enumeration order wins.
    ''' </summary>
    Private Shared Function TryGetArgument(ByVal arguments As IReadOnlyDictionary(Of String, Object),
                                           ByVal name As String,
                                           ByRef value As Object) As Boolean
        If arguments.TryGetValue(name, value) Then
            Return True
        End If

        For Each item In arguments
            If String.Equals(item.Key, name, StringComparison.OrdinalIgnoreCase) Then
                value = item.Value
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Renders one line per product, joined by Environment.NewLine; an empty or Nothing list
    ''' gives a single not-found message instead.
    ''' </summary>
    Private Shared Function FormatProducts(ByVal products As IReadOnlyList(Of StoreAssistantProductResult),
                                           Optional ByVal includeStock As Boolean = False,
                                           Optional ByVal includePrice As Boolean = False) As String
        If products Is Nothing OrElse products.Count = 0 Then Return "Uyğun məhsul tapılmadı."

        Dim culture As CultureInfo = CultureInfo.GetCultureInfo("az-Latn-AZ")
        Dim lines As New List(Of String)()
        For Each product In products
            Dim line As String = product.Name & "  •  Barkod: " &
                If(String.IsNullOrWhiteSpace(product.Barcode), "—", product.Barcode)
            If includeStock Then
                ' A missing stock balance prints as zero via GetValueOrDefault, so a row with
                ' no stock data looks the same as one with zero stock.
                line &= String.Format(culture, "  •  Qalıq: {0:N3}",
                    product.StockBalance.GetValueOrDefault())
            End If
            If includePrice Then
                ' A missing price also prints as zero, here with four decimals; the date is
                ' appended only when it is present.
                line &= String.Format(culture, "  •  Son alış: {0:N4} ₼",
                    product.PurchasePrice.GetValueOrDefault())
                If product.LastPurchaseDate.HasValue Then
                    line &= "  •  " & product.LastPurchaseDate.Value.ToString(
                        "dd.MM.yyyy", culture)
                End If
            End If
            lines.Add(line)
        Next

        Return String.Join(Environment.NewLine, lines)
    End Function

    ''' <summary>
    ''' Produces one line per account with the name, the code (a dash when blank) and the
    ''' balance to two decimals; an empty or Nothing list gives a not-found message.
    ''' </summary>
    Private Shared Function FormatAccounts(ByVal accounts As IReadOnlyList(Of StoreAssistantAccountResult)) As String
        If accounts Is Nothing OrElse accounts.Count = 0 Then Return "Uyğun cari hesab tapılmadı."

        Dim culture As CultureInfo = CultureInfo.GetCultureInfo("az-Latn-AZ")
        Return String.Join(Environment.NewLine,
            accounts.Select(Function(account) String.Format(culture,
                "{0}  •  Kod: {1}  •  Qalıq: {2:N2} ₼", account.Name,
                If(String.IsNullOrWhiteSpace(account.Code), "—", account.Code),
                account.Balance)))
    End Function
End Class
