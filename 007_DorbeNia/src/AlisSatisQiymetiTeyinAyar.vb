''' <summary>
''' Plain property holder with no logic; Deyer and Sonluq are zero until set.
''' </summary>
Public Class AlisSatisQiymetiTeyinAyar
    Public Property BazaSecimi As AlisSatisQiymetiBazaSecimi
    Public Property HesabNovu As AlisSatisQiymetiHesabNovu
    Public Property Deyer As Decimal
    Public Property Yuvarlaqlasdirma As AlisSatisQiymetiYuvarlaqlasdirma
    Public Property Sonluq As Decimal
End Class
