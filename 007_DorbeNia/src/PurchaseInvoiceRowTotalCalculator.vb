Imports System

Friend NotInheritable Class PurchaseInvoiceRowTotalCalculator

    ''' <summary>
    ''' Purchase prices are rounded to four decimal places, which is finer than a typical money
    ''' amount, so that back-calculated prices lose little precision.
    ''' </summary>
    Friend Const PurchasePriceDecimalPlaces As Integer = 4

    ''' <summary>
    ''' The constructor is private because the class only holds shared helpers and is never
    ''' instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The row total is quantity × price × (1 − discount/100) × (1 + VAT/100); for example, 2 × 10
    ''' × 0.9 × 1.18 = 21.24 for a 10% discount and 18% VAT. Inputs are not validated here, so a
    ''' discount above 100 yields a negative total.
    ''' </summary>
    Friend Shared Function CalculateRowTotal(
        quantity As Decimal,
        purchasePrice As Decimal,
        discountPercent As Decimal,
        vatPercent As Decimal) As Decimal

        Dim discountCoefficient As Decimal = 1D - discountPercent / 100D
        Dim vatCoefficient As Decimal = 1D + vatPercent / 100D

        Return quantity * purchasePrice * discountCoefficient * vatCoefficient
    End Function

    ''' <summary>
    ''' This reverses CalculateRowTotal: it divides the total by quantity × discount coefficient ×
    ''' VAT coefficient. For example, 21.24 / (2 × 0.9 × 1.18 = 2.124) = 10.0000. On any rejected
    ''' input it returns False with an Azerbaijani message and a price of 0.
    ''' </summary>
    Friend Shared Function TryCalculatePurchasePrice(
        rowTotal As Decimal,
        quantity As Decimal,
        discountPercent As Decimal,
        vatPercent As Decimal,
        ByRef purchasePrice As Decimal,
        ByRef validationMessage As String) As Boolean

        ' Both outputs are reset first, so every False return leaves the price at 0 and every True
        ' return leaves the message empty.
        purchasePrice = 0D
        validationMessage = String.Empty

        If rowTotal < 0D Then
            validationMessage = "Yekun toplam mənfi ola bilməz."
            Return False
        End If

        If quantity <= 0D Then
            validationMessage = "Alış qiymətini hesablamaq üçün miqdar 0-dan böyük olmalıdır."
            Return False
        End If

        Dim discountCoefficient As Decimal = 1D - discountPercent / 100D
        ' A discount of 100% or more makes this coefficient zero or negative, which would divide
        ' by zero or flip the sign.
        If discountCoefficient <= 0D Then
            validationMessage = "Endirim 100%-dən az olmalıdır."
            Return False
        End If

        Dim vatCoefficient As Decimal = 1D + vatPercent / 100D
        ' The VAT coefficient is non-positive only when VAT is −100% or less.
        If vatCoefficient <= 0D Then
            validationMessage = "ƏDV dəyəri yekun toplamın hesablanmasına uyğun deyil."
            Return False
        End If

        Try
            Dim denominator As Decimal = quantity * discountCoefficient * vatCoefficient
            ' Because of rounding, feeding the result back into CalculateRowTotal can give a total
            ' that differs slightly from the one the user typed.
            purchasePrice = Decimal.Round(rowTotal / denominator, PurchasePriceDecimalPlaces, MidpointRounding.AwayFromZero)
            Return True
        Catch overflow As OverflowException
            validationMessage = "Yazılan yekun toplam alış qiymətini hesablamaq üçün çox böyükdür."
            Return False
        Catch divisionByZero As DivideByZeroException
            validationMessage = "Alış qiyməti hesablana bilmədi. Miqdar, endirim və ƏDV-ni yoxlayın."
            Return False
        End Try
    End Function

End Class
