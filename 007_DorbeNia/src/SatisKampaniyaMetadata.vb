Imports System

''' <summary>
''' Plain holder for three text values, with no logic or checks, so any of them may be Nothing.
''' </summary>
Public NotInheritable Class SatisKampaniyaHedefOptionu
    Public Property Acar As String
    Public Property Ad As String
    Public Property Detal As String
End Class

''' <summary>
''' Describes another campaign whose schedule clashes with the one being checked. Its schedule
''' fields have the same shape as the inputs of SatisKampaniyaQaydalari.IslemeVaxtlariToqqusur, and
''' of the texts built by HefteninGunleriMetni and SaatAraligiMetni.
''' </summary>
Public NotInheritable Class SatisKampaniyaYayinToqqusmasi
    Public Property Id As Integer
    Public Property Ad As String
    Public Property HedefNovuAdi As String
    Public Property Prioritet As Integer
    Public Property BaslamaVaxti As DateTime
    Public Property BitmeVaxti As DateTime
    Public Property HefteninGunleri As KampaniyaHefteninGunleri
    ''' <summary>
    ''' Both hour fields Nothing means the whole day. Exactly one being Nothing is a schedule that
    ''' the rules module treats as never running.
    ''' </summary>
    Public Property GunBaslamaSaati As TimeSpan?
    Public Property GunBitmeSaati As TimeSpan?
End Class

Public NotInheritable Class SatisKampaniyaYayinYoxlamasi
    Public Property Kampaniya As SatisKampaniyaModel
    ''' <summary>
    ''' Starts as an empty list, so a fresh instance reports YayinlanaBiler as True until clashes
    ''' are added.
    ''' </summary>
    Public Property Toqqusmalar As New List(Of SatisKampaniyaYayinToqqusmasi)

    Public ReadOnly Property YayinlanaBiler As Boolean
        Get
            ' True only for a non-null, empty list. Setting Toqqusmalar to Nothing makes the
            ' result False instead of throwing.
            Return Toqqusmalar IsNot Nothing AndAlso Toqqusmalar.Count = 0
        End Get
    End Property
End Class

