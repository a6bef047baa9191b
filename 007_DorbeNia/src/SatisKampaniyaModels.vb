''' <summary>
''' Holds one campaign's editable settings. The defaults give a new instance draft status, an
''' all-products target, a percentage-type discount and every weekday, and they keep both text
''' fields non-null.
''' </summary>
Public NotInheritable Class SatisKampaniyaModel
    Public Property Id As Integer
    Public Property Ad As String = String.Empty
    Public Property Aciqlama As String = String.Empty
    Public Property Veziyyet As SatisKampaniyaVeziyyeti = SatisKampaniyaVeziyyeti.Qaralama
    Public Property HedefNovu As SatisKampaniyaHedefNovu = SatisKampaniyaHedefNovu.ButunMehsullar
    Public Property EndirimNovu As SatisKampaniyaEndirimNovu = SatisKampaniyaEndirimNovu.Faiz
    Public Property EndirimDeyeri As Decimal
    ''' <summary>
    ''' Nothing means the condition is not set. The list row's condition text treats the same three
    ''' nullable amounts this way and leaves out any that have no value.
    ''' </summary>
    Public Property MinimumMiqdar As Decimal?
    Public Property MinimumSebetMeblegi As Decimal?
    Public Property MehsulUzreMiqdarLimiti As Decimal?

    Public Property BaslamaVaxti As DateTime
    Public Property BitmeVaxti As DateTime
    Public Property HefteninGunleri As KampaniyaHefteninGunleri = KampaniyaHefteninGunleri.ButunGunler
    ''' <summary>
    ''' The start and end hours are nullable, so the daily window can be left open. The list row
    ''' passes these values on to the schedule check and to the hour-range text without changing
    ''' them.
    ''' </summary>
    Public Property GunBaslamaSaati As TimeSpan?
    Public Property GunBitmeSaati As TimeSpan?
    Public Property Prioritet As Integer
    Public Property YaradanIstifadeciId As Integer?
    Public Property DeyisdirenIstifadeciId As Integer?
    Public Property Yaradildi As DateTime
    Public Property Yenilendi As DateTime
    Public Property SetirVersiyasi As Byte()
    ''' <summary>
    ''' The list is created with the instance, so callers can add target keys without a null check
    ''' unless the property is reassigned.
    ''' </summary>
    Public Property HedefAcarlar As New List(Of String)()
End Class

