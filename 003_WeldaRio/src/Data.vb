''' <summary>
''' Shift record: its number, document count, open, close and creation times, and its tape entries.
''' </summary>
Public Class Data
    Public Property tape() As Tape()
    Public Property documents_quantity() As Integer
    Public Property shift_number() As Integer
    Public Property shiftOpenAtUtc() As DateTime
    Public Property shiftCloseAtUtc As Object
    Public Property createdAtUtc() As DateTime

End Class
