''' <summary>
''' Holds values only; nothing checks them, so unset numbers read as zero and unset strings as
''' Nothing.
''' </summary>
Public Class EnCoxSatanMehsulModel
    Public Property Sira As Integer
    Public Property IdMal As Integer
    Public Property Mehsul As String
    Public Property Barkod As String
    Public Property Miqdar As Decimal
    Public Property ToplamNetSatisTutari As Decimal
End Class
