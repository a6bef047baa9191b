''' <summary>
''' Decimal keeps money totals free of binary floating-point rounding; each total reads as zero
''' until assigned.
''' </summary>
Public Class QaimeSatisHesabatModel
    Public Property MeblegToplam As Decimal
    Public Property EndirimToplam As Decimal
    Public Property EDVToplam As Decimal
    Public Property YekunMeblegToplam As Decimal
    Public Property IadeMeblegToplam As Decimal
    Public Property IadeEndirimToplam As Decimal
    Public Property IadeEDVToplam As Decimal
    Public Property IadeYekunMeblegToplam As Decimal
    ''' <summary>
    ''' Nothing here computes the Net fields from the others, so a caller that fills only the sale
    ''' and Iade totals leaves every Net total at zero.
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
