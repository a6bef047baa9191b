Imports System.Threading
Imports Newtonsoft.Json
Imports ZeroMQ

Friend NotInheritable Class NbaCashRegisterClient

    ''' <summary>
    ''' Shared by every instance, so only one exchange with the register runs at a time in the whole
    ''' process. ExecuteAsync takes this gate before each call and frees it afterwards.
    ''' </summary>
    Private Shared ReadOnly OperationGate As New SemaphoreSlim(1, 1)

    Private ReadOnly _endpoint As String
    Private ReadOnly _port As Integer

    Public Sub New(ByVal endpoint As String, ByVal port As Integer)
        If String.IsNullOrWhiteSpace(endpoint) Then Throw New ArgumentException("NBA IP ünvanı boş ola bilməz.", NameOf(endpoint))
        If port <= 0 OrElse port > 65535 Then Throw New ArgumentOutOfRangeException(NameOf(port), "NBA portu 1-65535 aralığında olmalıdır.")

        _endpoint = endpoint.Trim()
        _port = port
    End Sub

    ''' <summary>
    ''' Builds a "sale" request around the shared sale data. The flag decides which pair of payment
    ''' fields carries the amount paid and the change.
    ''' </summary>
    Private Function BuildSaleParameters(ByVal accessToken As String, ByVal document As FiscalSaleDocument, ByVal terminalText As String, ByVal receiptBarcode As String, ByVal useLegacyPaymentFields As Boolean) As NbaSaleParameters
        Dim data = BuildSaleData(document, terminalText, receiptBarcode)
        ' In legacy mode the amount paid goes into CashFromClient and change is always sent as 0.
        ' Otherwise IncomingSum and ChangeSum carry the document's paid and rest sums. Only one
        ' pair is set, so the pair the register does not expect is left unset.
        If useLegacyPaymentFields Then
            data.CashFromClient = document.PaidSum
            data.ClientChange = 0D
        Else
            data.IncomingSum = document.PaidSum
            data.ChangeSum = document.RestSum
        End If

        Return New NbaSaleParameters With {
            .AccessToken = accessToken,
            .DocumentType = "sale",
            .Data = data
        }
    End Function

    ''' <summary>
    ''' Builds a "money_back" request that points at the original fiscal document through
    ''' ParentDocumentId. MoneyBackAsync checks that ID before this runs. The items and tender split
    ''' come from the same document fields a sale uses.
    ''' </summary>
    Private Function BuildMoneyBackParameters(ByVal accessToken As String, ByVal document As FiscalSaleDocument, ByVal terminalText As String, ByVal receiptBarcode As String, ByVal useLegacyPaymentFields As Boolean) As NbaMoneyBackParameters
        Dim data As New NbaMoneyBackData With {
            .ParentDocument = document.ParentDocumentId,
            .MoneyBackType = 0,
            .Cashier = document.CashierName,
            .Currency = "AZN",
            .TextField1 = terminalText,
            .TextField2 = receiptBarcode,
            .Items = BuildItems(document),
            .CashSum = document.CashSum,
            .CashlessSum = document.CashlessSum,
            .PrepaymentSum = document.PrepaymentSum,
            .CreditSum = document.CreditSum,
            .BonusSum = document.BonusSum
        }
        ' Unlike a sale, both modes take the incoming amount from CashSum. In legacy mode
        ' ClientChange carries RestSum instead of a fixed 0.
        If useLegacyPaymentFields Then
            data.CashFromClient = document.CashSum
            data.ClientChange = document.RestSum
        Else
            data.IncomingSum = document.CashSum
            data.ChangeSum = document.RestSum
        End If

        Return New NbaMoneyBackParameters With {
            .AccessToken = accessToken,
            .DocumentType = "money_back",
            .Data = data
        }
    End Function

    ''' <summary>
    ''' Holds the fields a sale needs whatever the payment mode. BuildSaleParameters fills in the
    ''' incoming amount and change afterwards.
    ''' </summary>
    Private Function BuildSaleData(ByVal document As FiscalSaleDocument, ByVal terminalText As String, ByVal receiptBarcode As String) As NbaSaleData
        Return New NbaSaleData With {
            .Cashier = document.CashierName,
            .Currency = "AZN",
            .Items = BuildItems(document),
            .TextField1 = terminalText,
            .TextField2 = receiptBarcode,
            .CashSum = document.CashSum,
            .Sum = document.Sum,
            .CashlessSum = document.CashlessSum,
            .PrepaymentSum = document.PrepaymentSum,
            .CreditSum = document.CreditSum,
            .BonusSum = document.BonusSum
        }
    End Function

    ''' <summary>
    ''' Turns the document lines into register items, silently skipping null lines, lines with
    ''' quantity 0 or less, and lines with a negative price. A zero price is still sent. For
    ''' example, lines with quantities 2, 0 and 1 give two items.
    ''' </summary>
    Private Function BuildItems(ByVal document As FiscalSaleDocument) As IList(Of NbaSaleItem)
        Dim items As New List(Of NbaSaleItem)
        For Each item In document.Items
            If item Is Nothing OrElse item.Quantity <= 0D OrElse item.SalePrice < 0D Then
                Continue For
            End If

            items.Add(New NbaSaleItem With {
                .Name = item.Name,
                .CodeType = item.CodeType,
                .Code = item.Code,
                .QuantityType = item.UnitType,
                .Quantity = item.Quantity,
                .Price = item.SalePrice,
                .VatPercent = item.VatPercent
            })
        Next

        ' If every line was filtered out, this throws before anything is sent. That way an empty
        ' receipt never reaches the register.
        If items.Count = 0 Then Throw New InvalidOperationException("NBA üçün göndəriləcək məhsul sətri yoxdur.")
        Return items

    End Function

    ''' <summary>
    ''' A document ID is the only proof that the register created the receipt, so a missing or blank
    ''' one is treated as a failure. The number fields are copied as returned, even if empty.
    ''' </summary>
    Private Function ToFiscalResult(ByVal response As NbaDocumentResponse) As FiscalDocumentResult
        If response Is Nothing OrElse String.IsNullOrWhiteSpace(response.DocumentId) Then Throw New NbaCashRegisterException("NBA kassası fiskal sənəd ID-si qaytarmadı.", Nothing, Nothing)
        Return New FiscalDocumentResult With {
            .DocumentId = response.DocumentId,
            .DocumentNumber = response.DocumentNumber,
            .ShiftDocumentNumber = response.ShiftDocumentNumber,
            .ShortDocumentId = response.ShortDocumentId
        }

    End Function

    ''' <summary>
    ''' Runs one blocking request and reply, and is only reached through ExecuteAsync, which holds
    ''' the gate. Each call wraps the parameters in a version-1 envelope and logs the raw JSON. It
    ''' then opens a new REQ socket, sends one frame and waits for one reply. Every failure is
    ''' logged to the exchange log and comes out as NbaCashRegisterException.
    ''' </summary>
    Private Function ExecuteCore(Of TRequest As Class, TResponse As Class)(ByVal operationId As String, ByVal parameters As TRequest, ByVal timeoutSeconds As Integer) As NbaResponse(Of TResponse)
        Dim request As New NbaRequest(Of TRequest) With {
            .Parameters = parameters,
            .OperationId = operationId,
            .Version = 1
        }
        Dim json = JsonConvert.SerializeObject(request)
        FiscalJsonExchangeLogger.WriteRequest("NBA", operationId, json)
        PerakendeSatisLogger.Info("NBA_REQUEST", $"Operation={operationId}; Endpoint={_endpoint}; Port={_port}")

        Try
            Using socket As New ZSocket(ZSocketType.REQ)

                ' Clamps the wait to at least one second, so a timeout of 0 or -5 still waits 1
                ' second.
                socket.ReceiveTimeout = TimeSpan.FromSeconds(Math.Max(1, timeoutSeconds))
                socket.Connect($"tcp://{_endpoint}:{_port}")
                socket.Send(New ZFrame(json))

                ' The socket is disposed when the Using block ends, so each call connects afresh
                ' and leaves no pending REQ state for the next one.
                Using response = socket.ReceiveFrame()
                    ' A missing reply frame is raised as TimeoutException so that it gets the
                    ' timeout handling and message below.
                    If response Is Nothing Then
                        Throw New TimeoutException("NBA kassasından cavab alınmadı.")
                    End If

                    ' The response is logged before it is parsed, so a reply that cannot be read
                    ' still appears in the exchange log.
                    Dim responseJson = response.ReadString()
                    FiscalJsonExchangeLogger.WriteResponse("NBA", operationId, responseJson)
                    Dim result = JsonConvert.DeserializeObject(Of NbaResponse(Of TResponse))(
                    responseJson,
                    New JsonSerializerSettings() With {
                    .NullValueHandling = NullValueHandling.Ignore,
                    .DateFormatString = "yyyy-MM-ddTHH:mm:ssZ"
                })
                    If result Is Nothing Then
                        Throw New NbaCashRegisterException("NBA kassasından boş və ya tanınmayan cavab alındı.", Nothing, Nothing)
                    End If

                    PerakendeSatisLogger.Info("NBA_RESPONSE", $"Operation={operationId}; Code={result.Code}")
                    ' Any nonzero Code means the register refused the operation. Its own message
                    ' is used when present, otherwise a generic one, and the code goes into the
                    ' exception.
                    If result.Code <> 0 Then
                        Throw New NbaCashRegisterException(If(String.IsNullOrWhiteSpace(result.Message), "NBA əməliyyatı uğursuz oldu.", result.Message), result.Code, Nothing)
                    End If
                    Return result

                End Using
            End Using
        Catch ex As NbaCashRegisterException
            ' These exceptions were raised inside the Try for empty or refused replies. They are
            ' only logged and rethrown unchanged, so they are not wrapped a second time.
            FiscalJsonExchangeLogger.WriteFailure("NBA", operationId, ex)
            PerakendeSatisLogger.Write(ex, $"NBA əməliyyatı uğursuz oldu: {operationId}")
            Throw
        Catch ex As TimeoutException
            FiscalJsonExchangeLogger.WriteFailure("NBA", operationId, ex)
            PerakendeSatisLogger.Write(ex, $"NBA cavab vaxtı bitdi: {operationId}")
            ' After a timeout the register may already have printed the receipt. The message
            ' therefore tells the user to check the register before repeating a sale.
            Throw New NbaCashRegisterException("NBA kassasından vaxtında cavab alınmadı. Satış əməliyyatıdırsa kassadakı qəbzi yoxlamadan əməliyyatı təkrar etməyin.", Nothing, ex)
        Catch ex As ZeroMQ.ZException
            FiscalJsonExchangeLogger.WriteFailure("NBA", operationId, ex)
            PerakendeSatisLogger.Write(ex, $"NBA ZeroMQ bağlantısı uğursuz oldu: {operationId}")
            ' Connection and socket errors are wrapped so that callers only need to catch one
            ' exception type.
            Throw New NbaCashRegisterException("NBA kassası ilə əlaqə qurulmadı: " & ex.Message, Nothing, ex)
        Catch ex As Exception
            FiscalJsonExchangeLogger.WriteFailure("NBA", operationId, ex)
            PerakendeSatisLogger.Write(ex, $"NBA əməliyyatında gözlənilməyən xəta: {operationId}")
            Throw New NbaCashRegisterException("NBA əməliyyatı zamanı xəta baş verdi: " & ex.Message, Nothing, ex)
        End Try
    End Function

    ''' <summary>
    ''' The reply carries no data, so success just means no exception was thrown.
    ''' </summary>
    Public Async Function XReportAsync(ByVal accessToken As String) As Task
        Dim parameters As New NbaAccessTokenParameters With {
            .AccessToken = accessToken
        }
        Await ExecuteAsync(Of NbaAccessTokenParameters, NbaEmptyResponse)("getXReport", parameters)
    End Function

    ''' <summary>
    ''' SpecifyKind only changes the Kind; it does not shift the clock value. A local 09:00 is sent
    ''' as 09:00 marked as UTC.
    ''' </summary>
    Public Async Function PeriodicZReportAsync(ByVal accessToken As String, ByVal fromDate As Date, ByVal toDate As Date) As Task(Of NbaPeriodicZReportResponse)
        Dim parameters As New NbaPeriodicZReportParameters With {
            .AccessToken = accessToken,
            .FromDate = Date.SpecifyKind(fromDate, DateTimeKind.Utc),
            .ToDate = Date.SpecifyKind(toDate, DateTimeKind.Utc)
        }
        Dim response = Await ExecuteAsync(Of NbaPeriodicZReportParameters, NbaPeriodicZReportResponse)("getPeriodicZReport", parameters)
        Return response.Data
    End Function

    ''' <summary>
    ''' Unlike the other printing operations, no access token is sent. Null arguments become empty
    ''' strings and all values are trimmed.
    ''' </summary>
    Public Async Function PrintReceiptCopyAsync(ByVal documentId As String, ByVal documentNumber As String, ByVal shortDocumentId As String) As Task
        Dim parameters As New NbaReceiptCopyParameters With {
            .DocumentId = If(documentId, "").Trim(),
            .DocumentNumber = If(documentNumber, "").Trim(),
            .ShortDocumentId = If(shortDocumentId, "").Trim()
        }
        Await ExecuteAsync(Of NbaReceiptCopyParameters, NbaEmptyResponse)("printReceiptCopy", parameters)
    End Function

    ''' <summary>
    ''' Sales and refunds both use the createDocument operation; the DocumentType in the parameters
    ''' tells them apart. The result holds the register's IDs for the new receipt.
    ''' </summary>
    Public Async Function SaleAsync(ByVal accessToken As String, ByVal document As FiscalSaleDocument, ByVal terminalText As String, ByVal receiptBarcode As String, ByVal useLegacyPaymentFields As Boolean) As Task(Of FiscalDocumentResult)
        If document Is Nothing Then Throw New ArgumentNullException(NameOf(document))

        Dim parameters = BuildSaleParameters(accessToken, document, terminalText, receiptBarcode, useLegacyPaymentFields)
        Dim response = Await ExecuteAsync(Of NbaSaleParameters, NbaDocumentResponse)("createDocument", parameters)
        Return ToFiscalResult(response.Data)
    End Function

    Public Async Function MoneyBackAsync(ByVal accessToken As String, ByVal document As FiscalSaleDocument, ByVal terminalText As String, ByVal receiptBarcode As String, ByVal useLegacyPaymentFields As Boolean) As Task(Of FiscalDocumentResult)
        If document Is Nothing Then Throw New ArgumentNullException(NameOf(document))
        ' A refund without the original fiscal document ID is refused before anything is sent to
        ' the register.
        If String.IsNullOrWhiteSpace(document.ParentDocumentId) Then Throw New InvalidOperationException("NBA qaytarması üçün əsas fiskal sənəd ID-si yoxdur.")

        Dim parameters = BuildMoneyBackParameters(accessToken, document, terminalText, receiptBarcode, useLegacyPaymentFields)
        Dim response = Await ExecuteAsync(Of NbaMoneyBackParameters, NbaDocumentResponse)("createDocument", parameters)
        Return ToFiscalResult(response.Data)
    End Function

    ''' <summary>
    ''' Calls queue on the shared gate with no time limit. The blocking socket work then runs on a
    ''' pool thread so the caller's thread is not held. Release is in Finally so that a failed or
    ''' timed-out operation never blocks the ones after it. The default wait for a reply is 30
    ''' seconds.
    ''' </summary>
    Private Async Function ExecuteAsync(Of TRequest As Class, TResponse As Class)(ByVal operationId As String, ByVal parameters As TRequest, Optional ByVal timeoutSeconds As Integer = 30) As Task(Of NbaResponse(Of TResponse))
        Await OperationGate.WaitAsync()
        Try
            Return Await Task.Run(Function() ExecuteCore(Of TRequest, TResponse)(operationId, parameters, timeoutSeconds))
        Finally
            OperationGate.Release()
        End Try
    End Function

    ''' <summary>
    ''' Logs in with a shorter 10-second wait and returns the access token that the shift, report,
    ''' sale and refund calls need. Arguments are trimmed, and nulls become empty strings.
    ''' </summary>
    Public Async Function LoginAsync(ByVal pin As String, ByVal role As String, ByVal factoryNumber As String) As Task(Of String)
        Dim parameters As New NbaLoginParameters With {
            .Pin = If(pin, "").Trim(),
            .Role = If(role, "").Trim(),
            .CashRegisterFactoryNumber = If(factoryNumber, "").Trim()
        }
        Dim response = Await ExecuteAsync(Of NbaLoginParameters, NbaLoginResponse)("toLogin", parameters, 10)
        ' A reply with no Data, or with a blank token, is treated as a failed login even though
        ' the register reported code 0.
        Dim accessToken = If(response.Data Is Nothing, "", response.Data.AccessToken)
        If String.IsNullOrWhiteSpace(accessToken) Then Throw New NbaCashRegisterException("NBA kassası giriş tokeni qaytarmadı.", Nothing, Nothing)
        Return accessToken
    End Function

    ''' <summary>
    ''' Needs no token and no parameters. Data is returned as received and may be Nothing.
    ''' </summary>
    Public Async Function GetInfoAsync() As Task(Of NbaInfoResponse)
        Dim response = Await ExecuteAsync(Of NbaEmptyParameters, NbaInfoResponse)("getInfo", New NbaEmptyParameters())
        Return response.Data
    End Function

    ''' <summary>
    ''' Returns the reply's Data unchecked, so callers must handle Nothing.
    ''' </summary>
    Public Async Function GetShiftStatusAsync(ByVal accessToken As String) As Task(Of NbaShiftStatusResponse)
        Dim parameters As New NbaAccessTokenParameters With {
            .AccessToken = accessToken
        }
        Dim response = Await ExecuteAsync(Of NbaAccessTokenParameters, NbaShiftStatusResponse)("getShiftStatus", parameters)
        Return response.Data
    End Function

    Public Async Function OpenShiftAsync(ByVal accessToken As String) As Task
        Dim parameters As New NbaAccessTokenParameters With {
            .AccessToken = accessToken
        }
        Await ExecuteAsync(Of NbaAccessTokenParameters, NbaEmptyResponse)("openShift", parameters)
    End Function

    ''' <summary>
    ''' The close-shift reply is parsed and checked for a nonzero code, but its data is not
    ''' returned.
    ''' </summary>
    Public Async Function CloseShiftAsync(ByVal accessToken As String, ByVal cashierName As String) As Task
        Dim parameters As New NbaCloseShiftParameters With {
            .AccessToken = accessToken,
            .Cashier = cashierName
        }
        Await ExecuteAsync(Of NbaCloseShiftParameters, NbaCloseShiftResponse)("closeShift", parameters)
    End Function

End Class
