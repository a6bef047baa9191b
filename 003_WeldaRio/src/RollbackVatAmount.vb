''' <summary>
''' Mirrors the other VAT amount classes; Double sums can show binary rounding errors.
''' </summary>
Public Class RollbackVatAmount
    Public Property vatPercent As Double
    Public Property vatSum As Double
End Class
