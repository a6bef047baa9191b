Public Class QaimeSaticiToplamModel
    Public Property SaticiAdSoyad As String
    Public Property ToplamQiymet As Decimal
    Public Property ToplamIadeQiymet As Decimal
    ''' <summary>
    ''' Stored separately; nothing here computes it from ToplamQiymet and ToplamIadeQiymet.
    ''' </summary>
    Public Property ToplamNetQiymet As Decimal
End Class
