''' <summary>
''' Form fields SendAsync validates and posts as JSON; Subject goes unchecked.
''' </summary>
Public Class SupportContactRequest
    Public Property FullName As String
    Public Property Phone As String
    Public Property Email As String
    Public Property Subject As String
    Public Property Message As String
End Class
