''' <summary>
''' Members are unnumbered, so they count from zero in listed order, and inserting one shifts the
''' values after it.
''' </summary>
Public Enum SelviRoMenuIcon
    History
    Report
    Sale
    Settings
    License
    Customer
    Clock
    Calendar
    Login
    ExitApplication
End Enum

Public Enum PaymentReceiptBalanceMode
    OdemeAlindi
    OdemeEdildi
End Enum
