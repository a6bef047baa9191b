Public Enum ModernReportInsightKind
    Info
    Good
    Warning
    Bad
End Enum

Public Enum ModernReportOutputKind
    PrintPreview
    Pdf
    Excel
End Enum

Public Enum ModernTaskDialogKind
    Information
    Success
    Warning
    Danger
End Enum

Public Enum AuditCenterSection
    Summary
    DeletedDocuments
    CancelledSales
    RetailReturns
    StockChanges
End Enum

Public Enum DashboardDetailKind
    TopProducts
    WeakProducts
    RecentOperations
End Enum

Public Enum DashboardKpiIconKind
    Sales
    Profit
    Cash
    Card
    Customer
    Bonus
End Enum

Public Enum DashboardStockAlertKind
    NegativeStock
    DeadStock
    DecliningStock
End Enum

''' <summary>
''' Which stock balances a remaining-stock report lists; the numbers are the wizard's balance
''' choices (QaliqMehsullarWizardForm casts the chosen item's value).
''' </summary>
Public Enum QaliqFilteri
    Musbet = 0
    Menfi = 1
    Sifir = 2
    Hamisi = 3
End Enum
