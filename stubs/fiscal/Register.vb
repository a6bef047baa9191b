' Stand-in for a fiscal cash register (a device: it is not rebuilt). This file holds the register's
' own state that every protocol in this folder shares: the session token, the shift, the running
' document numbers, the documents and the Z reports of closed shifts, and the rules a register
' refuses a document by (closed shift, empty list, totals that don't add up, unknown parent).
' The protocols (Protocols.vb) only translate their wire format to these calls and back.

Public Class DeviceError
    Inherits Exception

    Public ReadOnly Property Code As Integer

    Public Sub New(code As Integer, message As String)
        MyBase.New(message)
        Me.Code = code
    End Sub
End Class

Public Class FiscalDocument
    Public Property Id As String
    Public Property ShortId As String
    Public Property Number As Integer
    Public Property ShiftNumber As Integer
    Public Property Kind As String
    Public Property Sum As Decimal
    Public Property CashSum As Decimal
    Public Property CashlessSum As Decimal
    Public Property ReturnedSum As Decimal
    Public Property ParentId As String
    Public Property CreatedAt As Date
End Class

Public Class ShiftReport
    Public Property ReportNumber As Integer
    Public Property DocumentId As String
    Public Property OpenedAt As Date
    Public Property CreatedAt As Date
    Public Property FirstDocNumber As Integer
    Public Property LastDocNumber As Integer
    Public Property SaleCount As Integer
    Public Property SaleSum As Decimal
    Public Property SaleCashSum As Decimal
    Public Property SaleCashlessSum As Decimal
    Public Property MoneyBackCount As Integer
    Public Property MoneyBackSum As Decimal
    Public Property MoneyBackCashSum As Decimal
    Public Property MoneyBackCashlessSum As Decimal

    Public Function Copy() As ShiftReport
        Return DirectCast(MemberwiseClone(), ShiftReport)
    End Function
End Class

