' The fiscal cash register: for each provider, through 003's own client class and the register
' stand-in (stubs/fiscal, started on a free 127.0.0.1 port): login, info, open shift, sale, money back,
' receipt copy, X report, close shift; then a reply the register refuses, as the client reports it.
Imports System.Net
Imports System.Net.Sockets
Imports WeldaRio

' The clients all write Log\LogJson.json beside the program (one provider runs at a time there), so
' the tests are one class and run one after another.

''' <summary>Runs `mono fiscal.exe provider port settings...` on a free port until disposed.</summary>
Public Class FiscalStandIn
    Implements IDisposable

    ''' <summary>
    ''' Chosen before the process starts. Tests hand it to the clients, in some cases with a path
    ''' appended.
    ''' </summary>
    Public ReadOnly Property Port As Integer
    Private ReadOnly _process As Process

    Public Sub New(provider As String, ParamArray settings As String())
        ' Binding port 0 lets the system pick a free loopback port. The listener is stopped at
        ' once so fiscal.exe can bind that same number.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.exe")
        ' The arguments are the provider, the port and each setting as given, joined by spaces,
        ' e.g. cashpos 40123 user=kassir password=5555.
        _process = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {provider} {Port} {String.Join(" ", settings)}") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' ReadLine blocks until the process prints its first line, and returns Nothing if it ends
        ' without output. Any first line not starting with "listening" kills the process and fails
        ' construction.
        Dim line = _process.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.StartsWith("listening") Then
            Dispose()
            Throw New InvalidOperationException("fiscal stand-in did not start: " & line)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill is skipped when the process has already ended, as after a failed start.
        If Not _process.HasExited Then _process.Kill()
        _process.Dispose()
    End Sub

    ''' <summary>Two lines (2 x 1.50 and 1 x 4.00), paid 5 in cash and 2 by card, as perakendesatis builds it.</summary>
    Friend Shared Function SaleDocument(Optional parentDocumentId As String = Nothing) As FiscalSaleDocument
        ' The totals agree: 2 x 1.50 = 3.00 plus 1 x 4.00 gives Sum 7.00, paid as 5 in cash plus 2
        ' by card.
        Dim document As New FiscalSaleDocument With {
            .ParentDocumentId = parentDocumentId, .CashierName = "Kassir", .Sum = 7D, .OriginalSum = 7D,
            .CashSum = 5D, .CashlessSum = 2D, .CardSum = 2D, .PaidSum = 5D}
        document.Items.Add(New FiscalSaleItem With {.Name = "Çörək", .Code = "4760001000011", .Quantity = 2D, .SalePrice = 1.5D, .OriginalSalePrice = 1.5D, .Sum = 3D, .VatPercent = 18D, .VatType = 1})
        document.Items.Add(New FiscalSaleItem With {.Name = "Süd", .Code = "4760001000028", .Quantity = 1D, .SalePrice = 4D, .OriginalSalePrice = 4D, .Sum = 4D, .VatPercent = 18D, .VatType = 1})
        Return document
    End Function

    ''' <summary>The money back of the second line (4.00 in cash).</summary>
    Friend Shared Function ReturnDocument(parentDocumentId As String) As FiscalSaleDocument
        ' ParentDocumentId ties the return to the id the register gave the sale. Sum and CashSum
        ' are both 4.00, the price of the one returned line.
        Dim document As New FiscalSaleDocument With {.ParentDocumentId = parentDocumentId, .CashierName = "Kassir", .Sum = 4D, .CashSum = 4D}
        document.Items.Add(New FiscalSaleItem With {.Name = "Süd", .Code = "4760001000028", .Quantity = 1D, .SalePrice = 4D, .Sum = 4D, .VatPercent = 18D, .VatType = 1})
        Return document
    End Function
End Class

' The five register stand-ins, started once for the tests below.
Public Class FiscalStandIns
    Implements IDisposable

    ''' <summary>
    ''' Each field starts its process when the fixture is built, with the credentials the success
    ''' tests log in with. The wrong-password tests send other values on purpose.
    ''' </summary>
    Public ReadOnly CashPos As New FiscalStandIn("cashpos", "user=kassir", "password=5555")
    Public ReadOnly WizarPos As New FiscalStandIn("wizarpos", "password=4321")
    Public ReadOnly DataPay As New FiscalStandIn("datapay", "user=kassir", "password=5555")
    Public ReadOnly Omnitech As New FiscalStandIn("omnitech", "user=SuperApi", "password=5555")
    Public ReadOnly Nba As New FiscalStandIn("nba", "user=admin", "password=2468", "serial=123456712345670")

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each standIn In {CashPos, WizarPos, DataPay, Omnitech, Nba}
            standIn.Dispose()
        Next
    End Sub
End Class

Public Class FiscalRegisterTests
    Implements IClassFixture(Of FiscalStandIns)

    ''' <summary>
    ''' One fixture instance serves every test in this class. The registers therefore keep open
    ''' shifts, document numbers and sessions from one test to the next.
    ''' </summary>
    Private ReadOnly _standIns As FiscalStandIns

    Public Sub New(standIns As FiscalStandIns)
        _standIns = standIns
    End Sub

    ''' <summary>
    ''' Every command built here goes to the cashpos process; only the operation name and its data
    ''' vary.
    ''' </summary>
    Private Function Command(Of T As Class)(operation As String, data As T) As CashRegisterCommand(Of T)
        Return New CashRegisterCommand(Of T)(operation, "127.0.0.1", _standIns.CashPos.Port, False) With {.Data = data}
    End Function

    ''' <summary>The two lines of SaleDocument in CashPOS's and WizarPOS's own item classes.</summary>
    Private Shared Function CashPosLines() As List(Of items)
        ' SaleDocument's two lines are copied field by field into the items class the cashpos
        ' commands send.
        Return FiscalStandIn.SaleDocument().Items.Select(Function(i) New items With {.Name = i.Name, .Code = i.Code, .Quantity = i.Quantity, .salePrice = i.SalePrice, .vatType = i.VatType, .sum = i.Sum}).ToList()
    End Function

    Private Shared Function WizarPosLines() As List(Of KasSaleItem)
        Return FiscalStandIn.SaleDocument().Items.Select(Function(i) New KasSaleItem With {.ItemName = i.Name, .ItemCode = i.Code, .ItemQuantity = i.Quantity, .ItemPrice = i.SalePrice, .ItemSum = i.Sum, .ItemVatPercent = i.VatPercent}).ToList()
    End Function

    <Fact>
    Public Async Function CashPosShiftWithSaleAndMoneyBack() As Task
        ' The token from this login goes into each shift call below. getInfo and printCheque are
        ' sent without one.
        Dim login = Await Command("toLogin", New LoginParameters With {.username = "kassir", .password = "5555"}).ExecuteAsync(Of LoginResponseData)()
        Dim token = login.Data.AccessToken
        Assert.False(String.IsNullOrEmpty(token))
        Dim info = Await Command("getInfo", New GetInfoParameters()).ExecuteAsync(Of GetInfoResponseData)()
        Assert.False(String.IsNullOrEmpty(info.Data.company_name))

        Await Command("openShift", New OpenShiftParameters With {.AccessToken = token, .cashierName = "Kassir"}).ExecuteAsync(Of OpenShiftResponseData)()
        Dim status = Await Command("getShiftStatus", New ShiftStatusParameters With {.AccessToken = token}).ExecuteAsync(Of ShiftStatusResponseData)()
        Assert.True(status.Data.ShiftOpen)

        Dim sale = Await Command("sale", New SaleParameters With {
            .AccessToken = token, .DocType = "sale", .cashierName = "Kassir", .cashPayment = 5D, .cardPayment = 2D,
            .clientName = "Müştəri", .Currency = "azn", .Items = CashPosLines()}).ExecuteAsync(Of SaleResponseData)()
        ' The sale is document 1 because the shift was opened just above.
        Assert.Equal(1, sale.Data.shift_document_number)
        Dim back = Await Command("moneyBack", New MoneyBackParameters With {
            .AccessToken = token, .DocType = "moneyBack", .parentDocumentId = sale.Data.document_id, .cashierName = "Kassir",
            .cashPayment = 4D, .isManual = True, .Currency = "azn", .Items = CashPosLines().Skip(1).ToList()}).ExecuteAsync(Of SaleResponseData)()
        ' The return takes the next document number after the sale.
        Assert.Equal(sale.Data.document_number + 1, back.Data.document_number)
        Await Command("printCheque", New RecieptCopyParameters With {.documentId = sale.Data.document_id}).ExecuteAsync(Of RecieptCopyResponseData)()

        Dim x = Await Command("getXReport", New XReportParameters With {.AccessToken = token}).ExecuteAsync(Of XReportResponseData)()
        ' 7.0 is the whole sale and 4.0 the one line given back, as the X report of this shift
        ' sums them.
        Assert.Equal(7.0, x.Data.currencies(0).saleSum)
        Assert.Equal(4.0, x.Data.currencies(0).moneyBackSum)
        Dim z = Await Command("closeShift", New CloseShiftParameters With {.AccessToken = token, .cashier = "Kassir"}).ExecuteAsync(Of CloseShiftResponseData)()
        ' The Z report of this first closed shift carries number "1".
        Assert.Equal("1", z.Data.ReportNumber)

        ' After the Z report the register refuses a sale; the client raises its message.
        Dim refused = Await Assert.ThrowsAsync(Of Exception)(Function() Command("sale", New SaleParameters With {
            .AccessToken = token, .DocType = "sale", .cashPayment = 7D, .Items = CashPosLines()}).ExecuteAsync(Of SaleResponseData)())
        ' The client turns the register's refusal into a plain Exception that carries the
        ' register's message.
        Assert.Contains("Növbə bağlıdır", refused.Message)
    End Function

    <Fact>
    Public Async Function CashPosWrongPasswordIsTranslatedForTheCashier() As Task
        ' PIN 0000 differs from the 5555 the cashpos process was started with. The client replaces
        ' the register's reply with a sentence meant for the cashier.
        Dim refused = Await Assert.ThrowsAsync(Of Exception)(Function() Command("toLogin", New LoginParameters With {.username = "kassir", .password = "0000"}).ExecuteAsync(Of LoginResponseData)())
        Assert.Equal("Daxil etdiyiniz şifrə və ya istifadəçi adı səhvdir. Yenidən cəhd edin.", refused.Message)
    End Function

    <Fact>
    Public Async Function CashPosRegisterThatNeverAnswersFailsAfterTheGivenTimeout() As Task
        ' The port takes the connection but no reply ever comes.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        ' The listener is started but never accepts, so a connection can wait in its queue while
        ' no reply is ever sent.
        silent.Start()
        Try
            Dim watch = Stopwatch.StartNew()
            ' The 2 given to ExecuteAsync is the timeout under test. The stopwatch checks that the
            ' call fails well within 30 seconds instead of waiting indefinitely.
            Await Assert.ThrowsAsync(Of Exception)(Function() New CashRegisterCommand(Of GetInfoParameters)("getInfo", "127.0.0.1", CType(silent.LocalEndpoint, IPEndPoint).Port, False) With {
                .Data = New GetInfoParameters()}.ExecuteAsync(Of GetInfoResponseData)(2))
            Assert.True(watch.Elapsed < TimeSpan.FromSeconds(30), "Returned after " & watch.Elapsed.ToString())
        Finally
            ' Stopped in the Finally so the port is released even when an assert fails.
            silent.Stop()
        End Try
    End Function

    <Fact>
    Public Async Function WizarPosShiftWithSaleAndMoneyBack() As Task
        ' The client is one instance per program, signed with the PIN it is first given.
        Dim register = wizarpos_cashregister.GetInstance("127.0.0.1", _standIns.WizarPos.Port, "4321")
        ' Code 0 marks each step's success; the shift opened here is the one the sale and the
        ' money back run in.
        Assert.Equal(0, (Await register.KasLoginAsync()).Code)
        Assert.False(String.IsNullOrEmpty((Await register.GetKasInfoAsync()).Data.CompanyName))
        Assert.Equal(0, (Await register.OpenKasShiftAsync()).Code)
        Assert.True((Await register.GetKasShiftAsync()).Data.ShiftOpen)

        Dim sale = Await register.KasSaleAsync(New KasSaleRequest With {
            .Cashier = "Kassir", .Currency = "AZN", .Items = WizarPosLines(), .Sum = 7D, .CashSum = 5D, .CashlessSum = 2D, .IncomingSum = 5D})
        Assert.Equal(1, sale.Data.ShiftDocumentNumber)
        Dim back = Await register.KasMoneyBackAsync(New KasMoneyBackRequest With {
            .Cashier = "Kassir", .Currency = "AZN", .ParentDocument = sale.Data.DocumentId, .Items = WizarPosLines().Skip(1).ToList(), .Sum = 4D, .CashSum = 4D})
        ' The return is the second document of this shift's numbering, after the sale numbered 1.
        Assert.Equal(2, back.Data.DocumentNumber)
        Assert.Equal(0, (Await register.KasReceiptCopyAsync(New KasReceiptCopyRequest With {.FiscalId = sale.Data.DocumentId})).Code)
        Assert.Equal(0, (Await register.GetKasXReportAsync()).Code)
        Assert.Equal(0, (Await register.CloseKasShiftAsync()).Code)
        ' The period runs from an hour before now to an hour after, in UTC as
        ' yyyy-MM-ddTHH:mm:ssZ, so it covers the shift just closed.
        Dim periodic = Await register.KasPeriodicZAsync(New KasPeriodicZRequest With {
            .From = Date.UtcNow.AddHours(-1).ToString("yyyy-MM-ddTHH:mm:ssZ"), .To = Date.UtcNow.AddHours(1).ToString("yyyy-MM-ddTHH:mm:ssZ")})
        Assert.Equal(0, periodic.Code)

        ' A refused document comes back as the register's own code and message.
        Dim refused = Await Assert.ThrowsAsync(Of wizarpos_cashregister.CashRegisterException)(Function() register.KasSaleAsync(New KasSaleRequest With {
            .Cashier = "Kassir", .Currency = "AZN", .Items = WizarPosLines(), .Sum = 7D, .CashSum = 7D}))
        Assert.Equal("Növbə bağlıdır", refused.Message)
        ' So is an X report, asked with a GET.
        Assert.Equal(400, (Await Assert.ThrowsAsync(Of wizarpos_cashregister.CashRegisterException)(Function() register.GetKasXReportAsync())).StatusCode)
    End Function

    <Fact>
    Public Async Function DataPayShiftWithSaleAndMoneyBack() As Task
        ' The user kassir with 5555 matches the settings the datapay process was started with.
        Dim register As New DataPayCashRegister("127.0.0.1", _standIns.DataPay.Port, "kassir", "5555")
        Await register.LoginAsync()
        Assert.False(String.IsNullOrEmpty((Await register.TokenInfoAsync()).CompanyName))
        Await register.OpenShiftAsync("Kassir")
        Assert.True((Await register.ShiftStatusAsync()).IsOpen)

        ' DataPayRequestMapper turns the shared sale and return documents into this client's
        ' request shape, so the same totals as for the other clients are sent.
        Dim sale = Await register.CreateSaleAsync(DataPayRequestMapper.ToSaleRequest(FiscalStandIn.SaleDocument()))
        Dim back = Await register.CreateSaleReturnAsync(DataPayRequestMapper.ToSaleRequest(FiscalStandIn.ReturnDocument(sale.DocumentId)))
        Assert.Equal(sale.DocumentNumber + 1, back.DocumentNumber)
        Await register.XReportAsync()
        ' "1" is the number of the first Z report of the datapay process.
        Assert.Equal("1", (Await register.CloseShiftAsync()).ReportNumber)

        Dim refused = Await Assert.ThrowsAsync(Of DataPayCashRegisterException)(Function() register.CreateSaleAsync(DataPayRequestMapper.ToSaleRequest(FiscalStandIn.SaleDocument())))
        ' After the close the register refuses with code 503, and the client raises its own
        ' message about the shift state.
        Assert.Equal(503, refused.ErrorCode)
        Assert.Equal("DataPay növbə statusu uyğun deyil. Növbənin açıq olduğunu yoxlayın.", refused.Message)
    End Function

    <Fact>
    Public Async Function DataPayExpiredTokenLogsInOnceAgain() As Task
        Dim first As New DataPayCashRegister("127.0.0.1", _standIns.DataPay.Port, "kassir", "5555")
        Await first.LoginAsync()
        ' Another login takes the register's one session, so the first token now answers 401.
        Await New DataPayCashRegister("127.0.0.1", _standIns.DataPay.Port, "kassir", "5555").LoginAsync()
        ' A non-null status through the first client shows that it got past the 401 by logging in
        ' again with its stored user and PIN.
        Assert.NotNull(Await first.ShiftStatusAsync())
    End Function

    <Fact>
    Public Async Function DataPayWrongPasswordIsRefused() As Task
        ' Login is the first call, so the wrong PIN fails there with the client's own message.
        Dim refused = Await Assert.ThrowsAsync(Of DataPayCashRegisterException)(Function() New DataPayCashRegister("127.0.0.1", _standIns.DataPay.Port, "kassir", "0000").LoginAsync())
        Assert.Equal("DataPay PIN/şifrə yanlışdır.", refused.Message)
    End Function

    <Fact>
    Public Async Function OmnitechShiftWithSaleAndMoneyBack() As Task
        ' The port argument is text, so "/v2" after the port number goes into the address the
        ' client calls.
        Dim register As New OmnitechCashRegister("127.0.0.1", _standIns.Omnitech.Port & "/v2", "SuperApi", "5555")
        Await register.LoginAsync()
        Assert.False(String.IsNullOrEmpty((Await register.GetInfoAsync()).CompanyName))
        Await register.OpenShiftAsync()
        Assert.True((Await register.ShiftStatusAsync()).IsOpen)

        Dim sale = Await register.CreateSaleAsync(FiscalStandIn.SaleDocument())
        Dim back = Await register.CreateSaleReturnAsync(FiscalStandIn.ReturnDocument(sale.DocumentId))
        Assert.Equal(sale.DocumentNumber + 1, back.DocumentNumber)
        Await register.PrintReceiptCopyAsync(sale.DocumentId)
        Await register.XReportAsync()
        Await register.CloseShiftAsync()
        ' Local time, an hour either side of now, spans this test's shift; data.reportNumber is 1
        ' for the one shift closed.
        Dim periodic = Await register.DateRangeReportAsync(Date.Now.AddHours(-1), Date.Now.AddHours(1))
        Assert.Equal(1, CInt(periodic("data")("reportNumber")))

        ' The client asks the shift state before a document and stops a sale on a closed shift.
        Dim refused = Await Assert.ThrowsAsync(Of OmnitechCashRegisterException)(Function() register.CreateSaleAsync(FiscalStandIn.SaleDocument()))
        ' 503 is the same code the datapay client reports when a sale meets a closed shift.
        Assert.Equal(503, refused.ErrorCode)
    End Function

    <Fact>
    Public Async Function OmnitechWrongPasswordIsRefused() As Task
        Dim register As New OmnitechCashRegister("127.0.0.1", _standIns.Omnitech.Port & "/v2", "SuperApi", "0000")
        Dim refused = Await Assert.ThrowsAsync(Of OmnitechCashRegisterException)(Function() register.LoginAsync())
        ' A wrong password ends in ErrorCode 1003, the same code the nba client gives for a wrong
        ' PIN.
        Assert.Equal(1003, refused.ErrorCode)
    End Function

    <Fact>
    Public Async Function NbaShiftWithSaleAndMoneyBack() As Task
        Dim register As New NbaCashRegisterClient("127.0.0.1", _standIns.Nba.Port)
        ' Login takes the PIN, the user and the serial, matching the nba process's settings. The
        ' token it returns is passed explicitly to every shift call.
        Dim token = Await register.LoginAsync("2468", "admin", "123456712345670")
        Assert.False(String.IsNullOrEmpty((Await register.GetInfoAsync()).State))
        Await register.OpenShiftAsync(token)
        Assert.True((Await register.GetShiftStatusAsync(token)).ShiftOpen)

        Dim sale = Await register.SaleAsync(token, FiscalStandIn.SaleDocument(), "Kassa 1", "0001", False)
        Dim back = Await register.MoneyBackAsync(token, FiscalStandIn.ReturnDocument(sale.DocumentId), "Kassa 1", "0002", False)
        Assert.Equal(sale.DocumentNumber + 1, back.DocumentNumber)
        ' The copy is asked for by the sale's document id, its document number as text and its
        ' short id, all taken from the sale reply.
        Await register.PrintReceiptCopyAsync(sale.DocumentId, CStr(sale.DocumentNumber), sale.ShortDocumentId)
        Await register.XReportAsync(token)
        Await register.CloseShiftAsync(token, "Kassir")
        ' The period is UTC, an hour either side of now; ReportNumber 1 belongs to the one shift
        ' this process has closed.
        Dim periodic = Await register.PeriodicZReportAsync(token, Date.UtcNow.AddHours(-1), Date.UtcNow.AddHours(1))
        Assert.Equal(1, periodic.ReportNumber)

        Dim refused = Await Assert.ThrowsAsync(Of NbaCashRegisterException)(Function() register.SaleAsync(token, FiscalStandIn.SaleDocument(), "Kassa 1", "0003", False))
        ' With the shift closed, the third sale is refused with the register's own message.
        Assert.Equal("Növbə bağlıdır", refused.Message)
    End Function

    <Fact>
    Public Async Function NbaWrongPinIsRefused() As Task
        Dim register As New NbaCashRegisterClient("127.0.0.1", _standIns.Nba.Port)
        Dim refused = Await Assert.ThrowsAsync(Of NbaCashRegisterException)(Function() register.LoginAsync("0000", "admin", "123456712345670"))
        ' PIN 0000 instead of 2468 ends in ErrorCode 1003.
        Assert.Equal(1003, refused.ErrorCode)
    End Function
End Class
