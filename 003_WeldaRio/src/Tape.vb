''' <summary>
''' One control-tape document row. It has no JSON attributes, so keys must match these mixed-style
''' names, and its sums are Integer, not Double as in Currency.
''' </summary>
Public Class Tape
    Public Property type As String
    Public Property number As Integer
    Public Property createdAtUtc As DateTime
    Public Property item_count As Integer
    Public Property total_sum As Integer
    Public Property total_vat As Integer
    Public Property document_id As String
    Public Property short_document_id As String
    Public Property delivered As Boolean
End Class
