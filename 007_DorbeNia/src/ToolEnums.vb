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

Public Enum AlisSatisQiymetiHesabNovu
    FaizElaveEt
    SabitQiymetYaz
End Enum

Public Enum AlisSatisQiymetiYuvarlaqlasdirma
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
