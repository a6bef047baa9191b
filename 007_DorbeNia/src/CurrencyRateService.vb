Imports System.Globalization
Imports System.Net
Imports System.Net.Http
Imports System.Threading.Tasks
Imports System.Xml.Linq

Public Class CurrencyRateService
    Private Const CbarCurrenciesUrlFormat As String = "https://cbar.az/currencies/{0:dd.MM.yyyy}.xml"

    ''' <summary>
    ''' One static client is reused by every instance; its 5-second Timeout limits each single
    ''' request.
    ''' </summary>
    Private Shared ReadOnly SharedHttpClient As HttpClient = CreateHttpClient()

    ''' <summary>
    ''' The cache is per instance, so a new CurrencyRateService starts empty and fetches again.
    ''' </summary>
    Private _cachedUsdAzn As CurrencyRateResult
    Private _cachedAtUtc As DateTime

    Private Shared Function CreateHttpClient() As HttpClient
        Try
            ' Adds TLS 1.2 to the process-wide ServicePointManager setting without removing
            ' protocols already enabled; failures are ignored.
            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or SecurityProtocolType.Tls12
        Catch
        End Try

        Return New HttpClient With {
            .Timeout = TimeSpan.FromSeconds(5)
        }
    End Function

    Private Shared Function ParseUsdAznRate(xmlText As String, fallbackDate As DateTime) As CurrencyRateResult
        If String.IsNullOrWhiteSpace(xmlText) Then Return Nothing

        Try
            Dim xdoc = XDocument.Parse(xmlText)
            ' Matches the Code attribute case-insensitively; a missing attribute yields Nothing
            ' through ?. and simply does not match.
            Dim usd = xdoc.Descendants("Valute").
                FirstOrDefault(Function(v) String.Equals(v.Attribute("Code")?.Value, "USD", StringComparison.OrdinalIgnoreCase))

            If usd Is Nothing Then Return Nothing

            Dim valueElem = usd.Element("Value")
            If valueElem Is Nothing Then Return Nothing

            Dim rateText = valueElem.Value
            Dim rate As Decimal
            ' Invariant parsing expects a dot decimal separator, so "1.7000" gives 1.7 regardless
            ' of the machine's regional settings.
            If Not Decimal.TryParse(rateText, NumberStyles.Number, CultureInfo.InvariantCulture, rate) Then
                Return Nothing
            End If

            ' The request date is kept only when the root has no Date attribute; TryParseExact
            ' writes its result into publishedDate whenever it is called.
            Dim publishedDate = fallbackDate
            If xdoc.Root IsNot Nothing Then
                Dim dateAttr = xdoc.Root.Attribute("Date")
                If dateAttr IsNot Nothing Then
                    Date.TryParseExact(dateAttr.Value, "dd.MM.yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, publishedDate)
                End If
            End If

            Return New CurrencyRateResult With {
                .CurrencyCode = "USD",
                .AznRate = rate,
                .PublishedDate = publishedDate
            }
        Catch
            Return Nothing
        End Try
    End Function

    Public Async Function GetUsdAznRateAsync() As Task(Of CurrencyRateResult)
        ' A successful rate is reused for 6 hours; a Nothing result is never cached, so after a
        ' failure every call goes to the network again.
        If _cachedUsdAzn IsNot Nothing AndAlso DateTime.UtcNow.Subtract(_cachedAtUtc).TotalHours < 6 Then
            Return _cachedUsdAzn
        End If

        ' One 5-second budget covers all attempts together; if it runs out, the
        ' OperationCanceledException propagates to the caller rather than returning Nothing.
        Using cts As New Threading.CancellationTokenSource(TimeSpan.FromSeconds(5))
            ' Tries today and then each of the seven previous days, eight requests at most, and
            ' stops at the first date that yields a parsed USD rate.
            For i = 0 To 7
                Dim tryDate = Date.Today.AddDays(-i)
                Dim result = Await TryGetUsdAznRateAsync(tryDate, cts.Token).ConfigureAwait(False)
                If result IsNot Nothing Then
                    _cachedUsdAzn = result
                    _cachedAtUtc = DateTime.UtcNow
                    Return result
                End If
            Next
        End Using

        Return Nothing
    End Function

    Private Shared Async Function TryGetUsdAznRateAsync(rateDate As Date, ct As Threading.CancellationToken) As Task(Of CurrencyRateResult)
        ' Formats the date into the URL with zero-padded day and month separated by dots,
        ' independent of the current culture.
        Dim url = String.Format(CultureInfo.InvariantCulture, CbarCurrenciesUrlFormat, rateDate)
        Try
            Using response = Await SharedHttpClient.GetAsync(url, ct).ConfigureAwait(False)
                If Not response.IsSuccessStatusCode Then Return Nothing
                Dim xmlText = Await response.Content.ReadAsStringAsync().ConfigureAwait(False)
                Return ParseUsdAznRate(xmlText, rateDate)
            End Using
        Catch ex As OperationCanceledException
            Throw
        Catch
            Return Nothing
        End Try
    End Function
End Class
