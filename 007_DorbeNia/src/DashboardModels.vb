Public Class DashboardStockAlertsModel
    ''' <summary>
    ''' Plain counts that stay zero until set; nothing here derives them or keeps them consistent
    ''' with each other.
    ''' </summary>
    Public Property NegativeStockCount As Integer
    Public Property DeadStockCount As Integer
    Public Property DecliningStockCount As Integer
End Class

Public Class DashboardProductSalesModel
    Public Property Mehsul As String
    Public Property Quantity As Decimal
    Public Property Amount As Decimal
End Class

Public Class DashboardRecentOperationModel
    Public Property OccurredAt As Date
    Public Property Description As String
    Public Property Amount As Decimal
    ''' <summary>
    ''' Stored apart from Amount; nothing ties it to Amount's sign, so whoever fills the object must
    ''' set both.
    ''' </summary>
    Public Property IsPositive As Boolean
End Class
