''' <summary>
''' Holds a rate and its tax sum; the JSON keys match the property names.
''' </summary>
Public Class CorrectionVatAmount
    Public Property vatPercent As Double
    Public Property vatSum As Double
End Class
