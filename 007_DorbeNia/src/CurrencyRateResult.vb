''' <summary>
''' PublishedDate is the file's Date attribute, else the requested day.
''' </summary>
Public Class CurrencyRateResult
    Public Property CurrencyCode As String
    Public Property AznRate As Decimal
    Public Property PublishedDate As Date
End Class
