''' <summary>What OmnitechCashRegister.LoginAsync keeps of the device's login reply.</summary>
Public Class OmnitechLoginResponse
    Public Property AccessToken As String
End Class

''' <summary>The device information OmnitechCashRegister.GetInfoAsync reads from the reply's "data".</summary>
Public Class OmnitechInfoResponse
    Public Property CashRegisterModel As String
    Public Property CompanyName As String
    Public Property CompanyTaxNumber As String
    Public Property FirmwareVersion As String
    Public Property ObjectName As String
    Public Property ObjectAddress As String
    Public Property State As String
    Public Property LastDocumentNumber As Integer
End Class

''' <summary>The shift state OmnitechCashRegister.ShiftStatusAsync reads: open or not, and the device's text.</summary>
Public Class OmnitechShiftStatusResponse
    Public Property IsOpen As Boolean
    Public Property Description As String
End Class
