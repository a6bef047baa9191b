Imports System

''' <summary>
''' One product row from the data provider. Stock, prices and last purchase date are nullable,
''' and the registry's formatter prints missing numbers as zero.
''' </summary>
Public NotInheritable Class StoreAssistantProductResult
    Public Property Id As Integer
    Public Property Name As String
    Public Property Barcode As String
    Public Property Code As String
    Public Property StockBalance As Decimal?
    Public Property PurchasePrice As Decimal?
    Public Property SalePrice As Decimal?
    Public Property LastPurchaseDate As Date?
End Class