' Siyahı ekranı üçün yüngül model.
Public NotInheritable Class SatisKampaniyaSiyahiSetri
    Public Property Id As Integer
    Public Property Ad As String
    Public Property Aciqlama As String
    Public Property Veziyyet As SatisKampaniyaVeziyyeti
    ''' <summary>
    ''' This stored text is not read by any member shown here. The labels the screen shows come from
    ''' the computed SiyahiVeziyyeti instead.
    ''' </summary>
    Public Property CariVeziyyet As String
    Public Property HedefNovu As SatisKampaniyaHedefNovu
    Public Property HedefNovuAdi As String
    Public Property HedefSayi As Integer
    Public Property EndirimNovu As SatisKampaniyaEndirimNovu
    Public Property EndirimNovuAdi As String
    Public Property EndirimDeyeri As Decimal
    Public Property MinimumMiqdar As Decimal?
    Public Property MinimumSebetMeblegi As Decimal?
    Public Property MehsulUzreMiqdarLimiti As Decimal?
    Public Property BaslamaVaxti As DateTime
    Public Property BitmeVaxti As DateTime
    Public Property HefteninGunleri As KampaniyaHefteninGunleri
    Public Property GunBaslamaSaati As TimeSpan?
    Public Property GunBitmeSaati As TimeSpan?
    Public Property Prioritet As Integer
    Public Property SetirVersiyasi As Byte()

    Public ReadOnly Property EndirimMelumati As String
        Get
            Return SatisKampaniyaMetnleri.EndirimIzahi(EndirimNovu, EndirimDeyeri)
        End Get
    End Property

    ''' <summary>
    ''' Turns the computed list state into a short label. Because that state is worked out again
    ''' from the clock on every read, the label can change between refreshes without any data
    ''' changing. Case Else covers Namelum.
    ''' </summary>
    Public ReadOnly Property CariVeziyyetMelumati As String
        Get
            Select Case SiyahiVeziyyeti
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanmayibQaralama
                    Return "YAYIMLANMAYIB — kassada işləmir"
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanmayibDayandirilib
                    Return "DAYANDIRILIB — kassada işləmir"
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanibBaslamaVaxtiniGozleyir
                    Return "YAYIMLANIB — başlama vaxtını gözləyir"
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanibIslemeCedveliniGozleyir
                    Return "YAYIMLANIB — uyğun gün/saatı gözləyir"
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanibHazirdaIsleyir
                    Return "YAYIMLANIB — hazırda kassada işləyir"
                Case SatisKampaniyaSiyahiVeziyyeti.MuddetiBitib
                    Return "MÜDDƏTİ BİTİB — kassada işləmir"
                Case Else
                    Return "VƏZİYYƏT MÜƏYYƏN EDİLMƏDİ"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' The order of the checks matters. Expiry is tested first, so a draft or stopped campaign
    ''' whose end has passed shows as expired. For example, if Veziyyet is Aktiv and BaslamaVaxti is
    ''' tomorrow, the result is the waiting-for-start state and the schedule check never runs. The
    ''' end time is exclusive: when the clock exactly equals BitmeVaxti, the campaign already counts
    ''' as expired.
    ''' </summary>
    Public ReadOnly Property SiyahiVeziyyeti As SatisKampaniyaSiyahiVeziyyeti
        Get
            ' The clock is read once, so every comparison below uses the same instant.
            Dim indi = DateTime.Now
            If indi >= BitmeVaxti Then Return SatisKampaniyaSiyahiVeziyyeti.MuddetiBitib
            If Veziyyet = SatisKampaniyaVeziyyeti.Qaralama Then Return SatisKampaniyaSiyahiVeziyyeti.YayinlanmayibQaralama
            If Veziyyet = SatisKampaniyaVeziyyeti.Dayandirilib Then Return SatisKampaniyaSiyahiVeziyyeti.YayinlanmayibDayandirilib
            ' Any stored status other than draft, stopped or active falls to Namelum. Both text
            ' properties handle Namelum through their Case Else.
            If Veziyyet <> SatisKampaniyaVeziyyeti.Aktiv Then Return SatisKampaniyaSiyahiVeziyyeti.Namelum
            If indi < BaslamaVaxti Then Return SatisKampaniyaSiyahiVeziyyeti.YayinlanibBaslamaVaxtiniGozleyir
            ' By this point the campaign is active and inside its date range. Only the shared rule
            ' that checks the current instant against the weekday and hour settings can still hold
            ' it back.
            If Not SatisKampaniyaQaydalari.CariAndaIsleyir(indi, BaslamaVaxti, BitmeVaxti, HefteninGunleri, GunBaslamaSaati, GunBitmeSaati) Then Return SatisKampaniyaSiyahiVeziyyeti.YayinlanibIslemeCedveliniGozleyir
            Return SatisKampaniyaSiyahiVeziyyeti.YayinlanibHazirdaIsleyir
        End Get
    End Property

    ''' <summary>
    ''' Reads SiyahiVeziyyeti again, separately from CariVeziyyetMelumati. If the clock crosses a
    ''' boundary between the two reads, the label and the explanation can disagree.
    ''' </summary>
    Public ReadOnly Property VeziyyetSebebi As String
        Get
            Select Case SiyahiVeziyyeti
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanmayibQaralama
                    Return "Qaralama saxlanılıb. Yayımla düyməsi basılmadığı üçün kassada işləmir; yayımlama zamanı digər kampaniyalarla toqquşma yoxlanacaq."
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanmayibDayandirilib
                    Return "İstifadəçi tərəfindən dayandırılıb. Yenidən işləməsi üçün Yayımla düyməsini basın; başqa kampaniya ilə toqquşarsa yayımlanmayacaq."
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanibBaslamaVaxtiniGozleyir
                    ' The dd.MM.yyyy HH:mm pattern uses a 24-hour clock, so 14:30 on 5 March 2025
                    ' shows as 05.03.2025 14:30.
                    Return $"Uğurla yayımlanıb. {BaslamaVaxti:dd.MM.yyyy HH:mm} vaxtında avtomatik işləməyə başlayacaq."
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanibIslemeCedveliniGozleyir
                    ' The text reuses the AktivGunler and SaatAraligi properties, so the schedule
                    ' is worded the same way here as in its own columns.
                    Return $"Uğurla yayımlanıb, lakin hazırkı vaxt seçilən cədvələ düşmür. {AktivGunler}; {SaatAraligi} vaxtında avtomatik işləyəcək."
                Case SatisKampaniyaSiyahiVeziyyeti.YayinlanibHazirdaIsleyir
                    Return "Uğurla yayımlanıb. Tarix, gün və saat şərtləri hazırda uyğundur; uyğun məhsullarda kassada avtomatik tətbiq olunur."
                Case SatisKampaniyaSiyahiVeziyyeti.MuddetiBitib
                    Return $"Kampaniyanın bitmə vaxtı {BitmeVaxti:dd.MM.yyyy HH:mm} olub. Müddət keçdiyi üçün kassada işləmir və yenidən yayımlana bilməz."
                Case Else
                    Return "Kampaniyanın vəziyyət məlumatı düzgün deyil. Məlumatı yeniləyin və problem davam edərsə texniki dəstəyə bildirin."
            End Select
        End Get
    End Property

    Public ReadOnly Property TetbiqSaheMelumati As String
        Get
            ' For the all-products target, HedefNovuAdi and HedefSayi are ignored.
            If HedefNovu = SatisKampaniyaHedefNovu.ButunMehsullar Then Return "Bütün məhsullarda"
            Return $"{HedefNovuAdi} — {HedefSayi} seçim"
        End Get
    End Property

    Public ReadOnly Property IslemeSertleriMelumati As String
        Get
            ' Conditions are appended in a fixed order: minimum quantity, then basket amount, then
            ' per-product limit. With MinimumMiqdar 2.500 and MinimumSebetMeblegi 20, the result
            ' is "eyni məhsuldan ən az 2.5 ədəd • səbət ən az 20.00 ₼". The 0.### pattern drops
            ' trailing zeros and keeps at most three decimals, while 0.00 always shows two.
            Dim sertler As New List(Of String)()
            If MinimumMiqdar.HasValue Then sertler.Add($"eyni məhsuldan ən az {MinimumMiqdar.Value:0.###} ədəd")
            If MinimumSebetMeblegi.HasValue Then sertler.Add($"səbət ən az {MinimumSebetMeblegi.Value:0.00} ₼")
            If MehsulUzreMiqdarLimiti.HasValue Then sertler.Add($"hər məhsul {MehsulUzreMiqdarLimiti.Value:0.###} ədədə çatanda dayanır")
            ' When none of the three amounts has a value, a fixed text is returned instead of an
            ' empty string.
            If sertler.Count = 0 Then Return "Əlavə şərt yoxdur"
            Return String.Join(" • ", sertler)
        End Get
    End Property

    Public ReadOnly Property MehsulLimitiMelumati As String
        Get
            ' The wording matches the limit phrase in the condition list but starts with a capital
            ' letter, because it stands alone in its own column.
            If Not MehsulUzreMiqdarLimiti.HasValue Then Return "Limit yoxdur"
            Return $"Hər məhsul {MehsulUzreMiqdarLimiti.Value:0.###} ədədə çatanda dayanır"
        End Get
    End Property

    Public ReadOnly Property AktivGunler As String
        Get
            Return SatisKampaniyaMetnleri.HefteninGunleriMetni(HefteninGunleri)
        End Get
    End Property

    Public ReadOnly Property SaatAraligi As String
        Get
            Return SatisKampaniyaMetnleri.SaatAraligiMetni(GunBaslamaSaati, GunBitmeSaati)
        End Get
    End Property
End Class
