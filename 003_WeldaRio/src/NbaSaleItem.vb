Imports Newtonsoft.Json

Friend Class NbaSaleItem

    <JsonProperty("itemName")>
    Public Property Name As String

    <JsonProperty("itemCodeType")>
    Public Property CodeType As Integer

    <JsonProperty("itemCode")>
    Public Property Code As String

    <JsonProperty("itemQuantityType")>
    Public Property QuantityType As Integer

    <JsonProperty("itemQuantity")>
    Public Property Quantity As Decimal

    <JsonProperty("itemPrice")>
    Public Property Price As Decimal

    <JsonProperty("itemSum")>
    Public ReadOnly Property Amount As Decimal
        Get
            ' Computed with no rounding, for example 2.5 × 4.00 = 10.000; with no setter, an
            ' incoming itemSum is not read back on deserialization.
            Return Me.Quantity * Me.Price
        End Get
    End Property

    ''' <summary>
    ''' FromItems groups sale lines by this value.
    ''' </summary>
    <JsonProperty("itemVatPercent")>
    Public Property VatPercent As Decimal

End Class
