Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices
Imports WeldaRio.json
Partial Public Class perakendesatis
    Inherits Form

    ''' <summary>
    ''' Holds private value-type records nested in the form, so only the form's own code can use
    ''' them. Decimal fields keep money and percentages in base-ten arithmetic, and each structure
    ''' is copied whole when it is assigned or passed by value.
    ''' </summary>
    Private Structure SaleRowAmounts
        Public Quantity As Decimal
        Public UnitPrice As Decimal
        Public DiscountPercent As Decimal
        Public VatPercent As Decimal
        Public GrossTotal As Decimal
        Public NetUnitPrice As Decimal
        ''' <summary>
        ''' A new instance starts with this flag False and ExactPayableTotal at zero.
        ''' </summary>
        Public HasExactPayableTotal As Boolean
        Public ExactPayableTotal As Decimal
        Public DiscountTotal As Decimal
        Public VatTotal As Decimal
        Public PayableTotal As Decimal
    End Structure

    Private Structure SaleTotals
        Public GrossTotal As Decimal
        Public DiscountTotal As Decimal
        Public VatTotal As Decimal
        Public PayableTotal As Decimal
        Public QuantityTotal As Decimal
        Public ProductCount As Integer
    End Structure

    Private Structure QaimeSaveResult
        Public QaimelerRows As Integer
        Public MalHereketRows As Integer
    End Structure

End Class
