Imports System.IO
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Wraps the fiscal register's HTTP API so that callers can manage the shift, print reports, read
''' printer status and register sales and returns as async calls. Every public operation goes
''' through SendGetAsync or SendPostAsync into SendAsync. SendAsync logs in on demand, builds the
''' URL from the configured address, logs the masked request and response, and turns failures into
''' DataPayCashRegisterException. The instance holds one access token. LoginAsync sets it, every
''' authorized request sends it, and a 401 clears it so the next attempt logs in again. Device error
''' codes are mapped to local messages in TranslateError.
''' </summary>
Friend Class DataPayCashRegister
    Private Const DefaultPort As Integer = 2222
    Private ReadOnly _endpointAddress As String
    Private ReadOnly _port As Integer
    Private ReadOnly _userName As String
    Private ReadOnly _password As String
    ''' <summary>
    ''' Set only by LoginAsync and cleared by SendAsync on a 401; an empty value makes
    ''' EnsureLoggedInAsync log in before the next authorized call.
    ''' </summary>
    Private _accessToken As String

    ''' <summary>
    ''' Null arguments become empty strings, and a port of zero or less falls back to DefaultPort
    ''' 2222. The password is kept exactly as given, without trimming.
    ''' </summary>
    Public Sub New(endpointAddress As String, port As Integer, userName As String, password As String)
        _endpointAddress = If(endpointAddress, "").Trim()
        _port = If(port > 0, port, DefaultPort)
        _userName = If(userName, "").Trim()
        _password = If(password, "")
    End Sub

    ''' <summary>
    ''' A document call counts as successful only if it returns a non-blank documentId, so an empty
    ''' 2xx body still fails here with codes 0/0.
    ''' </summary>
    Private Shared Sub ValidateDocumentResponse(response As DataPayDocumentResponse, operationName As String)
        If response Is Nothing OrElse String.IsNullOrWhiteSpace(response.DocumentId) Then
            Throw New DataPayCashRegisterException(0, 0, "DataPay " & operationName & " cavabında documentId gəlmədi.", "")
        End If
    End Sub

    ''' <summary>
    ''' Leading slashes are stripped from the endpoint, so "/shift/status" and "shift/status" both
    ''' give the base URL followed by "/shift/status".
    ''' </summary>
    Private Function BuildUrl(endpoint As String) As String
        Dim normalizedEndpoint = If(endpoint, "").Trim().TrimStart("/"c)
        Dim baseApiUrl = BuildBaseApiUrl()
        Return baseApiUrl.TrimEnd("/"c) & "/" & normalizedEndpoint
    End Function

    ''' <summary>
    ''' The address is checked on every request, not in the constructor, so an empty address fails
    ''' only when the first call is made.
    ''' </summary>
    Private Function BuildBaseApiUrl() As String
        If String.IsNullOrWhiteSpace(_endpointAddress) Then
            Throw New DataPayCashRegisterException(0, 0, "DataPay IP ünvanı boşdur.", "")
        End If

        Dim baseUrl = _endpointAddress.Trim().TrimEnd("/"c)
        If Not baseUrl.StartsWith("http://", StringComparison.OrdinalIgnoreCase) AndAlso
           Not baseUrl.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            baseUrl = "http://" & baseUrl
        End If

        Dim uriBuilder As New UriBuilder(baseUrl)
        If uriBuilder.Port <= 0 OrElse uriBuilder.Port = 80 Then uriBuilder.Port = _port

        ' The path always ends in "api". An empty path becomes "api", "v1" becomes "v1/api", and
        ' "v1/api" stays as it is.
        Dim apiPath = If(uriBuilder.Path, "").Trim("/"c)
        If String.IsNullOrWhiteSpace(apiPath) Then
            apiPath = "api"
        ElseIf Not apiPath.Equals("api", StringComparison.OrdinalIgnoreCase) AndAlso
               Not apiPath.EndsWith("/api", StringComparison.OrdinalIgnoreCase) Then
            apiPath &= "/api"
        End If
        uriBuilder.Path = apiPath

        Return uriBuilder.Uri.ToString().TrimEnd("/"c)
    End Function

    ''' <summary>
    ''' errorCode starts as the HTTP status, and a numeric "code" in the JSON body overrides it. A
    ''' "message" in the body replaces the default text, and a body that is not JSON leaves both
    ''' defaults in place.
    ''' </summary>
    Private Shared Function BuildException(response As HttpResponseMessage, responseContent As String) As DataPayCashRegisterException
        Dim errorCode As Integer = CInt(response.StatusCode)
        Dim message As String = "DataPay xəta qaytardı. HTTP status: " & CInt(response.StatusCode).ToString()
        Try
            If Not String.IsNullOrWhiteSpace(responseContent) Then
                Dim obj = JObject.Parse(responseContent)
                ' If "code" exists but is not an integer, TryParse sets errorCode to 0, so the
                ' message falls through to the fallback text.
                If obj("code") IsNot Nothing Then Integer.TryParse(obj("code").ToString(), errorCode)
                If obj("message") IsNot Nothing Then message = obj("message").ToString()
            End If
        Catch
        End Try

        ' The HTTP status and the resolved code are kept separately in the exception. Because the
        ' code defaults to the status, a bare HTTP 404 with no body is also translated as case
        ' 404.
        Return New DataPayCashRegisterException(CInt(response.StatusCode), errorCode, TranslateError(errorCode, message), responseContent)
    End Function

    ''' <summary>
    ''' For a known code, the local text replaces the server message. Any other code returns the
    ''' server message, or a generic text when that message is blank.
    ''' </summary>
    Private Shared Function TranslateError(errorCode As Integer, fallbackMessage As String) As String
        Select Case errorCode
            Case 51
                Return "DataPay URL xətası verdi. Endpoint/base URL yoxlanmalıdır."
            Case 53
                Return "DataPay növbəsi artıq açıqdır."
            Case 54
                Return "Datapay kassadan pul götürmə üçün balans mənfiyə düşür."
            Case 401
                Return "DataPay login sessiyası etibarsızdır. İstifadəçi adı və şifrəni yoxlayın."
            Case 403
                Return "DataPay istifadəçi roluna icazə vermədi."
            Case 404
                Return "DataPay PIN/şifrə yanlışdır."
            Case 503
                Return "DataPay növbə statusu uyğun deyil. Növbənin açıq olduğunu yoxlayın."
            Case 504
                Return "DataPay növbə müddəti keçib. Növbəni bağlayıb yenidən açın."
            Case 607
                Return "DataPay ümumi məbləği qəbul etmədi."
            Case 610
                Return "DataPay məhsul siyahısını boş qəbul etdi."
            Case 611
                Return "DataPay məhsul cəmləri ilə ümumi məbləğ arasında uyğunsuzluq tapdı."
            Case 612
                Return "DataPay məhsul kod tipi səhvi verdi."
            Case 613
                Return "DataPay ƏDV toplamlarını qəbul etmədi."
            Case 616
                Return "DataPay məhsul ƏDV tipini qəbul etmədi."
            Case 617
                Return "DataPay məhsul vahid tipini qəbul etmədi."
            Case 1205, 1206
                Return "DataPay məhsul adlarını emal edə bilmədi. Məhsul adlarında xüsusi simvolları yoxlayın."
        End Select

        Return If(String.IsNullOrWhiteSpace(fallbackMessage), "DataPay bilinməyən xəta verdi.", fallbackMessage)
    End Function

    ''' <summary>
    ''' The stored token appears only in masked form, and the request body goes through the same
    ''' field masking as responses.
    ''' </summary>
    Private Function BuildRequestLog(method As String, url As String, jsonContent As String, requiresAuth As Boolean) As JObject
        Dim log As New JObject()
        log("Provider") = "DATAPAY"
        log("Metod") = method
        log("URL") = url
        log("Authorization") = If(requiresAuth, MaskToken(_accessToken), "")
        If Not String.IsNullOrWhiteSpace(jsonContent) Then log("Data") = JToken.Parse(MaskSensitiveJson(jsonContent))
        Return log
    End Function

    ''' <summary>
    ''' A body that is not JSON is logged as raw text, since the parse in the Try fails and falls
    ''' into the Catch.
    ''' </summary>
    Private Shared Function BuildResponseLog(statusCode As Integer, responseContent As String) As JObject
        Dim log As New JObject()
        log("Provider") = "DATAPAY"
        log("StatusCode") = statusCode
        If String.IsNullOrWhiteSpace(responseContent) Then
            log("Data") = ""
        Else
            Try
                log("Data") = JToken.Parse(MaskSensitiveJson(responseContent))
            Catch
                log("Data") = responseContent
            End Try
        End If
        Return log
    End Function

    ''' <summary>
    ''' Returns the input unchanged when it is not valid JSON, so callers that parse the result
    ''' again must handle that case themselves.
    ''' </summary>
    Private Shared Function MaskSensitiveJson(json As String) As String
        Try
            Dim token = JToken.Parse(json)
            MaskSensitiveToken(token)
            Return token.ToString(Formatting.Indented)
        Catch
            Return json
        End Try
    End Function

    ''' <summary>
    ''' Walks objects and arrays recursively. Field names are compared case-insensitively against a
    ''' fixed list, and matching values become "***" at any depth.
    ''' </summary>
    Private Shared Sub MaskSensitiveToken(token As JToken)
        If token Is Nothing Then Exit Sub
        If token.Type = JTokenType.Object Then
            ' The loop runs over a snapshot list because assigning prop.Value replaces a child of
            ' the object that is being iterated.
            For Each prop In token.Children(Of JProperty)().ToList()
                Dim propName = prop.Name.ToLowerInvariant()
                If propName = "password" OrElse propName = "access_token" OrElse propName = "accesstoken" OrElse propName = "token" Then
                    prop.Value = "***"
                Else
                    MaskSensitiveToken(prop.Value)
                End If
            Next
        ElseIf token.Type = JTokenType.Array Then
            For Each item In token.Children().ToList()
                MaskSensitiveToken(item)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Short tokens are fully hidden. Longer ones keep four characters at each end, so a
    ''' 12-character "abcdefghijkl" becomes "abcd***ijkl".
    ''' </summary>
    Private Shared Function MaskToken(token As String) As String
        If String.IsNullOrWhiteSpace(token) Then Return ""
        If token.Length <= 8 Then Return "***"
        Return token.Substring(0, 4) & "***" & token.Substring(token.Length - 4)
    End Function

    ''' <summary>
    ''' Appends a titled, timestamped entry to Log/LogJson.json under the application folder. Every
    ''' error is swallowed, so a logging problem never stops a register operation.
    ''' </summary>
    Private Shared Sub AddToLog(message As String, isResponse As Boolean)
        Try
            Dim logDirectory = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
            If Not Directory.Exists(logDirectory) Then
                Directory.CreateDirectory(logDirectory)
            End If

            Dim logFilePath As String = Path.Combine(logDirectory, "LogJson.json")
            Dim maskedMessage As String = message
            Try
                ' Valid JSON is only re-indented here; masking has already been applied by
                ' BuildRequestLog or BuildResponseLog.
                maskedMessage = JToken.Parse(message).ToString(Formatting.Indented)
            Catch
            End Try

            Dim title As String = If(isResponse,
                "********** DATAPAY KASSADAN CAVAB ALINDI **********",
                "********** DATAPAY KASSAYA MƏLUMAT GÖNDƏRİLDİ **********")
            Dim logEntry As String = Environment.NewLine & title & Environment.NewLine &
                "TARIX: [" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "]" & Environment.NewLine &
                maskedMessage & Environment.NewLine &
                "-----------------------------------------" & Environment.NewLine

            File.AppendAllText(logFilePath, logEntry, Encoding.UTF8)

            Dim currentLog = File.ReadAllLines(logFilePath, Encoding.UTF8)
            ' The file is re-read after each append. Past 1200 lines, it is rewritten with the
            ' newest 900, so 1250 lines skip 350 and keep 900.
            If currentLog.Length > 1200 Then
                File.WriteAllLines(logFilePath, currentLog.Skip(currentLog.Length - 900).ToArray(), Encoding.UTF8)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns the shift state that EnsureShiftOpenAsync checks before sales.
    ''' </summary>
    Public Async Function ShiftStatusAsync() As Task(Of DataPayShiftStatusResponse)
        Return Await SendGetAsync(Of DataPayShiftStatusResponse)("shift/status", True)
    End Function

    ''' <summary>
    ''' A null response counts as a closed shift. Code 503 is reused so that callers can treat this
    ''' the same as the device's own shift-status error.
    ''' </summary>
    Public Async Function EnsureShiftOpenAsync(cashierName As String) As Task
        Dim status = Await ShiftStatusAsync()
        If status Is Nothing OrElse Not status.IsOpen Then
            Throw New DataPayCashRegisterException(0, 503, "DataPay növbəsi bağlıdır. Satışdan əvvəl növbəni açın.", "")
        End If
    End Function

    ''' <summary>
    ''' The response body is read as a plain Object and discarded; only a non-success status causes
    ''' an exception.
    ''' </summary>
    Public Async Function OpenShiftAsync(cashierName As String) As Task
        Await SendPostAsync(Of DataPayCashierRequest, Object)("shift/open", New DataPayCashierRequest() With {.CashierName = cashierName}, True)
    End Function

    ''' <summary>
    ''' Closing the shift is a GET request that returns a typed result.
    ''' </summary>
    Public Async Function CloseShiftAsync() As Task(Of DataPayCloseShiftResponse)
        Return Await SendGetAsync(Of DataPayCloseShiftResponse)("shift/close", True)
    End Function

    ''' <summary>
    ''' Any response body is discarded, so only failures are visible to the caller.
    ''' </summary>
    Public Async Function XReportAsync() As Task
        Await SendGetAsync(Of Object)("report/xreport", True)
    End Function

    Public Async Function PrinterStatusAsync() As Task(Of DataPayPrinterStatusResponse)
        Return Await SendGetAsync(Of DataPayPrinterStatusResponse)("printer/status", True)
    End Function

    ''' <summary>
    ''' Posts the sale and then requires a documentId, so callers never receive a response without a
    ''' document reference.
    ''' </summary>
    Public Async Function CreateSaleAsync(request As DataPaySaleRequest) As Task(Of DataPayDocumentResponse)
        Dim response = Await SendPostAsync(Of DataPaySaleRequest, DataPayDocumentResponse)("sale/create", request, True)
        ValidateDocumentResponse(response, "satış")
        Return response
    End Function

    ''' <summary>
    ''' Same flow as CreateSaleAsync, using the return endpoint and the same request type.
    ''' </summary>
    Public Async Function CreateSaleReturnAsync(request As DataPaySaleRequest) As Task(Of DataPayDocumentResponse)
        Dim response = Await SendPostAsync(Of DataPaySaleRequest, DataPayDocumentResponse)("salereturn/create", request, True)
        ValidateDocumentResponse(response, "qaytarma")
        Return response
    End Function

    ''' <summary>
    ''' GET and POST helpers always allow one retry after a 401.
    ''' </summary>
    Private Async Function SendGetAsync(Of TResponse)(endpoint As String, requiresAuth As Boolean) As Task(Of TResponse)
        Return Await SendAsync(Of Object, TResponse)(HttpMethod.Get, endpoint, Nothing, requiresAuth, True)
    End Function

    Private Async Function SendPostAsync(Of TRequest, TResponse)(endpoint As String, request As TRequest, requiresAuth As Boolean) As Task(Of TResponse)
        Return Await SendAsync(Of TRequest, TResponse)(HttpMethod.Post, endpoint, request, requiresAuth, True)
    End Function

    ''' <summary>
    ''' Requests are logged before they are sent, and responses before their status is checked, so
    ''' failed calls still leave a full log entry.
    ''' </summary>
    Private Async Function SendAsync(Of TRequest, TResponse)(method As HttpMethod, endpoint As String, requestData As TRequest, requiresAuth As Boolean, retryUnauthorized As Boolean) As Task(Of TResponse)
        ' Logging in here happens outside the Try below, so a login failure reaches the caller
        ' directly from the nested login call.
        If requiresAuth Then Await EnsureLoggedInAsync()

        Dim url = BuildUrl(endpoint)
        Dim requestJson As String = Nothing
        If requestData IsNot Nothing Then
            ' Null properties are left out of the JSON. A request with no data sends no body and
            ' no content type.
            requestJson = JsonConvert.SerializeObject(requestData, New JsonSerializerSettings With {.NullValueHandling = NullValueHandling.Ignore})
        End If
        AddToLog(BuildRequestLog(method.Method, url, requestJson, requiresAuth).ToString(), False)
        PerakendeSatisLogger.Info("DATAPAY_REQUEST", "Method=" & method.Method & "; Endpoint=" & endpoint & "; Url=" & url)

        Try
            ' A new client is created for each request with a 35-second timeout; when the timeout
            ' expires, the call surfaces as TaskCanceledException.
            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromSeconds(35)
                Using request As New HttpRequestMessage(method, url)
                    ' The token is sent as the raw header value without a scheme prefix, and
                    ' TryAddWithoutValidation keeps the header from being rejected for its format.
                    If requiresAuth Then request.Headers.TryAddWithoutValidation("Authorization", _accessToken)
                    If requestJson IsNot Nothing Then
                        request.Content = New StringContent(requestJson, Encoding.UTF8, "application/json")
                    End If

                    Dim response = Await client.SendAsync(request)
                    Dim responseContent = Await response.Content.ReadAsStringAsync()
                    AddToLog(BuildResponseLog(CInt(response.StatusCode), responseContent).ToString(), True)
                    PerakendeSatisLogger.Info("DATAPAY_RESPONSE", "Endpoint=" & endpoint & "; Status=" & CInt(response.StatusCode).ToString())

                    If response.IsSuccessStatusCode Then
                        ' An empty success body produces a new TResponse through its parameterless
                        ' constructor instead of Nothing, which ValidateDocumentResponse then
                        ' rejects for document calls.
                        If String.IsNullOrWhiteSpace(responseContent) Then Return Activator.CreateInstance(Of TResponse)()
                        Return JsonConvert.DeserializeObject(Of TResponse)(responseContent)
                    End If

                    ' After clearing the token and logging in again, the request is resent once
                    ' with retryUnauthorized False, so a second 401 goes to BuildException instead
                    ' of looping.
                    If response.StatusCode = Global.System.Net.HttpStatusCode.Unauthorized AndAlso requiresAuth AndAlso retryUnauthorized Then
                        _accessToken = Nothing
                        Await LoginAsync()
                        Return Await SendAsync(Of TRequest, TResponse)(method, endpoint, requestData, True, False)
                    End If

                    ' This exception is caught by the first Catch below and rethrown as it is, so
                    ' it is not wrapped as a connection error.
                    Throw BuildException(response, responseContent)
                End Using
            End Using
        Catch ex As DataPayCashRegisterException
            PerakendeSatisLogger.Write("DATAPAY_ERROR", ex, "Endpoint=" & endpoint)
            Throw
        Catch ex As TaskCanceledException
            ' The original cancellation message goes only to the log; callers see a fixed timeout
            ' message with codes 0/0.
            Dim timeoutEx = New DataPayCashRegisterException(0, 0, "DataPay ilə əlaqə vaxtı bitdi. IP/port və şəbəkəni yoxlayın.", "")
            PerakendeSatisLogger.Write("DATAPAY_TIMEOUT", timeoutEx, "Endpoint=" & endpoint & "; Original=" & ex.Message)
            Throw timeoutEx
        Catch ex As Exception
            ' Any other failure, such as an unreachable host or a JSON deserialization error,
            ' becomes codes 0/0 with the original message attached.
            Dim connectionEx = New DataPayCashRegisterException(0, 0, "DataPay ilə əlaqə zamanı xəta: " & ex.Message, "")
            PerakendeSatisLogger.Write("DATAPAY_CONNECTION_ERROR", connectionEx, "Endpoint=" & endpoint)
            Throw connectionEx
        End Try
    End Function

    ''' <summary>
    ''' Posted without authorization, so this call neither recurses into EnsureLoggedInAsync nor
    ''' retries on a 401. The token is stored only when the response actually contains one.
    ''' </summary>
    Public Async Function LoginAsync() As Task(Of DataPayLoginResponse)
        Dim request As New DataPayLoginRequest() With {
            .UserName = _userName,
            .Password = _password
        }
        Dim response = Await SendPostAsync(Of DataPayLoginRequest, DataPayLoginResponse)("account/login", request, False)
        If response Is Nothing OrElse String.IsNullOrWhiteSpace(response.AccessToken) Then
            Throw New DataPayCashRegisterException(0, 0, "DataPay login cavabında token gəlmədi.", "")
        End If
        _accessToken = response.AccessToken
        Return response
    End Function

    ''' <summary>
    ''' Logs in lazily, only while no token is held; the token is replaced only by a new login or
    ''' cleared after a 401.
    ''' </summary>
    Public Async Function EnsureLoggedInAsync() As Task
        If String.IsNullOrWhiteSpace(_accessToken) Then
            Await LoginAsync()
        End If
    End Function

    ''' <summary>
    ''' Uses the same authorized GET flow, so an expired token is refreshed once before the info is
    ''' returned.
    ''' </summary>
    Public Async Function TokenInfoAsync() As Task(Of DataPayTokenInfoResponse)
        Return Await SendGetAsync(Of DataPayTokenInfoResponse)("account/info", True)
    End Function
End Class