''' <summary>
''' Every criterion is optional. Nothing in this class applies them.
''' </summary>
Public NotInheritable Class SatisKampaniyaSiyahiFiltri
    Public Property Axtaris As String
    Public Property CariVeziyyet As String
    Public Property BaslamaTarixi As Date?
    Public Property BitmeTarixi As Date?
End Class

''' <summary>
''' Immutable value/text pair. ToString returns Metn, so a Windows Forms list or combo box with no
''' DisplayMember shows the text while Deyer carries the numeric value.
''' </summary>
Public NotInheritable Class SatisKampaniyaSecimElementi
    Public Sub New(deyer As Integer, metn As String)
        ' Assigns the backing fields of the read-only auto-properties, which have no setters.
        _Deyer = deyer
        _Metn = metn
    End Sub

    Public ReadOnly Property Deyer As Integer
    Public ReadOnly Property Metn As String

    Public Overrides Function ToString() As String
        Return Metn
    End Function
End Class

''' <summary>
''' Each function maps an enum value to fixed Azerbaijani UI text with Select Case. Values not
''' listed fall to Case Else and get a shared placeholder text, except EndirimIzahi, which returns
''' an empty string.
''' </summary>
Public Module SatisKampaniyaMetnleri
    Public Function HedefNovuAdi(value As SatisKampaniyaHedefNovu) As String
        Select Case value
            Case SatisKampaniyaHedefNovu.ButunMehsullar
                Return "Bütün məhsullar"
            Case SatisKampaniyaHedefNovu.SecilmisMehsullar
                Return "Seçilmiş məhsullar"
            Case SatisKampaniyaHedefNovu.MehsulQruplari
                Return "Məhsul qrupları"
            Case SatisKampaniyaHedefNovu.Kateqoriyalar
                Return "Kateqoriyalar"
            Case SatisKampaniyaHedefNovu.Tedarukcular
                Return "Təchizatçılar"
            Case SatisKampaniyaHedefNovu.TedarukcuQruplari
                Return "Təchizatçı qrupları"
            Case SatisKampaniyaHedefNovu.Markalar
                Return "Markalar"
            Case Else
                Return "Seçilməyib"
        End Select
    End Function

    ''' <summary>
    ''' Gives longer, option-style wording for selection controls. The enum coverage and fallback
    ''' are the same as in HedefNovuAdi.
    ''' </summary>
    Public Function HedefSecimMetni(value As SatisKampaniyaHedefNovu) As String
        Select Case value
            Case SatisKampaniyaHedefNovu.ButunMehsullar
                Return "Mağazadakı bütün məhsullarda"
            Case SatisKampaniyaHedefNovu.SecilmisMehsullar
                Return "Yalnız seçəcəyim məhsullarda"
            Case SatisKampaniyaHedefNovu.MehsulQruplari
                Return "Seçəcəyim məhsul qruplarında"
            Case SatisKampaniyaHedefNovu.Kateqoriyalar
                Return "Seçəcəyim kateqoriyalarda"
            Case SatisKampaniyaHedefNovu.Tedarukcular
                Return "Seçəcəyim təchizatçıların məhsullarında"
            Case SatisKampaniyaHedefNovu.TedarukcuQruplari
                Return "Seçəcəyim təchizatçı qruplarının məhsullarında"
            Case SatisKampaniyaHedefNovu.Markalar
                Return "Seçəcəyim markaların məhsullarında"
            Case Else
                Return "Seçilməyib"
        End Select
    End Function

    Public Function EndirimNovuAdi(value As SatisKampaniyaEndirimNovu) As String
        Select Case value
            Case SatisKampaniyaEndirimNovu.Faiz
                Return "Faiz endirimi"
            Case SatisKampaniyaEndirimNovu.SabitMebleg
                Return "Hər vahidə sabit məbləğ"
            Case SatisKampaniyaEndirimNovu.KampaniyaQiymeti
                Return "Kampaniya satış qiyməti"
            Case Else
                Return "Seçilməyib"
        End Select
    End Function

    ''' <summary>
    ''' The worked prices inside these texts are fixed wording; they are not computed from any
    ''' amount.
    ''' </summary>
    Public Function EndirimSecimMetni(value As SatisKampaniyaEndirimNovu) As String
        Select Case value
            Case SatisKampaniyaEndirimNovu.Faiz
                Return "Qiyməti faizlə azaldın — məsələn, 100 ₼ qiymətə 2% endirim = 98 ₼"
            Case SatisKampaniyaEndirimNovu.SabitMebleg
                Return "Hər ədədin qiymətindən məbləğ çıxın — məsələn, 100 ₼ − 2 ₼ = 98 ₼"
            Case SatisKampaniyaEndirimNovu.KampaniyaQiymeti
                Return "Məhsula birbaşa yeni qiymət verin — məsələn, normal 100 ₼, kampaniyada 90 ₼"
            Case Else
                Return "Seçilməyib"
        End Select
    End Function

    ''' <summary>
    ''' Formats with the current culture, so the decimal separator follows the user's settings. Faiz
    ''' uses 0.##: 2 becomes "2" and 2.5 becomes "2.5" or "2,5". The fixed-amount and price cases
    ''' use 0.00, so 2 becomes "2.00". An unknown type gives an empty string.
    ''' </summary>
    Public Function EndirimIzahi(value As SatisKampaniyaEndirimNovu, amount As Decimal) As String
        Select Case value
            Case SatisKampaniyaEndirimNovu.Faiz
                Return String.Format(System.Globalization.CultureInfo.CurrentCulture, "Qiymət {0:0.##}% azalacaq", amount)
            Case SatisKampaniyaEndirimNovu.SabitMebleg
                Return String.Format(System.Globalization.CultureInfo.CurrentCulture, "Hər ədədin qiymətindən {0:0.00} ₼ çıxılacaq", amount)
            Case SatisKampaniyaEndirimNovu.KampaniyaQiymeti
                Return String.Format(System.Globalization.CultureInfo.CurrentCulture, "Yeni satış qiyməti {0:0.00} ₼ olacaq", amount)
            Case Else
                Return String.Empty
        End Select
    End Function

    Public Function HefteninGunleriMetni(value As KampaniyaHefteninGunleri) As String
        ' Only an exact match with ButunGunler takes the short form. Any other value lists its
        ' days one by one.
        If value = KampaniyaHefteninGunleri.ButunGunler Then Return "Hər gün"

        ' Days are always listed Monday first, whatever order the flags were set in. For example,
        ' BazarErtesi Or Cume gives "Bazar ertəsi, Cümə". A value with none of the seven flags
        ' gives an empty string.
        Dim names As New List(Of String)
        AddDayName(names, value, KampaniyaHefteninGunleri.BazarErtesi, "Bazar ertəsi")
        AddDayName(names, value, KampaniyaHefteninGunleri.CersenbeAxsami, "Çərşənbə axşamı")
        AddDayName(names, value, KampaniyaHefteninGunleri.Cersenbe, "Çərşənbə")
        AddDayName(names, value, KampaniyaHefteninGunleri.CumeAxsami, "Cümə axşamı")
        AddDayName(names, value, KampaniyaHefteninGunleri.Cume, "Cümə")
        AddDayName(names, value, KampaniyaHefteninGunleri.Senbe, "Şənbə")
        AddDayName(names, value, KampaniyaHefteninGunleri.Bazar, "Bazar")
        Return String.Join(", ", names)
    End Function

    Public Function SaatAraligiMetni(startTime As TimeSpan?, endTime As TimeSpan?) As String
        ' Both hours missing means the whole day. Exactly one missing is reported as an incomplete
        ' range rather than being formatted.
        If Not startTime.HasValue AndAlso Not endTime.HasValue Then Return "Bütün saatlar"
        If Not startTime.HasValue OrElse Not endTime.HasValue Then Return "Saat aralığı natamamdır"
        ' The start is not checked against the end, so an overnight window prints as is, for
        ' example 22:00–02:00. TimeSpan's hh is the hour part without days, so a span of 1.02:00
        ' prints as 02:00.
        Return startTime.Value.ToString("hh\:mm", System.Globalization.CultureInfo.InvariantCulture) & "–" & endTime.Value.ToString("hh\:mm", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Adds the name only when every bit of flag is set in value.
    ''' </summary>
    Private Sub AddDayName(target As List(Of String), value As KampaniyaHefteninGunleri, flag As KampaniyaHefteninGunleri, name As String)
        If (value And flag) = flag Then target.Add(name)
    End Sub
End Module
