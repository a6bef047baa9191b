Public Enum ProductBulkPriceOperation
    IncreaseSaleByPercent
    DecreaseSaleByPercent
    IncreaseSaleByAmount
    DecreaseSaleByAmount
    SetSaleFromPurchasePercent
    SetVatRate
    SetVatValue
    SetVatAndRate
End Enum

Public Enum SqlTaskRiskLevel
    ReadOnlyQuery
    ChangesData
    Destructive
End Enum

Public Enum RongtoTransferStage
    Preparing
    CheckingNetwork
    Connecting
    Clearing
    Cleared
    Sending
    Disconnecting
    Completed
End Enum

Public Enum StandardLabelTemplateDataSource
    Mehsuletiket
    Rapormalhereket
End Enum

Public Enum UserIdentityField
    UserName
    PinCode
End Enum

' The values are the item values of AlisSatisQiymetiTeyinForm's radio groups (0, 1, 2 in their order).
Public Enum AlisSatisQiymetiHesabNovu
    FaizElaveEt
    MeblegElaveEt
    SabitQiymetYaz
End Enum

Public Enum AlisSatisQiymetiYuvarlaqlasdirma
    Etme
    TamReqem
    SecilmisSonluq
End Enum

Public Enum MobilePermissionQuickSetup
    None
    FullAccess
    FullWithoutSensitive
End Enum

''' <summary>
''' Why an Excel file could not be read: it is missing, another program holds it, or access is
''' refused.
''' </summary>
Public Enum ExcelImportFileAccessFailure
    NotFound
    Locked
    AccessDenied
End Enum
