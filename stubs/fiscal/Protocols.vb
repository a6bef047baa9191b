' Stand-in for the fiscal cash registers' protocols (devices: not rebuilt). Each class below answers one
' protocol the way 003's client classes send it (CashRegisterCommand, wizarpos_cashregister,
' DataPayCashRegister, OmnitechCashRegister, NbaCashRegisterClient) and hands the work to the
' register's state in Register.vb. Written from those clients only: field names are the ones they
' send and read.
Imports System.Collections.Specialized
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class HttpReply
    Public Property Status As Integer
    Public Property Body As String

    Public Sub New(status As Integer, body As JToken)
        Me.Status = status
        Me.Body = body.ToString(Formatting.None)
    End Sub
End Class

''' <summary>Reading request fields and writing the replies the protocols share.</summary>
Public Module Wire
    Public Function Text(source As JToken, name As String) As String
        Dim token = If(TryCast(source, JObject)?(name), Nothing)
        Return If(token Is Nothing OrElse token.Type = JTokenType.Null, Nothing, token.ToString())
    End Function

    Public Function Dec(source As JToken, name As String) As Decimal
        Dim value = Text(source, name)
        Return If(String.IsNullOrEmpty(value), 0D, Decimal.Parse(value, NumberStyles.Float, CultureInfo.InvariantCulture))
    End Function

    ''' <summary>A date field as UTC: ISO text with Z, or a plain local "yyyy-MM-dd HH:mm:ss".</summary>
    Public Function UtcDate(source As JToken, name As String) As Date
        Dim token = DirectCast(source, JObject)(name)
        If token Is Nothing Then Throw New DeviceError(1204, "Tarix yoxdur: " & name)
        If token.Type = JTokenType.Date Then
            Dim d = token.Value(Of Date)()
            Return If(d.Kind = DateTimeKind.Local, d.ToUniversalTime(), d)
        End If
        Dim parsed As Date
        If Not Date.TryParse(token.ToString(), CultureInfo.InvariantCulture, DateTimeStyles.AssumeLocal Or DateTimeStyles.AdjustToUniversal, parsed) Then
            Throw New DeviceError(1204, "Tarix formatı yanlışdır: " & token.ToString())
        End If
        Return parsed
    End Function

    Public Function Items(source As JToken) As JArray
        Return If(TryCast(TryCast(source, JObject)?("items"), JArray), New JArray())
    End Function

    Public Function Envelope(code As Integer, message As String, data As JToken) As JObject
        Return New JObject From {{"code", code}, {"message", If(message, "")}, {"data", If(data, JValue.CreateNull())}}
    End Function

    Public Function Iso(d As Date) As String
        Return d.ToString("yyyy-MM-ddTHH:mm:ssZ", CultureInfo.InvariantCulture)
    End Function

    Public Function Info(register As FiscalRegister) As JObject
        Return New JObject From {
            {"cashregister_model", register.Model}, {"company_name", register.CompanyName},
            {"company_tax_number", register.CompanyTaxNumber}, {"object_name", register.ObjectName},
            {"object_address", register.ObjectAddress}, {"object_tax_number", register.CompanyTaxNumber & "-1"},
            {"cashbox_factory_number", register.FactoryNumber}, {"cashregister_factory_number", register.FactoryNumber},
            {"cashbox_tax_number", register.CompanyTaxNumber & "-K1"}, {"firmware_version", register.FirmwareVersion},
            {"application_version", register.FirmwareVersion}, {"state", register.State},
            {"last_doc_number", register.LastDocumentNumber}, {"qr_code_url", "http://127.0.0.1/check"}}
    End Function

    Public Function ShiftStatus(register As FiscalRegister) As JObject
        Return New JObject From {
            {"shift_open", register.ShiftOpen},
            {"shift_open_time", If(register.ShiftOpenedAt.HasValue, Iso(register.ShiftOpenedAt.Value), Nothing)}}
    End Function

    Public Function Document(doc As FiscalDocument) As JObject
        Return New JObject From {
            {"document_id", doc.Id}, {"document_number", doc.Number},
            {"shift_document_number", doc.ShiftNumber}, {"short_document_id", doc.ShortId}}
    End Function

    ''' <summary>An X or Z report: shift times, document numbers and the shift's totals in AZN.</summary>
    Public Function Report(r As ShiftReport) As JObject
        Dim totals As New JObject From {
            {"currency", "AZN"},
            {"saleCount", r.SaleCount}, {"saleSum", r.SaleSum}, {"saleCashSum", r.SaleCashSum}, {"saleCashlessSum", r.SaleCashlessSum},
            {"moneyBackCount", r.MoneyBackCount}, {"moneyBackSum", r.MoneyBackSum},
            {"moneyBackCashSum", r.MoneyBackCashSum}, {"moneyBackCashlessSum", r.MoneyBackCashlessSum}}
        Return New JObject From {
            {"document_id", r.DocumentId}, {"documentId", r.DocumentId}, {"reportNumber", r.ReportNumber},
            {"shiftOpenAtUtc", Iso(r.OpenedAt)}, {"createdAtUtc", Iso(r.CreatedAt)},
            {"firstDocNumber", r.FirstDocNumber}, {"lastDocNumber", r.LastDocNumber}, {"docCountToSend", 0},
            {"currencies", New JArray(totals)}}
    End Function

    Public Function Reports(list As List(Of ShiftReport)) As JObject
        Return New JObject From {
            {"reportNumber", list.Count}, {"document_id", Guid.NewGuid().ToString("N")},
            {"reports", New JArray(list.Select(Function(r) Report(r)))}}
    End Function
End Module

''' <summary>CashPOS: POST {operation, data, username, password}; reply {code, message, data}.</summary>
Public Class CashPosProtocol
    Private ReadOnly _register As FiscalRegister

    Public Sub New(register As FiscalRegister)
        _register = register
    End Sub

    Public Function Handle(method As String, path As String, headers As NameValueCollection, body As String) As HttpReply
        Dim request = JObject.Parse(body)
        Dim data = If(TryCast(request("data"), JObject), New JObject())
        Try
            Return New HttpReply(200, Envelope(0, "", Execute(Text(request, "operation"), data)))
        Catch ex As DeviceError
            Return New HttpReply(200, Envelope(ex.Code, ex.Message, Nothing))
        End Try
    End Function

    Private Function Execute(operation As String, data As JObject) As JToken
        Select Case operation
            Case "toLogin"
                Return New JObject From {{"access_token", _register.Login(Text(data, "username"), Text(data, "password"), Text(data, "cashregister_factory_number"))}}
            Case "getInfo"
                Return Info(_register)
            Case "printCheque"
                _register.FindDocument(Text(data, "documentId"))
                Return New JObject()
        End Select
        _register.CheckToken(Text(data, "access_token"))
        Select Case operation
            Case "getShiftStatus"
                Return ShiftStatus(_register)
            Case "openShift"
                _register.OpenShift()
                Return New JObject()
            Case "closeShift"
                Return Report(_register.CloseShift())
            Case "getXReport"
                Return Report(_register.XReport())
            Case "sale", "moneyBack"
                If Text(data, "doc_type") <> operation Then Throw New DeviceError(501, "Sənəd növü yanlışdır: " & Text(data, "doc_type"))
                Dim lines = Items(data)
                Dim itemsSum = lines.Sum(Function(i) Dec(i, "sum"))
                Dim other = Dec(data, "creditPayment") + Dec(data, "bonusPayment") + Dec(data, "depositPayment")
                If operation = "sale" Then
                    Return Document(_register.Sale(lines.Count, itemsSum, Nothing, Dec(data, "cashPayment"), Dec(data, "cardPayment"), other))
                End If
                Return Document(_register.MoneyBack(Text(data, "parentDocumentId"), lines.Count, itemsSum, Nothing, Dec(data, "cashPayment"), Dec(data, "cardPayment"), other))
        End Select
        Throw New DeviceError(1200, "Naməlum əməliyyat: " & operation)
    End Function
End Class

''' <summary>
''' WizarPOS: /api/kas_* with the headers dt, nonce and token = SHA256(SHA256(dt):nonce:key); the key is
''' the register's password (the PIN the client is given). Errors come back with an HTTP error status
''' and {code, message}.
''' </summary>
Public Class WizarPosProtocol
    Private ReadOnly _register As FiscalRegister
    Private Shared ReadOnly PostRoutes As String() = {"kas_sale", "kas_moneyback", "kas_receipt_copy", "kas_periodic_z"}

    Public Sub New(register As FiscalRegister)
        _register = register
    End Sub

    Private Shared Function Sha256Hex(input As String) As String
        Using sha = SHA256.Create()
            Return String.Concat(sha.ComputeHash(Encoding.UTF8.GetBytes(input)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

    Private Function SignatureValid(headers As NameValueCollection) As Boolean
        Dim dt = headers("dt"), nonce = headers("nonce"), token = headers("token")
        If String.IsNullOrEmpty(dt) OrElse String.IsNullOrEmpty(nonce) OrElse String.IsNullOrEmpty(token) Then Return False
        Return token = Sha256Hex($"{Sha256Hex(dt)}:{nonce}:{_register.Password}")
    End Function

    Public Function Handle(method As String, path As String, headers As NameValueCollection, body As String) As HttpReply
        If Not SignatureValid(headers) Then Return New HttpReply(401, Envelope(FiscalRegister.BadToken, "İmza yanlışdır", Nothing))
        Dim route = path.Trim("/"c)
        If Not route.StartsWith("api/") Then Return New HttpReply(404, Envelope(1200, "Yol tapılmadı: " & path, Nothing))
        route = route.Substring(4)
        If PostRoutes.Contains(route) <> (method = "POST") Then Return New HttpReply(405, Envelope(1200, method & " qəbul edilmir: " & route, Nothing))
        Try
            Dim data = If(String.IsNullOrWhiteSpace(body), New JObject(), JObject.Parse(body))
            Dim result = Execute(route, data)
            If result Is Nothing Then Return New HttpReply(404, Envelope(1200, "Əməliyyat tapılmadı: " & route, Nothing))
            Return New HttpReply(200, Envelope(0, "", result))
        Catch ex As DeviceError
            Return New HttpReply(400, Envelope(ex.Code, ex.Message, Nothing))
        End Try
    End Function

    Private Function Execute(route As String, data As JObject) As JToken
        Select Case route
            Case "kas_info"
                Return Info(_register)
            Case "kas_login"
                Return New JObject From {{"access_token", _register.OpenSession()}}
        End Select
        If Not _register.LoggedIn Then Throw New DeviceError(FiscalRegister.BadToken, "Əvvəlcə kassaya daxil olun")
        Select Case route
            Case "kas_logout"
                _register.Logout()
                Return New JObject()
            Case "kas_shift"
                Return ShiftStatus(_register)
            Case "kas_openshift"
                _register.OpenShift()
                Return New JObject()
            Case "kas_xreport"
                Return Report(_register.XReport())
            Case "kas_closeshift"
                Return Report(_register.CloseShift())
            Case "kas_lastDocument"
                Return New JObject From {{"document_number", _register.LastDocumentNumber}}
            Case "kas_sale", "kas_moneyback"
                Dim lines = Items(data)
                Dim itemsSum = lines.Sum(Function(i) Dec(i, "itemSum"))
                Dim other = Dec(data, "prepaymentSum") + Dec(data, "creditSum") + Dec(data, "bonusSum")
                Dim doc = If(route = "kas_sale",
                    _register.Sale(lines.Count, itemsSum, Dec(data, "sum"), Dec(data, "cashSum"), Dec(data, "cashlessSum"), other),
                    _register.MoneyBack(Text(data, "parentDocument"), lines.Count, itemsSum, Dec(data, "sum"), Dec(data, "cashSum"), Dec(data, "cashlessSum"), other))
                Return Document(doc)
            Case "kas_receipt_copy"
                Return Document(_register.FindDocument(Text(data, "fiscalId")))
            Case "kas_periodic_z"
                Return Reports(_register.PeriodicZ(UtcDate(data, "from"), UtcDate(data, "to")))
        End Select
        Return Nothing
    End Function
End Class

''' <summary>
''' DataPay: REST under /api; account/login gives a token that comes back raw in Authorization. One
''' session at a time: a new login makes the token before it answer 401. Errors: HTTP status and
''' {code, message}.
''' </summary>
Public Class DataPayProtocol
    Private ReadOnly _register As FiscalRegister

    Public Sub New(register As FiscalRegister)
        _register = register
    End Sub

    Public Function Handle(method As String, path As String, headers As NameValueCollection, body As String) As HttpReply
        Dim route = method & " " & path.Trim("/"c)
        Dim data = If(String.IsNullOrWhiteSpace(body), New JObject(), JObject.Parse(body))
        Try
            If route = "POST api/account/login" Then
                Return New HttpReply(200, New JObject From {{"accessToken", _register.Login(Text(data, "userName"), Text(data, "password"))}})
            End If
            Try
                _register.CheckToken(headers("Authorization"))
            Catch ex As DeviceError
                Return New HttpReply(401, New JObject From {{"code", 401}, {"message", ex.Message}})
            End Try
            Select Case route
                Case "GET api/account/info"
                    Return New HttpReply(200, New JObject From {
                        {"companyName", _register.CompanyName}, {"objectName", _register.ObjectName},
                        {"objectAddress", _register.ObjectAddress}, {"cashboxFactoryNumber", _register.FactoryNumber},
                        {"cashRegisterModel", _register.Model}, {"state", _register.State}})
                Case "GET api/shift/status"
                    Return New HttpReply(200, New JObject From {
                        {"isOpen", _register.ShiftOpen},
                        {"openTime", If(_register.ShiftOpenedAt.HasValue, Iso(_register.ShiftOpenedAt.Value), Nothing)}})
                Case "POST api/shift/open"
                    _register.OpenShift()
                    Return New HttpReply(200, New JObject())
                Case "GET api/shift/close"
                    Return New HttpReply(200, Report(_register.CloseShift()))
                Case "GET api/report/xreport"
                    Return New HttpReply(200, Report(_register.XReport()))
                Case "GET api/printer/status"
                    Return New HttpReply(200, New JObject From {{"online", True}, {"paper", True}})
                Case "POST api/sale/create", "POST api/salereturn/create"
                    Dim lines = Items(data)
                    Dim itemsSum = lines.Sum(Function(i) Dec(i, "sum"))
                    ' The bank part comes in both cashlessSum and cardSum: it is counted once.
                    Dim cashless = Math.Max(Dec(data, "cashlessSum"), Dec(data, "cardSum"))
                    Dim other = Dec(data, "prepaymentSum") + Dec(data, "bonusSum") + Dec(data, "creditSum")
                    Dim doc = If(route.Contains("salereturn"),
                        _register.MoneyBack(Text(data, "parentDocumentId"), lines.Count, itemsSum, Dec(data, "sum"), Dec(data, "cashSum"), cashless, other),
                        _register.Sale(lines.Count, itemsSum, Dec(data, "sum"), Dec(data, "cashSum"), cashless, other))
                    Return New HttpReply(200, New JObject From {
                        {"documentId", doc.Id}, {"documentNumber", doc.Number},
                        {"shiftDocumentNumber", doc.ShiftNumber}, {"shortDocumentId", doc.ShortId}})
            End Select
            Return New HttpReply(404, New JObject From {{"code", 51}, {"message", "URL tapılmadı: " & route}})
        Catch ex As DeviceError
            Return New HttpReply(If(ex.Code = FiscalRegister.BadLogin, 404, 400), New JObject From {{"code", DataPayCode(ex.Code)}, {"message", ex.Message}})
        End Try
    End Function

    ''' <summary>DataPay's own numbers for the register's refusals.</summary>
    Private Shared Function DataPayCode(code As Integer) As Integer
        Select Case code
            Case FiscalRegister.BadLogin : Return 404
            Case FiscalRegister.ShiftNotClosed : Return 53
            Case FiscalRegister.ShiftClosed : Return 503
            Case Else : Return code
        End Select
    End Function
End Class

''' <summary>
''' Omnitech: every request is a POST of {requestData: {checkData: {check_type}, access_token, ...}} to
''' one address; check_type picks the operation (40 login, 41 info, 14 status, 15 open, 13 close,
''' 12 X report, 11 copy, 17 date range report, 1 sale, 100 money back). Reply {code, message, ...}.
''' </summary>
Public Class OmnitechProtocol
    Private ReadOnly _register As FiscalRegister

    Public Sub New(register As FiscalRegister)
        _register = register
    End Sub

    Public Function Handle(method As String, path As String, headers As NameValueCollection, body As String) As HttpReply
        Dim requestData = If(TryCast(JObject.Parse(body)("requestData"), JObject), New JObject())
        Dim checkType = Text(requestData("checkData"), "check_type")
        Try
            Dim reply = Execute(checkType, requestData)
            reply("code") = 0
            If reply("message") Is Nothing Then reply("message") = "Success operation"
            Return New HttpReply(200, reply)
        Catch ex As DeviceError
            Return New HttpReply(200, New JObject From {{"code", ex.Code}, {"message", ex.Message}})
        End Try
    End Function

    Private Function Execute(checkType As String, request As JObject) As JObject
        If checkType = "40" Then
            Return New JObject From {{"access_token", _register.Login(Text(request, "name"), Text(request, "password"))}}
        End If
        _register.CheckToken(Text(request, "access_token"))
        Select Case checkType
            Case "41"
                Return New JObject From {{"data", Info(_register)}}
            Case "14"
                Return New JObject From {
                    {"desc", If(_register.ShiftOpen, "Shift is open", "Shift is closed")},
                    {"data", ShiftStatus(_register)}}
            Case "15"
                _register.OpenShift()
                Return New JObject()
            Case "13"
                Return New JObject From {{"data", Report(_register.CloseShift())}}
            Case "12"
                Return New JObject From {{"data", Report(_register.XReport())}}
            Case "11"
                _register.FindDocument(Text(request, "fiscalId"))
                Return New JObject()
            Case "17"
                Return New JObject From {{"data", Reports(_register.PeriodicZ(UtcDate(request, "date_start"), UtcDate(request, "date_end")))}}
            Case "1", "100"
                Dim data = request("data")
                Dim lines = Items(data)
                Dim itemsSum = lines.Sum(Function(i) Dec(i, "itemSum"))
                Dim other = Dec(data, "prepaymentSum") + Dec(data, "creditSum") + Dec(data, "bonusSum")
                Dim doc = If(checkType = "1",
                    _register.Sale(lines.Count, itemsSum, Dec(data, "sum"), Dec(data, "cashSum"), Dec(data, "cashlessSum"), other),
                    _register.MoneyBack(Text(data, "parentDocument"), lines.Count, itemsSum, Dec(data, "sum"), Dec(data, "cashSum"), Dec(data, "cashlessSum"), other))
                Return New JObject From {
                    {"long_id", doc.Id}, {"short_id", doc.ShortId},
                    {"document_number", doc.Number}, {"shift_document_number", doc.ShiftNumber}}
        End Select
        Throw New DeviceError(1200, "Naməlum check_type: " & checkType)
    End Function
End Class

''' <summary>
''' NBA: one ZeroMQ REQ/REP frame each way; {operationId, parameters, version} in, {code, message, data}
''' out. Login is by role and PIN (the register's user and password).
''' </summary>
Public Class NbaProtocol
    Private ReadOnly _register As FiscalRegister

    Public Sub New(register As FiscalRegister)
        _register = register
    End Sub

    Public Function Handle(json As String) As String
        Dim request = JObject.Parse(json)
        Dim parameters = If(TryCast(request("parameters"), JObject), New JObject())
        Try
            Return Envelope(0, "", Execute(Text(request, "operationId"), parameters)).ToString(Formatting.None)
        Catch ex As DeviceError
            Return Envelope(ex.Code, ex.Message, Nothing).ToString(Formatting.None)
        End Try
    End Function

    Private Function Execute(operation As String, p As JObject) As JToken
        Select Case operation
            Case "toLogin"
                Return New JObject From {{"access_token", _register.Login(Text(p, "role"), Text(p, "pin"), Text(p, "cashregister_factory_number"))}}
            Case "getInfo"
                Return Info(_register)
            Case "printReceiptCopy"
                Dim key = {Text(p, "document_id"), Text(p, "short_document_id"), Text(p, "document_number")}.FirstOrDefault(Function(k) Not String.IsNullOrEmpty(k))
                _register.FindDocument(key)
                Return New JObject()
        End Select
        _register.CheckToken(Text(p, "access_token"))
        Select Case operation
            Case "getShiftStatus"
                Return ShiftStatus(_register)
            Case "openShift"
                _register.OpenShift()
                Return New JObject()
            Case "closeShift"
                Return Report(_register.CloseShift())
            Case "getXReport"
                Return Report(_register.XReport())
            Case "getPeriodicZReport"
                Return Reports(_register.PeriodicZ(UtcDate(p, "from"), UtcDate(p, "to")))
            Case "createDocument"
                Dim data = p("data")
                Dim lines = Items(data)
                Dim itemsSum = lines.Sum(Function(i) Dec(i, "itemQuantity") * Dec(i, "itemPrice"))
                ' A money back carries no sum of its own: its lines make it.
                Dim total = If(Dec(data, "sum") = 0D, CType(Nothing, Decimal?), Dec(data, "sum"))
                Dim other = Dec(data, "prepaymentSum") + Dec(data, "creditSum") + Dec(data, "bonusSum")
                Select Case Text(p, "doc_type")
                    Case "sale"
                        Return Document(_register.Sale(lines.Count, itemsSum, total, Dec(data, "cashSum"), Dec(data, "cashlessSum"), other))
                    Case "money_back"
                        Return Document(_register.MoneyBack(Text(data, "parentDocument"), lines.Count, itemsSum, total, Dec(data, "cashSum"), Dec(data, "cashlessSum"), other))
                End Select
                Throw New DeviceError(501, "Sənəd növü yanlışdır: " & Text(p, "doc_type"))
        End Select
        Throw New DeviceError(1200, "Naməlum əməliyyat: " & operation)
    End Function
End Class