''' <summary>One register. Requests are served one at a time, so the state needs no lock.</summary>
Public Class FiscalRegister
    ' Error codes (the protocols map them to their own where they differ).
    Public Const BadLogin As Integer = 1003
    Public Const BadToken As Integer = 1000
    Public Const BadFactoryNumber As Integer = 601
    Public Const ShiftNotClosed As Integer = 503
    Public Const ShiftClosed As Integer = 502
    Public Const EmptyItems As Integer = 610
    Public Const ItemsTotalMismatch As Integer = 611
    Public Const WrongTotal As Integer = 607
    Public Const UnknownDocument As Integer = 1201

    Public Property UserName As String = "admin"
    Public Property Password As String = "1234"
    Public Property FactoryNumber As String = "123456712345670"
    Public Property Model As String = "Fiscal stand-in"
    Public Property CompanyName As String = "Stand-in MMC"
    Public Property CompanyTaxNumber As String = "1234567891"
    Public Property ObjectName As String = "Mağaza 1"
    Public Property ObjectAddress As String = "127.0.0.1"
    Public Property FirmwareVersion As String = "1.0"

    Private _token As String
    Private _shift As ShiftReport
    Private _documentNumber As Integer
    Private _shiftDocumentNumber As Integer
    Private ReadOnly _documents As New List(Of FiscalDocument)
    Private ReadOnly _zReports As New List(Of ShiftReport)

    Public ReadOnly Property ShiftOpen As Boolean
        Get
            Return _shift IsNot Nothing
        End Get
    End Property

    Public ReadOnly Property ShiftOpenedAt As Date?
        Get
            Return If(_shift Is Nothing, CType(Nothing, Date?), _shift.OpenedAt)
        End Get
    End Property

    Public ReadOnly Property LastDocumentNumber As Integer
        Get
            Return _documentNumber
        End Get
    End Property

    Public ReadOnly Property State As String
        Get
            Return If(ShiftOpen, "shift_open", "shift_closed")
        End Get
    End Property

    ''' <summary>A new session; the one before it is no longer valid (one session per register).</summary>
    Public Function Login(user As String, password As String, Optional factoryNumber As String = Nothing) As String
        If Not String.Equals(user, Me.UserName) OrElse Not String.Equals(password, Me.Password) Then
            Throw New DeviceError(BadLogin, "İstifadəçi adı və ya şifrə yanlışdır")
        End If
        If Not String.IsNullOrEmpty(factoryNumber) AndAlso factoryNumber <> Me.FactoryNumber Then
            Throw New DeviceError(BadFactoryNumber, "Kassa nömrəsi uyğun deyil")
        End If
        Return OpenSession()
    End Function

    Public Function OpenSession() As String
        _token = Guid.NewGuid().ToString("N")
        Return _token
    End Function

    Public Sub Logout()
        _token = Nothing
    End Sub

    Public ReadOnly Property LoggedIn As Boolean
        Get
            Return _token IsNot Nothing
        End Get
    End Property

    Public Sub CheckToken(token As String)
        If _token Is Nothing OrElse Not String.Equals(token, _token) Then
            Throw New DeviceError(BadToken, "Token etibarsızdır və ya vaxtı keçib")
        End If
    End Sub

    Public Sub OpenShift()
        If ShiftOpen Then Throw New DeviceError(ShiftNotClosed, "Növbə artıq açıqdır")
        _shift = New ShiftReport With {.OpenedAt = Date.UtcNow, .FirstDocNumber = _documentNumber + 1}
        _shiftDocumentNumber = 0
    End Sub

    Private Sub RequireOpenShift()
        If Not ShiftOpen Then Throw New DeviceError(ShiftClosed, "Növbə bağlıdır")
    End Sub

    Public Function XReport() As ShiftReport
        RequireOpenShift()
        Dim report = _shift.Copy()
        report.CreatedAt = Date.UtcNow
        report.LastDocNumber = _documentNumber
        Return report
    End Function

    Public Function CloseShift() As ShiftReport
        Dim report = XReport()
        report.ReportNumber = _zReports.Count + 1
        report.DocumentId = Guid.NewGuid().ToString("N")
        _zReports.Add(report)
        _shift = Nothing
        Return report
    End Function

    ''' <summary>Z reports of the shifts closed between the two moments (UTC).</summary>
    Public Function PeriodicZ(fromUtc As Date, toUtc As Date) As List(Of ShiftReport)
        If fromUtc > toUtc Then Throw New DeviceError(WrongTotal, "Tarix aralığı yanlışdır")
        Return _zReports.Where(Function(z) z.CreatedAt >= fromUtc AndAlso z.CreatedAt <= toUtc).ToList()
    End Function

    ''' <summary>Checks a document's lines and payments against its total; returns the total.</summary>
    Private Shared Function CheckTotals(itemCount As Integer, itemsSum As Decimal, total As Decimal?, payments As Decimal) As Decimal
        If itemCount = 0 Then Throw New DeviceError(EmptyItems, "Məhsul siyahısı boşdur")
        Dim sum = If(total, itemsSum)
        If Math.Abs(itemsSum - sum) > 0.01D Then
            Throw New DeviceError(ItemsTotalMismatch, $"Məhsul cəmi ({itemsSum}) ümumi məbləğə ({sum}) uyğun deyil")
        End If
        If Math.Abs(payments - sum) > 0.01D Then
            Throw New DeviceError(WrongTotal, $"Ödənişlərin cəmi ({payments}) ümumi məbləğə ({sum}) uyğun deyil")
        End If
        Return sum
    End Function

    Public Function Sale(itemCount As Integer, itemsSum As Decimal, total As Decimal?, cash As Decimal, cashless As Decimal, other As Decimal) As FiscalDocument
        RequireOpenShift()
        Dim sum = CheckTotals(itemCount, itemsSum, total, cash + cashless + other)
        Dim doc = NewDocument("sale", sum, cash, cashless, Nothing)
        _shift.SaleCount += 1
        _shift.SaleSum += sum
        _shift.SaleCashSum += cash
        _shift.SaleCashlessSum += cashless
        Return doc
    End Function

    Public Function MoneyBack(parentId As String, itemCount As Integer, itemsSum As Decimal, total As Decimal?, cash As Decimal, cashless As Decimal, other As Decimal) As FiscalDocument
        RequireOpenShift()
        Dim parent = _documents.FirstOrDefault(Function(d) d.Kind = "sale" AndAlso d.Id = parentId)
        If parent Is Nothing Then Throw New DeviceError(UnknownDocument, "Əsas sənəd tapılmadı: " & parentId)
        Dim sum = CheckTotals(itemCount, itemsSum, total, cash + cashless + other)
        If sum > parent.Sum - parent.ReturnedSum + 0.001D Then
            Throw New DeviceError(WrongTotal, $"Qaytarma məbləği ({sum}) sənədin qalığından ({parent.Sum - parent.ReturnedSum}) çoxdur")
        End If
        parent.ReturnedSum += sum
        Dim doc = NewDocument("moneyBack", sum, cash, cashless, parentId)
        _shift.MoneyBackCount += 1
        _shift.MoneyBackSum += sum
        _shift.MoneyBackCashSum += cash
        _shift.MoneyBackCashlessSum += cashless
        Return doc
    End Function

    ''' <summary>A copy is printed for a document found by its long id, short id or number.</summary>
    Public Function FindDocument(key As String) As FiscalDocument
        Dim doc = _documents.FirstOrDefault(Function(d) d.Id = key OrElse d.ShortId = key OrElse d.Number.ToString() = key)
        If doc Is Nothing Then Throw New DeviceError(UnknownDocument, "Sənəd tapılmadı: " & key)
        Return doc
    End Function

    Private Function NewDocument(kind As String, sum As Decimal, cash As Decimal, cashless As Decimal, parentId As String) As FiscalDocument
        _documentNumber += 1
        _shiftDocumentNumber += 1
        Dim id = Guid.NewGuid().ToString("N")
        Dim doc As New FiscalDocument With {
            .Id = id, .ShortId = id.Substring(0, 12), .Number = _documentNumber, .ShiftNumber = _shiftDocumentNumber,
            .Kind = kind, .Sum = sum, .CashSum = cash, .CashlessSum = cashless, .ParentId = parentId, .CreatedAt = Date.UtcNow}
        _documents.Add(doc)
        Return doc
    End Function
End Class
