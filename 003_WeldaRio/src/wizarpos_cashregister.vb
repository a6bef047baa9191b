Imports System.IO
Imports System.Net.Http
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.Json
Imports System.Windows.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Wraps the HTTP API of a fiscal cash register as one shared object that every caller reaches
''' through GetInstance. Each public Kas* method names an API route and hands it to
''' SendGetRequestAsync or SendPostRequestAsync. Those two build the URL from the stored address and
''' port, sign the call with fresh dt, nonce and token headers, and deserialize the JSON reply into
''' the response type. The order of calls matters: KasLoginAsync must succeed first so that
''' _accessToken is set, because every POST is refused locally without it. Every request, reply and
''' error goes through AddToLog into one capped text file.
''' </summary>
Class wizarpos_cashregister

    Private _endpointAddress As String
    Private _port As Integer
    Private _key As String
    ''' <summary>
    ''' Set only by KasLoginAsync when the reply has Code 0. SendPostRequestAsync checks it for
    ''' emptiness, but neither sender puts it into any header or body.
    ''' </summary>
    Private _accessToken As String

    ''' <summary>
    ''' This is the only instance. It is created once, under _lock, by GetInstance.
    ''' </summary>
    Private Shared _instance As wizarpos_cashregister = Nothing
    Private Shared ReadOnly _lock As New Object()

    ' Custom exception class
    Public Class CashRegisterException
        Inherits Exception
        ''' <summary>
        ''' Holds the HTTP status, the API's own "code" field, or the fixed 401 or 500 chosen in
        ''' SendPostRequestAsync, depending on where the error was raised.
        ''' </summary>
        Public Property StatusCode As Integer

        Public Sub New(statusCode As Integer, message As String)
            MyBase.New(message)
            Me.StatusCode = statusCode
        End Sub
    End Class

    Private Sub New(ByVal endpointAddress As String, ByVal port As Integer, key As String)
        Me._endpointAddress = endpointAddress
        Me._port = port
        Me._key = key
    End Sub

    ''' <summary>
    ''' Uses double-checked locking. The outer test skips the lock once the instance exists, and the
    ''' inner test stops two racing threads from both creating one. Arguments passed after the first
    ''' successful call are ignored, and the first instance is returned.
    ''' </summary>
    Public Shared Function GetInstance(ByVal endpointAddress As String, ByVal port As Integer, key As String) As wizarpos_cashregister
        If _instance Is Nothing Then
            SyncLock _lock
                If _instance Is Nothing Then
                    _instance = New wizarpos_cashregister(endpointAddress, port, key)
                End If
            End SyncLock
        End If
        Return _instance
    End Function

    ''' <summary>
    ''' The file is shared by every request and reply. The Log folder sits under the application
    ''' base directory and is created on first use.
    ''' </summary>
    Private Sub AddToLog(message As String, isResponse As Boolean)
        Dim logDirectory As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
        If Not Directory.Exists(logDirectory) Then
            Directory.CreateDirectory(logDirectory)
        End If
        Dim filePath As String = Path.Combine(logDirectory, "LogJson.json")
        Dim jsonContent As String
        Try
            ' Pretty-prints valid JSON. Plain-text messages, such as the error strings with a
            ' prefix, fail to parse and are written unchanged.
            jsonContent = JToken.Parse(message).ToString(Formatting.Indented)
        Catch ex As Exception
            jsonContent = message
        End Try
        Dim logMessage As String
        ' Only reply entries end with a dashed separator. A request entry and its reply therefore
        ' read as one block.
        If isResponse Then
            logMessage = Environment.NewLine & "**********WIZARPOS SUNMI KASSADAN CAVAB ALINDI **********" & Environment.NewLine &
                         $"TARİX: [{DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}]" & Environment.NewLine &
                         jsonContent & Environment.NewLine &
                         "-----------------------------------------" & Environment.NewLine
        Else
            logMessage = Environment.NewLine & "**********WIZARPOS SUNMI KASSAYA MƏLUMAT GÖNDERİLDİ **********" & Environment.NewLine &
                         $"TARİX: [{DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}]" & Environment.NewLine &
                         jsonContent & Environment.NewLine
        End If
        File.AppendAllText(filePath, logMessage & Environment.NewLine)

        ' Once the log exceeds 200 lines, keep only the last 100
        Dim logFileContent As String() = File.ReadAllLines(filePath)
        If logFileContent.Length > 200 Then
            Dim lastLogs As String() = logFileContent.Skip(logFileContent.Length - 100).ToArray()
            File.WriteAllLines(filePath, lastLogs)
        End If
    End Sub

    ''' <summary>
    ''' Returns the UTF-8 SHA-256 digest as 64 lowercase hex characters, two per byte because of
    ''' "x2".
    ''' </summary>
    Private Function ComputeSHA256Hash(ByVal input As String) As String
        Using sha256 As SHA256 = SHA256.Create()
            Dim bytes As Byte() = sha256.ComputeHash(Encoding.UTF8.GetBytes(input))
            Dim builder As New StringBuilder()
            For i As Integer = 0 To bytes.Length - 1
                builder.Append(bytes(i).ToString("x2"))
            Next
            Return builder.ToString()
        End Using
    End Function

    ''' <summary>
    ''' token = SHA256(SHA256(dt) &amp; ":" &amp; nonce &amp; ":" &amp; _key). The register can only
    ''' check it if it uses the same dt, nonce and key, which is why dt and nonce travel as headers
    ''' next to it.
    ''' </summary>
    Private Function GenerateToken(dt As String, nonce As String) As String
        Dim hash1 As String = ComputeSHA256Hash(dt)
        Dim combinedString As String = $"{hash1}:{nonce}:{_key}"
        Return ComputeSHA256Hash(combinedString)
    End Function

    ''' <summary>
    ''' Each character comes from 4 random bytes read as a UInt32, taken modulo the 62-character
    ''' alphabet. For example, a value of 125 gives 125 Mod 62 = 1, which selects "B".
    ''' </summary>
    Private Function GenerateNonce(length As Integer) As String
        Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            Dim nonce As New StringBuilder()
            Dim number As Integer = length
            ' A VB array bound of 3 gives 4 bytes, the size BitConverter.ToUInt32 reads.
            Dim buffer(3) As Byte
            For i As Integer = 1 To number
                rng.GetBytes(buffer)
                nonce.Append("ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"(CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt("ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789".Length))))
            Next
            Return nonce.ToString()
        End Using
    End Function

    Public Async Function SendGetRequestAsync(Of TResponse)(ByVal apiEndpoint As String) As Task(Of TResponse)
        Dim url As String = $"http://{_endpointAddress}:{_port}/api/{apiEndpoint}"
        ' Local time as 14 digits. It is hashed into the token, so the header and the token must
        ' use this same string.
        Dim dt As String = DateTime.Now.ToString("yyyyMMddHHmmss")
        Dim nonce As String = GenerateNonce(8)
        Dim token As String = GenerateToken(dt, nonce)

        ' Create the log object
        Dim logObject As New JObject()
        logObject("Metod") = "GET"
        logObject("URL") = url
        logObject("Başlıqlar") = New JObject()
        logObject("Başlıqlar")("dt") = dt
        logObject("Başlıqlar")("nonce") = nonce
        ' The log holds a mask in place of the real token, which is still sent in the headers
        ' below.
        logObject("Başlıqlar")("token") = "***"

        ' Log the request details in JSON format
        AddToLog(logObject.ToString(), False)

        ' A new client is made for each call, so the headers added to DefaultRequestHeaders apply
        ' only to this one request.
        Using client As New HttpClient()
            Try
                client.DefaultRequestHeaders.Add("dt", dt)
                client.DefaultRequestHeaders.Add("nonce", nonce)
                client.DefaultRequestHeaders.Add("token", token)

                ' Send the GET request
                Dim response As HttpResponseMessage = Await client.GetAsync(url)
                Dim responseData As String = Await response.Content.ReadAsStringAsync()

                ' Log the response details
                AddToLog(responseData, True)

                ' Check for successful response
                If response.IsSuccessStatusCode Then
                    Return JsonConvert.DeserializeObject(Of TResponse)(responseData)
                Else
                    ' Handle and log non-successful responses
                    AddToLog($"API Xətası: {responseData}", True)
                    ' This throw sits inside the Try, so the Catch below takes it.
                    Throw New CashRegisterException(CInt(response.StatusCode), $"Xəta Kodu: {CInt(response.StatusCode)}, Məzmun: {responseData}")
                End If
            Catch ex As Exception
                ' Every failure, including the non-success exception above, ends here, is logged
                ' and goes on to the caller.
                AddToLog($"HTTP Sorğu Xətası: {ex.Message}", False)
                Throw
            End Try
        End Using
    End Function

    Public Async Function SendPostRequestAsync(Of TRequest, TResponse)(ByVal apiEndpoint As String, ByVal requestData As TRequest) As Task(Of TResponse)
        Dim url As String = $"http://{_endpointAddress}:{_port}/api/{apiEndpoint}"
        ' The request is serialized before the token check, and again outside any Try.
        ' Serialization errors therefore reach the caller directly.
        Dim jsonData As String = JsonConvert.SerializeObject(requestData)

        ' Check if AccessToken exists
        If String.IsNullOrEmpty(_accessToken) Then
            AddToLog("AccessToken yoxdur. Zəhmət olmasa əvvəlcə daxil olun.", False)
            Throw New CashRegisterException(401, "AccessToken yoxdur. Zəhmət olmasa əvvəlcə daxil olun.")
        End If

        Dim dt As String = DateTime.Now.ToString("yyyyMMddHHmmss")
        Dim nonce As String = GenerateNonce(8)
        Dim token As String = GenerateToken(dt, nonce)

        ' Create the log object
        Dim logObject As New JObject()
        logObject("Metod") = "POST"
        logObject("URL") = url
        logObject("Başlıqlar") = New JObject()
        logObject("Başlıqlar")("dt") = dt
        logObject("Başlıqlar")("nonce") = nonce
        logObject("Başlıqlar")("token") = "***"
        ' Needs the request to serialize to a JSON object. Any other shape makes JObject.Parse
        ' throw here, outside the Try, before anything is sent.
        logObject("Data") = JObject.Parse(jsonData)

        ' Log the request details in JSON format
        AddToLog(logObject.ToString(), False)

        Using client As New HttpClient()
            Try
                client.DefaultRequestHeaders.Clear()
                client.DefaultRequestHeaders.Add("dt", dt)
                client.DefaultRequestHeaders.Add("nonce", nonce)
                client.DefaultRequestHeaders.Add("token", token)
                Dim content As New StringContent(jsonData, Encoding.UTF8, "application/json")

                ' Send the POST request
                Dim response As HttpResponseMessage = Await client.PostAsync(url, content)
                Dim responseData As String = Await response.Content.ReadAsStringAsync()

                ' Log the response details
                AddToLog(responseData, True)

                ' A success status whose body does not fit TResponse becomes a 500
                ' CashRegisterException. The register may not have sent a 500 at all.
                If response.IsSuccessStatusCode Then
                    Try
                        Return JsonConvert.DeserializeObject(Of TResponse)(responseData)
                    Catch ex As Exception
                        AddToLog($"JSON Seriyalaşdırma Xətası: {ex.Message}", False)
                        Throw New CashRegisterException(500, "JSON seriyalaşdırma xətası baş verdi.")
                    End Try
                Else
                    Try
                        Dim errorResponse = JObject.Parse(responseData)
                        ' If the body has no "code" or "message" field, or is not JSON, the lookup
                        ' throws something other than CashRegisterException. The general handler
                        ' below then maps it to the HTTP status instead.
                        Dim errorCode As Integer = errorResponse("code").Value(Of Integer)()
                        Dim errorMessage As String = errorResponse("message").ToString()
                        AddToLog($"API Xətası: {responseData}", True)
                        Throw New CashRegisterException(errorCode, errorMessage)
                    Catch ex As CashRegisterException
                        ' Stops the generic handler below from catching the exception built from
                        ' the register's own code and message.
                        Throw
                    Catch ex As Exception
                        '' This catch handles parsing errors or throws the custom exception
                        AddToLog($"API Xətası (parse başarısız): {responseData}", True)
                        ' Response.StatusCode is an enum, converted to Integer here. For example,
                        ' a 404 whose body is HTML yields StatusCode 404.
                        Throw New CashRegisterException(response.StatusCode, "API cavabı işlənərkən xəta baş verdi.")
                    End Try
                End If
            Catch ex As CashRegisterException
                ' Do not log or show CashRegisterException here; just rethrow
                Throw
            Catch ex As Exception
                ' Log other exceptions and display a message
                AddToLog($"HTTP Sorğu Xətası: {ex.Message}", False)
                ' Matches the exact English message text of a cancelled task. A timeout or
                ' cancellation reported with other wording falls to the general message.
                If ex.Message = "A task was canceled."
                    CustomMessageError.Show("Tapşırıq ləğv edildi")
                Else
                    ' After showing the message, the exception is rethrown to the caller.
                    CustomMessageError.Show("Kassa iləəlaqə zamanı xəta baş verdi " & ex.Message)
                End If
                Throw
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Each wrapper below only picks the route name and response type. All signing, logging and
    ''' error handling comes from the two senders.
    ''' </summary>
    Public Async Function GetKasInfoAsync() As Task(Of KasInfoResponse)
        Return Await SendGetRequestAsync(Of KasInfoResponse)("kas_info")
    End Function

    Public Async Function KasLoginAsync() As Task(Of KasLoginResponse)
        Dim response As KasLoginResponse = Await SendGetRequestAsync(Of KasLoginResponse)("kas_login")
        ' The Nothing check covers a reply with an empty body. Any non-zero Code leaves a previously
        ' stored token unchanged.
        If response IsNot Nothing AndAlso response.Code = 0 Then
            _accessToken = response.Data.AccessToken
        End If
        Return response
    End Function


    Public Async Function GetKasShiftAsync() As Task(Of KasShiftResponse)
        Return Await SendGetRequestAsync(Of KasShiftResponse)("kas_shift")
    End Function

    Public Async Function OpenKasShiftAsync() As Task(Of KasOpenShiftResponse)
        Return Await SendGetRequestAsync(Of KasOpenShiftResponse)("kas_openshift")
    End Function

    Public Async Function GetKasXReportAsync() As Task(Of KasXReportResponse)
        Return Await SendGetRequestAsync(Of KasXReportResponse)("kas_xreport")
    End Function

    Public Async Function CloseKasShiftAsync() As Task(Of KasCloseShiftResponse)
        Return Await SendGetRequestAsync(Of KasCloseShiftResponse)("kas_closeshift")
    End Function

    Public Async Function GetKasControlTapeAsync() As Task(Of KasControlTapeResponse)
        Return Await SendGetRequestAsync(Of KasControlTapeResponse)("kas_controltape")
    End Function

    Public Async Function KasLogoutAsync() As Task(Of KasLogoutResponse)
        Return Await SendGetRequestAsync(Of KasLogoutResponse)("kas_logout")
    End Function

    Public Async Function GetKasLastDocumentAsync() As Task(Of KasLastDocumentResponse)
        Return Await SendGetRequestAsync(Of KasLastDocumentResponse)("kas_lastDocument")
    End Function

    ''' <summary>
    ''' Every POST wrapper from here on needs a prior successful KasLoginAsync, or it throws the
    ''' local 401.
    ''' </summary>
    Public Async Function KasDepoAsync(request As KasDepoRequest) As Task(Of KasDepoResponse)
        Return Await SendPostRequestAsync(Of KasDepoRequest, KasDepoResponse)("kas_depo", request)
    End Function

    Public Async Function KasSaleAsync(request As KasSaleRequest) As Task(Of KasSaleResponse)
        Return Await SendPostRequestAsync(Of KasSaleRequest, KasSaleResponse)("kas_sale", request)
    End Function

    Public Async Function KasRollbackAsync(request As KasRollbackRequest) As Task(Of KasRollbackResponse)
        Return Await SendPostRequestAsync(Of KasRollbackRequest, KasRollbackResponse)("kas_rollback", request)
    End Function

    Public Async Function KasMoneyBackAsync(request As KasMoneyBackRequest) As Task(Of KasMoneyBackResponse)
        Return Await SendPostRequestAsync(Of KasMoneyBackRequest, KasMoneyBackResponse)("kas_moneyback", request)
    End Function


    Public Async Function KasWithdrawAsync(request As KasWithdrawRequest) As Task(Of KasWithdrawResponse)
        Return Await SendPostRequestAsync(Of KasWithdrawRequest, KasWithdrawResponse)("kas_withdraw", request)
    End Function

    Public Async Function KasCorrectionAsync(request As KasCorrectionRequest) As Task(Of KasCorrectionResponse)
        Return Await SendPostRequestAsync(Of KasCorrectionRequest, KasCorrectionResponse)("kas_correction", request)
    End Function

    Public Async Function KasPeriodicZAsync(request As KasPeriodicZRequest) As Task(Of KasPeriodicZResponse)
        Return Await SendPostRequestAsync(Of KasPeriodicZRequest, KasPeriodicZResponse)("kas_periodic_z", request)
    End Function

    ''' <summary>
    ''' Credit and prepay sales go to their own routes but deserialize into the same KasSaleResponse
    ''' as an ordinary sale.
    ''' </summary>
    Public Async Function KasSaleCreditAsync(request As KasSaleCreditRequest) As Task(Of KasSaleResponse)
        Return Await SendPostRequestAsync(Of KasSaleCreditRequest, KasSaleResponse)("kas_sale_credit", request)
    End Function

    Public Async Function KasSalePrepayAsync(request As KasSalePrepayRequest) As Task(Of KasSaleResponse)
        Return Await SendPostRequestAsync(Of KasSalePrepayRequest, KasSaleResponse)("kas_sale_prepay", request)
    End Function

    Public Async Function GetKasSaleByIdAsync(request As KasSaleByIdRequest) As Task(Of KasSaleByIdResponse)
        Return Await SendPostRequestAsync(Of KasSaleByIdRequest, KasSaleByIdResponse)("kas_get_salebyid", request)
    End Function

    Public Async Function KasReceiptCopyAsync(request As KasReceiptCopyRequest) As Task(Of KasReceiptCopyResponse)
        Return Await SendPostRequestAsync(Of KasReceiptCopyRequest, KasReceiptCopyResponse)("kas_receipt_copy", request)
    End Function

    Public Async Function KasCheckDocExistsAsync(request As KasCheckDocExistsRequest) As Task(Of KasCheckDocExistsResponse)
        Return Await SendPostRequestAsync(Of KasCheckDocExistsRequest, KasCheckDocExistsResponse)("kas_checkdocExists", request)
    End Function


End Class
