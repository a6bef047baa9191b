Imports System

''' <summary>
''' Today's sales document count and total, as returned by the data provider.
''' </summary>
Public NotInheritable Class StoreAssistantTodaySalesResult
    Public Property DocumentCount As Integer
    Public Property TotalAmount As Decimal
End Class
