Public Class ProductStatModel
    Public Property Mehsul As String
    ''' <summary>
    ''' Value is a Decimal with no fixed meaning in this class; if never set, it reads as zero.
    ''' </summary>
    Public Property Value As Decimal
End Class
