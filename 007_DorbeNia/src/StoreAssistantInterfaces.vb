Imports System.Threading

''' <summary>
''' The read-only data the store assistant's tools may look up.
''' </summary>
Public Interface IStoreAssistantReadOnlyDataProvider
    Function SearchProducts(query As String, maximumCount As Integer, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult)
    Function GetStockBalances(productOrBarcode As String, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult)
    Function GetLastPurchasePrices(productOrBarcode As String, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantProductResult)
    Function GetTodaySales(cancellationToken As CancellationToken) As StoreAssistantTodaySalesResult
    Function GetCurrentBalances(accountQuery As String, cancellationToken As CancellationToken) As IReadOnlyList(Of StoreAssistantAccountResult)
End Interface

''' <summary>
''' Decides whether the signed-in user may use a store assistant permission.
''' </summary>
Public Interface IStoreAssistantPermissionPolicy
    Function IsAllowed(permission As StoreAssistantPermission) As Boolean
End Interface
