''' <summary>
''' None is the zero value and therefore the default for an unset permission; each
''' StoreAssistantToolDefinition is tied to one of these values.
''' </summary>
Public Enum StoreAssistantPermission
    None
    ManagePermissions
    AccessControlPanel
    UseSmartAssistant
    ViewAuditCenter
    ViewDayReport
    ViewProfit
    ViewPrice
    ManageCampaignsMenu
    AccessCloudServices
    UseBulkOperations
    ViewProductStockMovements
    EditClosedDay
    AllowAllDocuments
    AllowAllReports
    ViewSaleCostPrice
    ViewProductCostPrice
    SaleDiscount
    SaleChangeQuantity
    SaleByGiveMoney
    WayBillSaleDiscount
    WayBillSaleChangeQuantity
    ProductPurchase
    ProductPurchaseEditPrice
    ProductPurchaseChangeQuantity
    WayBillPurchaseIncreaseCostPrice
    ProductPurchaseDecreaseCostPrice
    ProductPurchaseChangeDiscount
    ProductPurchaseChangeVat
    ProductPurchaseChangeBonusQuantity
    ProductPurchaseChangeFreeQuantity
    AllowEditPurchaseLineFinalTotalWithVat
    EditProduct
    DeleteProduct
    ViewProductBuyPrice1AndPercent
    ViewOnPageProductBalanceQuantity
    SalesTotalExpense
    Products
    StockBalance
    ProductPrices
    Sales
    Customers
End Enum

''' <summary>
''' Marks who wrote each message in the conversation carried by StoreAssistantRequest.
''' </summary>
Public Enum StoreAssistantRole
    User
    Assistant
End Enum

''' <summary>
''' Text is never Nothing after construction, because a null argument becomes an empty string.
''' </summary>
Public NotInheritable Class StoreAssistantMessage
    Public Sub New(role As StoreAssistantRole, text As String)
        Me.Role = role
        Me.Text = If(text, String.Empty)
    End Sub
    Public ReadOnly Property Role As StoreAssistantRole
    Public ReadOnly Property Text As String
End Class

''' <summary>
''' Stores the arguments exactly as given, with no null checks; the parameter schema stays a JSON
''' string and is not parsed here.
''' </summary>
Public NotInheritable Class StoreAssistantToolDefinition
    Public Sub New(name As String, description As String, parametersJsonSchema As String, permission As StoreAssistantPermission, risk As StoreAssistantToolRisk)
        Me.Name = name
        Me.Description = description
        Me.ParametersJsonSchema = parametersJsonSchema
        Me.Permission = permission
        Me.Risk = risk
    End Sub
    Public ReadOnly Property Name As String
    Public ReadOnly Property Description As String
    Public ReadOnly Property ParametersJsonSchema As String
    Public ReadOnly Property Permission As StoreAssistantPermission
    Public ReadOnly Property Risk As StoreAssistantToolRisk
End Class

''' <summary>
''' ReadOnly is bracketed because it is a Visual Basic keyword; as the first member it is the zero
''' value and the default risk.
''' </summary>
Public Enum StoreAssistantToolRisk
    ReadOperation
    AskUser
    DangerousManualOnly
End Enum

''' <summary>
''' Ok and Fail set Success to match the factory used, and Fail always leaves Payload Nothing; the
''' properties stay writable, so any of them can still change after creation.
''' </summary>
Public NotInheritable Class StoreAssistantToolResult
    Public Property Success As Boolean
    Public Property DisplayText As String
    Public Property Payload As Object
    Public Shared Function Ok(displayText As String, Optional payload As Object = Nothing) As StoreAssistantToolResult
        Return New StoreAssistantToolResult With {.Success = True, .DisplayText = displayText, .Payload = payload}
    End Function
    Public Shared Function Fail(displayText As String) As StoreAssistantToolResult
        Return New StoreAssistantToolResult With {.Success = False, .DisplayText = displayText}
    End Function
End Class
