''' <summary>
''' Has the same sixteen Decimal totals as QaimeSatisHesabatModel plus Istifadeci; the two classes
''' share no base type, so a new field must be added to both by hand.
''' </summary>
Public Class QaimeSatisHesabatIstifadeciModel
    Public Property Istifadeci As String
    Public Property MeblegToplam As Decimal
    Public Property EndirimToplam As Decimal
    Public Property EDVToplam As Decimal
    Public Property YekunMeblegToplam As Decimal
    Public Property IadeMeblegToplam As Decimal
    Public Property IadeEndirimToplam As Decimal
    Public Property IadeEDVToplam As Decimal
    Public Property IadeYekunMeblegToplam As Decimal
    ''' <summary>
    ''' Net totals are stored, not computed from the sale and Iade fields, so whoever fills them
    ''' keeps them consistent.
    ''' </summary>
    Public Property NetMeblegToplam As Decimal
    Public Property NetKartToplam As Decimal
    Public Property NetKreditToplam As Decimal
    Public Property NetNagdToplam As Decimal
    Public Property NetBonusToplam As Decimal
    Public Property NetEndirimToplam As Decimal
    Public Property NetEDVToplam As Decimal
    Public Property NetYekunMeblegToplam As Decimal
End Class
