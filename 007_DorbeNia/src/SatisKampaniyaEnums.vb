''' <summary>
''' Values stored in dbo.SatisKampaniyasi: HedefNovu 1..7, EndirimNovu 1..3, Veziyyet 0..2 and the
''' HefteninGunleri day bitmask (1 = Monday ... 64 = Sunday, 127 = every day).
''' </summary>
Public Enum SatisKampaniyaHedefNovu
    ButunMehsullar = 1
    SecilmisMehsullar = 2
    MehsulQruplari = 3
    Kateqoriyalar = 4
    Tedarukcular = 5
    TedarukcuQruplari = 6
    Markalar = 7
End Enum

Public Enum SatisKampaniyaEndirimNovu
    Faiz = 1
    SabitMebleg = 2
    KampaniyaQiymeti = 3
End Enum

Public Enum SatisKampaniyaVeziyyeti
    Qaralama = 0
    Aktiv = 1
    Dayandirilib = 2
End Enum

<Flags>
Public Enum KampaniyaHefteninGunleri
    HecBiri = 0
    BazarErtesi = 1
    CersenbeAxsami = 2
    Cersenbe = 4
    CumeAxsami = 8
    Cume = 16
    Senbe = 32
    Bazar = 64
    ButunGunler = 127
End Enum

''' <summary>
''' The state a campaign list shows, worked out from Veziyyet, its dates and the clock.
''' </summary>
Public Enum SatisKampaniyaSiyahiVeziyyeti
    Namelum
    Qaralama
    Aktiv
    Planlasdirilib
    MuddetiBitib
    YayinlanmayibQaralama
    YayinlanmayibDayandirilib
    YayinlanibBaslamaVaxtiniGozleyir
    YayinlanibIslemeCedveliniGozleyir
    YayinlanibHazirdaIsleyir
End Enum
