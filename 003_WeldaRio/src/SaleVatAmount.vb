''' <summary>
''' No JsonProperty attributes, so Json.NET binds the keys vatPercent and vatSum by property name.
''' </summary>
Public Class SaleVatAmount
    Public Property vatPercent As Double
    Public Property vatSum As Double
End Class
