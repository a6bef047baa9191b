Imports System.Globalization
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Holds the connection settings and the access token for one device. Every public operation posts
''' a JSON request through SendRequestAsync and reads the reply with the tolerant lookup helpers,
''' which match names case-insensitively and fall back to a nested "data" object.
''' </summary>
Friend Class OmnitechCashRegister
    ''' <summary>
    ''' These values go into checkData.check_type, which tells the device which operation is
    ''' requested. The date-range report passes its own value inline instead of using a constant.
    ''' </summary>
    Private Const LoginCheckType As String = "40"
    Private Const InfoCheckType As String = "41"
    Private Const ShiftStatusCheckType As String = "14"
    Private Const OpenShiftCheckType As String = "15"
    Private Const CloseShiftCheckType As String = "13"
    Private Const XReportCheckType As String = "12"
    Private Const ReceiptCopyCheckType As String = "11"

    Private ReadOnly _endpointAddress As String
    Private ReadOnly _portAndPath As String
    Private ReadOnly _userName As String
    Private ReadOnly _password As String
    ''' <summary>
    ''' Only LoginAsync sets this. Every later call reuses it for the life of the instance, and only
    ''' an empty value triggers a new login.
    ''' </summary>
    Private _accessToken As String

    ''' <summary>
    ''' A null argument becomes an empty string, so the later checks need only test for blank
    ''' values. Address, path and user name are trimmed, but the password is kept exactly as given.
    ''' </summary>
    Public Sub New(endpointAddress As String, portAndPath As String, userName As String, password As String)
        _endpointAddress = If(endpointAddress, "").Trim()
        _portAndPath = If(portAndPath, "").Trim()
        _userName = If(userName, "").Trim()
        _password = If(password, "")
    End Sub

    Public ReadOnly Property AccessToken As String
        Get
            Return _accessToken
        End Get
    End Property

    ''' <summary>
    ''' LoginAsync runs this check before any network call. An empty address, a bad port, an empty
    ''' user or an empty password fails at once with code 0 and an empty response body.
    ''' </summary>
    Private Sub ValidateConnectionSettings()
        If String.IsNullOrWhiteSpace(_endpointAddress) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech IP ünvanı boşdur.", "")
        End If
        ' The returned URL is discarded. The call is here so that a malformed port/path setting
        ' fails before the user and password checks.
        BuildUrl()
        If String.IsNullOrWhiteSpace(_userName) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech istifadəçi adı boşdur.", "")
        End If
        If String.IsNullOrWhiteSpace(_password) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech şifrəsi boşdur.", "")
        End If
    End Sub

    Private Function BuildUrl() As String
        Dim address As String = _endpointAddress.Trim()
        If Not address.StartsWith("http://", StringComparison.OrdinalIgnoreCase) AndAlso Not address.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            address = "http://" & address
        End If

        ' Backslashes are turned into slashes and leading slashes are removed. The first segment
        ' is then always the port text and the rest is the optional path.
        Dim path As String = _portAndPath.Replace("\"c, "/"c).Trim().TrimStart("/"c)
        Dim slashIndex As Integer = path.IndexOf("/"c)
        Dim portText As String = If(slashIndex >= 0, path.Substring(0, slashIndex), path)
        Dim restPath As String = If(slashIndex >= 0, path.Substring(slashIndex + 1).Trim("/"c), "")

        Dim port As Integer
        ' Text that is not a number, zero, a negative value or anything above 65535 is rejected.
        ' This also covers an empty setting, because TryParse fails on "".
        If Not Integer.TryParse(portText, port) OrElse port <= 0 OrElse port > 65535 Then
            Throw New OmnitechCashRegisterException(0, "Omnitech port/yol dəyəri düzgün deyil. Nümunə: 8989/v2", "")
        End If

        ' The port from the setting replaces any port written in the address. The path is replaced
        ' only when a rest path exists.
        Dim builder As New UriBuilder(address) With {
            .Port = port
        }
        If Not String.IsNullOrWhiteSpace(restPath) Then
            builder.Path = "/" & restPath
        End If

        Return builder.Uri.ToString()
    End Function

    ''' <summary>
    ''' Every request built in this file is nested under a top-level "requestData" property before
    ''' it is sent.
    ''' </summary>
    Private Shared Function WrapRequestData(requestData As JObject) As JObject
        Dim root As New JObject()
        root.Add("requestData", requestData)
        Return root
    End Function

    Private Shared Function CreateCheckData(checkType As String) As JObject
        Return New JObject() From {
            {"check_type", checkType}
        }
    End Function

    ''' <summary>
    ''' An empty or whitespace body gives an empty object. SendRequestAsync then reads its missing
    ''' "code" as 0.
    ''' </summary>
    Private Shared Function ParseResponse(responseBody As String) As JObject
        If String.IsNullOrWhiteSpace(responseBody) Then
            Return New JObject()
        End If

        Try
            Dim token As JToken = JToken.Parse(responseBody)
            If token.Type = JTokenType.Object Then
                Return DirectCast(token, JObject)
            End If
            ' An array or a primitive reply is placed under "data", so callers can always work
            ' with an object.
            Return New JObject() From {
                {"data", token}
            }
        Catch ex As JsonException
            ' Carries the raw body so that the caller can see what the device actually returned.
            Throw New OmnitechCashRegisterException(0, "Omnitech cavabı JSON formatında deyil.", responseBody)
        End Try
    End Function

    ''' <summary>
    ''' Uses the first of message, desc or description found at the top level, then inside "data".
    ''' If none is present, a fixed generic text is used.
    ''' </summary>
    Private Shared Function BuildException(errorCode As Integer, response As JObject, responseBody As String) As OmnitechCashRegisterException
        Dim message As String = ResponseString(response, "message", "desc", "description")
        If String.IsNullOrWhiteSpace(message) Then message = "Omnitech naməlum xəta qaytardı."
        Return New OmnitechCashRegisterException(errorCode, message, responseBody)
    End Function

    ''' <summary>
    ''' The description text decides first. If it says nothing clear, explicit status fields are
    ''' checked, and the result is closed when no evidence is found.
    ''' </summary>
    Private Shared Function ParseShiftOpen(response As JObject, description As String) As Boolean
        Dim d As String = If(description, "").Trim().ToLowerInvariant()
        ' The closed keywords are tested before the open ones, so a text that contains both counts
        ' as closed.
        If d.Contains("close") OrElse d.Contains("bağlı") Then Return False
        If d.Contains("open") OrElse d.Contains("açıq") Then Return True

        ' Top-level fields take precedence over fields inside the nested "data" object.
        For Each obj In New List(Of JObject) From {response, ResponseDataObject(response)}
            Dim shiftValue As JToken = FindProperty(obj, "shiftStatus", "shift_status", "shift_open", "isOpen")
            If shiftValue Is Nothing Then Continue For
            Dim isOpen As Boolean
            ' A JSON boolean prints as "True" or "False", which TryParse accepts, and string forms
            ' such as "true" work too.
            If Boolean.TryParse(shiftValue.ToString(), isOpen) Then Return isOpen
            Dim numeric As Integer
            ' Any non-zero integer counts as open. For example, {"data":{"shift_open":1}} with an
            ' empty description gives True, and 0 gives False. Values that parse as neither are
            ' skipped.
            If Integer.TryParse(shiftValue.ToString(), numeric) Then Return numeric <> 0
        Next

        Return False
    End Function

    ''' <summary>
    ''' Never returns Nothing. A missing or non-object "data" value gives an empty object, so
    ''' chained lookups need no null checks.
    ''' </summary>
    Private Shared Function ResponseDataObject(response As JObject) As JObject
        If response Is Nothing Then Return New JObject()
        Dim dataToken As JToken = FindProperty(response, "data")
        If dataToken IsNot Nothing AndAlso dataToken.Type = JTokenType.Object Then
            Return DirectCast(dataToken, JObject)
        End If
        Return New JObject()
    End Function

    ''' <summary>
    ''' Looks for the first matching property at the top level, then inside "data". A JSON null at
    ''' the top level is skipped so that the nested value can still win.
    ''' </summary>
    Private Shared Function ResponseString(response As JObject, ParamArray names As String()) As String
        Dim token As JToken = FindProperty(response, names)
        If token IsNot Nothing AndAlso token.Type <> JTokenType.Null Then
            Return token.ToString()
        End If

        Dim dataObject As JObject = ResponseDataObject(response)
        Dim nestedToken As JToken = FindProperty(dataObject, names)
        If nestedToken IsNot Nothing AndAlso nestedToken.Type <> JTokenType.Null Then
            Return nestedToken.ToString()
        End If

        Return ""
    End Function

    ''' <summary>
    ''' A missing or non-numeric value gives 0, because TryParse leaves the number at its default.
    ''' Values outside the Integer range also give 0.
    ''' </summary>
    Private Shared Function ResponseInteger(response As JObject, ParamArray names As String()) As Integer
        Dim text As String = ResponseString(response, names)
        Dim number As Integer
        Integer.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, number)
        Return number
    End Function

    ''' <summary>
    ''' Unlike ResponseString, this looks only in the object it is given, with no "data" fallback.
    ''' </summary>
    Private Shared Function ObjectString(source As JObject, ParamArray names As String()) As String
        Dim token As JToken = FindProperty(source, names)
        If token Is Nothing OrElse token.Type = JTokenType.Null Then Return ""
        Return token.ToString()
    End Function

    ''' <summary>
    ''' Same as ResponseInteger but without the "data" fallback. A missing or unparsable value gives
    ''' 0.
    ''' </summary>
    Private Shared Function ObjectInteger(source As JObject, ParamArray names As String()) As Integer
        Dim number As Integer
        Integer.TryParse(ObjectString(source, names), NumberStyles.Integer, CultureInfo.InvariantCulture, number)
        Return number
    End Function

    ''' <summary>
    ''' The source's property order wins over the order of the names. For
    ''' {"token":"a","access_token":"b"}, a search for ("access_token","token") returns "a".
    ''' </summary>
    Private Shared Function FindProperty(source As JObject, ParamArray names As String()) As JToken
        If source Is Nothing Then Return Nothing
        For Each prop In source.Properties()
            For Each name In names
                If prop.Name.Equals(name, StringComparison.OrdinalIgnoreCase) Then
                    Return prop.Value
                End If
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The data is deep-cloned, so masking never changes the live request or response. LoginAsync
    ''' still reads the real token from the parsed reply after it has been logged.
    ''' </summary>
    Private Shared Function BuildLogPayload(operationName As String, data As JObject, statusCode As Integer?) As JObject
        Dim payload As New JObject() From {
            {"Provider", "OMNITECH"},
            {"Operation", operationName},
            {"Data", If(data Is Nothing, New JObject(), DirectCast(data.DeepClone(), JToken))}
        }
        If statusCode.HasValue Then
            payload("StatusCode") = statusCode.Value
        End If
        MaskSensitiveToken(payload)
        Return payload
    End Function

    ''' <summary>
    ''' Walks objects and arrays recursively. It replaces the values of password, access_token,
    ''' accesstoken and token, compared case-insensitively, with "***", at any depth.
    ''' </summary>
    Private Shared Sub MaskSensitiveToken(token As JToken)
        If token Is Nothing Then Return
        If token.Type = JTokenType.Object Then
            ' Iterates over a snapshot of the properties, so replacing a value does not disturb
            ' the enumeration.
            For Each prop In token.Children(Of JProperty)().ToList()
                Dim name As String = prop.Name.ToLowerInvariant()
                If name = "password" OrElse name = "access_token" OrElse name = "accesstoken" OrElse name = "token" Then
                    prop.Value = "***"
                Else
                    MaskSensitiveToken(prop.Value)
                End If
            Next
        ElseIf token.Type = JTokenType.Array Then
            For Each child In token.Children().ToList()
                MaskSensitiveToken(child)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Appends a titled, timestamped block to Log\LogJson.json under the application base
    ''' directory. Any I/O failure is swallowed, so logging can never break a device operation.
    ''' </summary>
    Private Shared Sub AddToLog(payload As JObject, isResponse As Boolean)
        Try
            Dim logDir As String = System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "Log")
            System.IO.Directory.CreateDirectory(logDir)
            Dim path As String = System.IO.Path.Combine(logDir, "LogJson.json")
            Dim title As String = If(isResponse, "********** OMNITECH KASSADAN CAVAB ALINDI **********", "********** OMNITECH KASSAYA MƏLUMAT GÖNDƏRİLDİ **********")
            Dim content As String = System.Environment.NewLine & title & System.Environment.NewLine & _
                                   "TARİX: [" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "]" & System.Environment.NewLine & _
                                   payload.ToString(Newtonsoft.Json.Formatting.Indented) & System.Environment.NewLine & _
                                   "-----------------------------------------" & System.Environment.NewLine
            System.IO.File.AppendAllText(path, content, System.Text.Encoding.UTF8)
            ' The whole file is read back after each append to check its size.
            Dim lines As String() = System.IO.File.ReadAllLines(path, System.Text.Encoding.UTF8)
            If lines.Length > 1200 Then
                System.IO.File.WriteAllLines(path, lines.Skip(lines.Length - 900).ToArray(), System.Text.Encoding.UTF8)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends the credentials and stores the returned token for all later calls. A reply without a
    ''' token throws, and the compact reply goes into the exception.
    ''' </summary>
    Public Async Function LoginAsync() As Task(Of OmnitechLoginResponse)
        ValidateConnectionSettings()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(LoginCheckType))
        requestData.Add("name", _userName)
        requestData.Add("password", _password)

        Dim response As JObject = Await SendRequestAsync("toLogin", WrapRequestData(requestData), 10)
        ' Accepts any of three spellings, found at the top level or inside "data".
        Dim token As String = ResponseString(response, "access_token", "accessToken", "token")
        If String.IsNullOrWhiteSpace(token) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech login cavabında token gəlmədi.", response.ToString(Formatting.None))
        End If

        _accessToken = token
        Return New OmnitechLoginResponse() With {
            .AccessToken = token
        }
    End Function

    ''' <summary>
    ''' Logs in lazily, only when no token is held yet. Every public device operation calls this
    ''' first.
    ''' </summary>
    Public Async Function EnsureLoggedInAsync() As Task
        If String.IsNullOrWhiteSpace(_accessToken) Then
            Await LoginAsync()
        End If
    End Function

    ''' <summary>
    ''' Reads only the nested "data" object. A field that is absent gives "" or 0 rather than an
    ''' error.
    ''' </summary>
    Public Async Function GetInfoAsync() As Task(Of OmnitechInfoResponse)
        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(InfoCheckType))
        requestData.Add("access_token", _accessToken)

        Dim response As JObject = Await SendRequestAsync("getInfo", WrapRequestData(requestData), 10)
        Dim dataObject As JObject = ResponseDataObject(response)
        Return New OmnitechInfoResponse() With {
            .CashRegisterModel = ObjectString(dataObject, "cashregister_model"),
            .CompanyName = ObjectString(dataObject, "company_name"),
            .CompanyTaxNumber = ObjectString(dataObject, "company_tax_number"),
            .FirmwareVersion = ObjectString(dataObject, "firmware_version"),
            .ObjectName = ObjectString(dataObject, "object_name"),
            .ObjectAddress = ObjectString(dataObject, "object_address"),
            .State = ObjectString(dataObject, "state"),
            .LastDocumentNumber = ObjectInteger(dataObject, "last_doc_number")
        }
    End Function

    ''' <summary>
    ''' Returns both the parsed open flag and the raw description, so callers can show the device's
    ''' own text.
    ''' </summary>
    Public Async Function ShiftStatusAsync() As Task(Of OmnitechShiftStatusResponse)
        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(ShiftStatusCheckType))
        requestData.Add("access_token", _accessToken)

        Dim response As JObject = Await SendRequestAsync("ShiftStatus", WrapRequestData(requestData), 10)
        ' The lookup order here (desc first) differs from BuildException (message first). The same
        ' reply can therefore give different texts in the two places.
        Dim description As String = ResponseString(response, "desc", "description", "message")
        Dim isOpen As Boolean = ParseShiftOpen(response, description)

        Return New OmnitechShiftStatusResponse() With {
            .IsOpen = isOpen,
            .Description = description
        }
    End Function

    ''' <summary>
    ''' Raises code 503 when the shift is not open. The sale and return paths call it before sending
    ''' a document.
    ''' </summary>
    Public Async Function EnsureShiftOpenAsync() As Task
        Dim status As OmnitechShiftStatusResponse = Await ShiftStatusAsync()
        If status Is Nothing OrElse Not status.IsOpen Then
            Throw New OmnitechCashRegisterException(503, "Omnitech növbəsi bağlıdır. Satışdan əvvəl növbəni açın.", "")
        End If
    End Function

    ''' <summary>
    ''' The reply is not read here. Failures surface only through the HTTP status or the result code
    ''' checks in SendRequestAsync.
    ''' </summary>
    Public Async Function OpenShiftAsync() As Task
        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(OpenShiftCheckType))
        requestData.Add("access_token", _accessToken)

        Await SendRequestAsync("openShift", WrapRequestData(requestData), 15)
    End Function

    ''' <summary>
    ''' Uses a 25-second timeout, longer than the 15 seconds used for opening a shift.
    ''' </summary>
    Public Async Function CloseShiftAsync() As Task
        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(CloseShiftCheckType))
        requestData.Add("access_token", _accessToken)

        Await SendRequestAsync("closeShift", WrapRequestData(requestData), 25)
    End Function

    ''' <summary>
    ''' Uses a 20-second timeout. As with the shift commands, nothing is returned on success.
    ''' </summary>
    Public Async Function XReportAsync() As Task
        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(XReportCheckType))
        requestData.Add("access_token", _accessToken)

        Await SendRequestAsync("getXReport", WrapRequestData(requestData), 20)
    End Function

    ''' <summary>
    ''' Checks the range before logging in, so a reversed range costs no network call. Equal dates
    ''' are allowed. The parsed reply is returned unchanged for the caller to read.
    ''' </summary>
    Public Async Function DateRangeReportAsync(fromDate As Date, toDate As Date) As Task(Of JObject)
        If fromDate > toDate Then
            Throw New OmnitechCashRegisterException(0, "Başlanğıc tarixi bitiş tarixindən böyük ola bilməz.", "")
        End If

        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("access_token", _accessToken)
        ' The fixed pattern with InvariantCulture keeps the date text the same on any machine
        ' culture. The time of day is sent as given, not cut to day boundaries.
        requestData.Add("date_start", fromDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
        requestData.Add("date_end", toDate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
        requestData.Add("checkData", CreateCheckData("17"))

        Return Await SendRequestAsync("dateRangeReport", WrapRequestData(requestData), 35)
    End Function

    ''' <summary>
    ''' Needs a non-blank fiscal id, which is trimmed before it is sent.
    ''' </summary>
    Public Async Function PrintReceiptCopyAsync(fiscalId As String) As Task
        If String.IsNullOrWhiteSpace(fiscalId) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech təkrar qəbzi üçün fiscalId boşdur.", "")
        End If

        Await EnsureLoggedInAsync()

        Dim requestData As New JObject()
        requestData.Add("checkData", CreateCheckData(ReceiptCopyCheckType))
        requestData.Add("access_token", _accessToken)
        requestData.Add("fiscalId", fiscalId.Trim())

        Await SendRequestAsync("printCheque", WrapRequestData(requestData), 15)
    End Function

    Public Async Function CreateSaleAsync(document As FiscalSaleDocument) As Task(Of FiscalDocumentResult)
        Return Await CreateDocumentAsync(document, False)
    End Function

    ''' <summary>
    ''' A return must name the document it refers to. This is checked before the shared path, which
    ''' also checks the items.
    ''' </summary>
    Public Async Function CreateSaleReturnAsync(document As FiscalSaleDocument) As Task(Of FiscalDocumentResult)
        If document Is Nothing OrElse String.IsNullOrWhiteSpace(document.ParentDocumentId) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech qaytarma üçün ana documentId boşdur.", "")
        End If

        Return Await CreateDocumentAsync(document, True)
    End Function

    ''' <summary>
    ''' Shared by sale and return. Validates the items, makes sure a token exists, confirms the
    ''' shift is open, then builds and sends the document.
    ''' </summary>
    Private Async Function CreateDocumentAsync(document As FiscalSaleDocument, isReturn As Boolean) As Task(Of FiscalDocumentResult)
        If document Is Nothing OrElse document.Items Is Nothing OrElse document.Items.Count = 0 Then
            Throw New OmnitechCashRegisterException(0, "Omnitech üçün məhsul siyahısı boşdur.", "")
        End If

        Await EnsureLoggedInAsync()
        ' This costs an extra status request before every document. A closed shift stops the sale
        ' before anything is printed.
        Await EnsureShiftOpenAsync()

        ' The mapper's result is passed to SendRequestAsync as is, without WrapRequestData.
        Dim requestData As JObject = OmnitechRequestMapper.ToDocumentRequest(document, _accessToken, isReturn)
        Dim response As JObject = Await SendRequestAsync(If(isReturn, "money_back", "sale"), requestData, 35)
        ' Several spellings are accepted for each field. Numbers that are missing or unparsable
        ' become 0.
        Dim result As New FiscalDocumentResult() With {
            .DocumentId = ResponseString(response, "long_id", "document_id", "documentId"),
            .DocumentNumber = ResponseInteger(response, "document_number", "documentNumber"),
            .ShiftDocumentNumber = ResponseInteger(response, "shift_document_number", "shiftDocumentNumber"),
            .ShortDocumentId = ResponseString(response, "short_id", "short_document_id", "shortDocumentId")
        }

        ' Only the document id is required. A reply without it counts as a failure even when the
        ' code is 0.
        If String.IsNullOrWhiteSpace(result.DocumentId) Then
            Throw New OmnitechCashRegisterException(0, "Omnitech cavabında documentId gəlmədi.", response.ToString(Formatting.None))
        End If

        Return result
    End Function

    ''' <summary>
    ''' Every request goes through here: log the masked request, POST it, parse and log the reply,
    ''' then check the HTTP status and the result code. Every failure is rethrown as
    ''' OmnitechCashRegisterException.
    ''' </summary>
    Private Async Function SendRequestAsync(operationName As String, request As JObject, timeoutSeconds As Integer) As Task(Of JObject)
        Dim settings As New JsonSerializerSettings() With {
            .NullValueHandling = NullValueHandling.Ignore,
            .Culture = CultureInfo.InvariantCulture
        }
        Dim body As String = JsonConvert.SerializeObject(request, settings)
        ' The request is logged before sending, so it is recorded even when the connection fails.
        AddToLog(BuildLogPayload(operationName, request, Nothing), False)
        PerakendeSatisLogger.Info("OMNITECH_REQUEST", "Operation=" & operationName & "; Url=" & BuildUrl())

        Try
            Using client As New HttpClient()
                ' A new client per call lets each operation set its own timeout.
                client.Timeout = TimeSpan.FromSeconds(timeoutSeconds)
                Using content As New StringContent(body, Encoding.UTF8, "application/json")
                    Dim httpResponse As HttpResponseMessage = Await client.PostAsync(BuildUrl(), content)
                    Dim responseBody As String = Await httpResponse.Content.ReadAsStringAsync()
                    Dim parsed As JObject = ParseResponse(responseBody)
                    AddToLog(BuildLogPayload(operationName, parsed, CInt(httpResponse.StatusCode)), True)
                    PerakendeSatisLogger.Info("OMNITECH_RESPONSE", "Operation=" & operationName & "; Status=" & CInt(httpResponse.StatusCode).ToString(CultureInfo.InvariantCulture))

                    ' A non-success HTTP status uses its number as the error code, with the
                    ' message taken from the body when one is present.
                    If Not httpResponse.IsSuccessStatusCode Then
                        Throw BuildException(CInt(httpResponse.StatusCode), parsed, responseBody)
                    End If

                    ' A missing "code" reads as 0 and is treated as success. Any other value
                    ' becomes the error code.
                    Dim resultCode As Integer = ResponseInteger(parsed, "code")
                    If resultCode <> 0 Then
                        Throw BuildException(resultCode, parsed, responseBody)
                    End If

                    Return parsed
                End Using
            End Using
        Catch ex As OmnitechCashRegisterException
            ' Errors raised inside the Try, including a failed JSON parse, are caught here first.
            ' They are logged and rethrown unchanged, so the generic handler below never wraps
            ' them again.
            PerakendeSatisLogger.Write("OMNITECH_ERROR", ex, "Operation=" & operationName)
            Throw
        Catch ex As TaskCanceledException
            ' The HttpClient timeout shows up as TaskCanceledException. It becomes a code-0 error
            ' that points to the address, port and network.
            Dim timeoutException As New OmnitechCashRegisterException(0, "Omnitech ilə əlaqə vaxtı bitdi. IP, port və şəbəkəni yoxlayın.", "")
            PerakendeSatisLogger.Write("OMNITECH_TIMEOUT", timeoutException, "Operation=" & operationName)
            Throw timeoutException
        Catch ex As Exception
            ' Other failures, such as DNS, refused connections or socket errors, are wrapped with
            ' the original message and code 0.
            Dim connectionException As New OmnitechCashRegisterException(0, "Omnitech kassa ilə əlaqə zamanı xəta: " & ex.Message, "")
            PerakendeSatisLogger.Write("OMNITECH_CONNECTION_ERROR", connectionException, "Operation=" & operationName)
            Throw connectionException
        End Try
    End Function
End Class
