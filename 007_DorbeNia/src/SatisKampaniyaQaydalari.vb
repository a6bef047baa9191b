Imports System

''' <summary>
''' Pure schedule rules. A campaign runs inside the half-open range [baslama, bitme), only on its
''' flagged weekdays, and optionally only between two daily hours. When the start hour is later than
''' the end hour, the daily window wraps past midnight.
''' </summary>
Public Module SatisKampaniyaQaydalari
    ''' <summary>
    ''' A concrete half-open time interval, used only by the overlap check.
    ''' </summary>
    Private NotInheritable Class IslemeVaxtAraligi
        Public Property Baslama As DateTime
        Public Property Bitme As DateTime
    End Class

    Public Function CariAndaIsleyir(
            yoxlamaVaxti As DateTime,
            baslamaVaxti As DateTime,
            bitmeVaxti As DateTime,
            hefteninGunleri As KampaniyaHefteninGunleri,
            gunBaslamaSaati As TimeSpan?,
            gunBitmeSaati As TimeSpan?) As Boolean
        ' The end moment itself is excluded: checking exactly at bitmeVaxti gives False.
        If yoxlamaVaxti < baslamaVaxti OrElse yoxlamaVaxti >= bitmeVaxti Then Return False
        ' A daily window with only one bound set is treated as never running, not as open-ended.
        If (gunBaslamaSaati.HasValue And Not gunBitmeSaati.HasValue) OrElse (Not gunBaslamaSaati.HasValue And gunBitmeSaati.HasValue) Then Return False

        Dim currentDay As KampaniyaHefteninGunleri = GunBayragi(yoxlamaVaxti.DayOfWeek)
        ' With no daily hours, only the weekday flag of the checked moment matters.
        If Not gunBaslamaSaati.HasValue Then Return (hefteninGunleri And currentDay) = currentDay

        ' Equal start and end hours mean an empty window, not a 24-hour one.
        If gunBaslamaSaati.Value = gunBitmeSaati.Value Then Return False
        Dim currentTime As TimeSpan = yoxlamaVaxti.TimeOfDay
        If gunBaslamaSaati.Value < gunBitmeSaati.Value Then
            ' Same-day window, for example 09:00–18:00: 17:59 runs, 18:00 does not.
            Return currentTime >= gunBaslamaSaati.Value AndAlso currentTime < gunBitmeSaati.Value AndAlso (hefteninGunleri And currentDay) = currentDay
        End If

        ' Overnight window, for example 22:00–02:00. At 23:00 on Tuesday, Tuesday's flag decides.
        ' At 01:00 on Wednesday, the moment belongs to Tuesday evening's window, so the previous
        ' day's flag is checked instead.
        If currentTime >= gunBaslamaSaati.Value Then Return (hefteninGunleri And currentDay) = currentDay
        If currentTime < gunBitmeSaati.Value Then
            Dim previousDay As KampaniyaHefteninGunleri = GunBayragi(yoxlamaVaxti.AddDays(-1).DayOfWeek)
            Return (hefteninGunleri And previousDay) = previousDay
        End If
        ' This is the gap of an overnight window, for example 03:00 with 22:00–02:00.
        Return False
    End Function

    ''' <summary>
    ''' Reports whether the schedule has at least one running moment. The date range, weekdays and
    ''' daily hours can each rule every moment out.
    ''' </summary>
    Public Function IslemeAniVar(
            baslamaVaxti As DateTime,
            bitmeVaxti As DateTime,
            hefteninGunleri As KampaniyaHefteninGunleri,
            gunBaslamaSaati As TimeSpan?,
            gunBitmeSaati As TimeSpan?) As Boolean
        If baslamaVaxti >= bitmeVaxti OrElse hefteninGunleri = KampaniyaHefteninGunleri.HecBiri Then Return False
        If (gunBaslamaSaati.HasValue And Not gunBitmeSaati.HasValue) OrElse (Not gunBaslamaSaati.HasValue And gunBitmeSaati.HasValue) Then Return False
        If gunBaslamaSaati.HasValue AndAlso gunBaslamaSaati.Value = gunBitmeSaati.Value Then Return False

        ' Scans from the day before the start date through eight days after it. Day -1 catches an
        ' overnight window that begins the evening before and spills into the start. Ten days
        ' cover every weekday, so a longer range adds nothing new.
        For dayOffset As Integer = -1 To 8
            Dim candidateDate As DateTime
            Try
                candidateDate = baslamaVaxti.Date.AddDays(dayOffset)
            Catch ex As ArgumentOutOfRangeException
                Continue For
            End Try

            ' Days after the end date cannot contribute.
            If candidateDate > bitmeVaxti.Date Then Exit For
            Dim dayFlag As KampaniyaHefteninGunleri = GunBayragi(candidateDate.DayOfWeek)
            If (hefteninGunleri And dayFlag) <> dayFlag Then Continue For

            Dim start As DateTime
            Dim [end] As DateTime
            If Not gunBaslamaSaati.HasValue Then
                start = candidateDate
                [end] = candidateDate.AddDays(1)
            ElseIf gunBaslamaSaati.Value < gunBitmeSaati.Value Then
                start = candidateDate.Add(gunBaslamaSaati.Value)
                [end] = candidateDate.Add(gunBitmeSaati.Value)
            Else
                start = candidateDate.Add(gunBaslamaSaati.Value)
                [end] = candidateDate.AddDays(1).Add(gunBitmeSaati.Value)
            End If

            ' Standard overlap test for half-open intervals. An interval that only touches the
            ' range boundary does not count.
            If start < bitmeVaxti AndAlso [end] > baslamaVaxti Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Decides whether two campaigns ever run at the same moment. Example: if the first ends on day
    ''' 10 and the second starts on day 5, only days 5–10 are examined.
    ''' </summary>
    Public Function IslemeVaxtlariToqqusur(
            birinciBaslama As DateTime,
            birinciBitme As DateTime,
            birinciGunler As KampaniyaHefteninGunleri,
            birinciGunBaslama As TimeSpan?,
            birinciGunBitme As TimeSpan?,
            ikinciBaslama As DateTime,
            ikinciBitme As DateTime,
            ikinciGunler As KampaniyaHefteninGunleri,
            ikinciGunBaslama As TimeSpan?,
            ikinciGunBitme As TimeSpan?) As Boolean
        Dim yoxlamaBaslangici = If(birinciBaslama > ikinciBaslama, birinciBaslama, ikinciBaslama)
        Dim yoxlamaSonu = If(birinciBitme < ikinciBitme, birinciBitme, ikinciBitme)
        ' The date ranges do not overlap at all, so the schedules cannot clash.
        If yoxlamaBaslangici >= yoxlamaSonu Then Return False

        ' Each campaign's running intervals inside the shared span are built, and then every pair
        ' is compared. An invalid schedule yields no intervals and therefore no clash.
        Dim birinciAraliqlar = IslemeAraliqlari(yoxlamaBaslangici, yoxlamaSonu, birinciBaslama, birinciBitme, birinciGunler, birinciGunBaslama, birinciGunBitme)
        Dim ikinciAraliqlar = IslemeAraliqlari(yoxlamaBaslangici, yoxlamaSonu, ikinciBaslama, ikinciBitme, ikinciGunler, ikinciGunBaslama, ikinciGunBitme)
        For Each first In birinciAraliqlar
            For Each second As IslemeVaxtAraligi In ikinciAraliqlar
                If first.Baslama < second.Bitme AndAlso first.Bitme > second.Baslama Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the concrete running intervals of one campaign, clipped to the check span. Invalid
    ''' hour settings and an empty weekday set return an empty list.
    ''' </summary>
    Private Function IslemeAraliqlari(
            yoxlamaBaslangici As DateTime,
            yoxlamaSonu As DateTime,
            kampaniyaBaslama As DateTime,
            kampaniyaBitme As DateTime,
            gunler As KampaniyaHefteninGunleri,
            gunBaslama As TimeSpan?,
            gunBitme As TimeSpan?) As List(Of IslemeVaxtAraligi)
        Dim result As New List(Of IslemeVaxtAraligi)
        If yoxlamaBaslangici >= yoxlamaSonu OrElse gunler = KampaniyaHefteninGunleri.HecBiri _
                OrElse (gunBaslama.HasValue And Not gunBitme.HasValue) OrElse (Not gunBaslama.HasValue And gunBitme.HasValue) _
                OrElse (gunBaslama.HasValue AndAlso gunBaslama.Value = gunBitme.Value) Then Return result

        ' Begins one day early so an overnight window starting the previous evening is included.
        ' This is skipped on DateTime.MinValue's date, where AddDays(-1) would throw.
        Dim startDate = If(yoxlamaBaslangici.Date = DateTime.MinValue.Date, yoxlamaBaslangici.Date, yoxlamaBaslangici.Date.AddDays(-1))
        Dim endDate = yoxlamaSonu.Date
        ' The scan is capped at ten dates. Both weekday patterns repeat every seven days, so any
        ' clash later in the span also appears within the first week.
        If (endDate - startDate).TotalDays > 9 Then endDate = startDate.AddDays(9)

        Dim currentDate As DateTime = startDate
        While currentDate <= endDate
            Dim dayFlag As KampaniyaHefteninGunleri = GunBayragi(currentDate.DayOfWeek)
            If (gunler And dayFlag) = dayFlag Then
                Dim start As DateTime
                Dim [end] As DateTime
                If Not gunBaslama.HasValue Then
                    start = currentDate
                    [end] = currentDate.AddDays(1)
                ElseIf gunBaslama.Value < gunBitme.Value Then
                    start = currentDate.Add(gunBaslama.Value)
                    [end] = currentDate.Add(gunBitme.Value)
                Else
                    start = currentDate.Add(gunBaslama.Value)
                    [end] = currentDate.AddDays(1).Add(gunBitme.Value)
                End If
                ' Clips the daily window to both the shared span and the campaign's own bounds.
                ' This way the first and last days count only their real running part.
                start = MaxDate(start, MaxDate(yoxlamaBaslangici, kampaniyaBaslama))
                [end] = MinDate([end], MinDate(yoxlamaSonu, kampaniyaBitme))
                ' Drops intervals that clipping has made empty.
                If start < [end] Then result.Add(New IslemeVaxtAraligi With {.Baslama = start, .Bitme = [end]})
            End If
            currentDate = currentDate.AddDays(1)
        End While
        Return result
    End Function

    Private Function MaxDate(first As DateTime, second As DateTime) As DateTime
        Return If(first > second, first, second)
    End Function

    Private Function MinDate(first As DateTime, second As DateTime) As DateTime
        Return If(first < second, first, second)
    End Function

    ''' <summary>
    ''' Sunday is reached through Case Else, since DayOfWeek has no other values.
    ''' </summary>
    Private Function GunBayragi(dayOfWeek As DayOfWeek) As KampaniyaHefteninGunleri
        Select Case dayOfWeek
            Case DayOfWeek.Monday
                Return KampaniyaHefteninGunleri.BazarErtesi
            Case DayOfWeek.Tuesday
                Return KampaniyaHefteninGunleri.CersenbeAxsami
            Case DayOfWeek.Wednesday
                Return KampaniyaHefteninGunleri.Cersenbe
            Case DayOfWeek.Thursday
                Return KampaniyaHefteninGunleri.CumeAxsami
            Case DayOfWeek.Friday
                Return KampaniyaHefteninGunleri.Cume
            Case DayOfWeek.Saturday
                Return KampaniyaHefteninGunleri.Senbe
            Case Else
                Return KampaniyaHefteninGunleri.Bazar
        End Select
    End Function

    ''' <summary>
    ''' Only a draft that has not yet ended may be deleted. An end equal to the check time already
    ''' counts as ended.
    ''' </summary>
    Public Function SilineBiler(
            veziyyet As SatisKampaniyaVeziyyeti,
            bitmeVaxti As DateTime,
            yoxlamaVaxti As DateTime) As Boolean
        Return veziyyet = SatisKampaniyaVeziyyeti.Qaralama AndAlso bitmeVaxti > yoxlamaVaxti
    End Function

    ''' <summary>
    ''' Gives the user-facing reason matching SilineBiler, or an empty string when deletion is
    ''' allowed. Status is checked first, so an expired non-draft campaign gets the status message.
    ''' </summary>
    Public Function SilinmemeSebebi(
            veziyyet As SatisKampaniyaVeziyyeti,
            bitmeVaxti As DateTime,
            yoxlamaVaxti As DateTime) As String
        If veziyyet <> SatisKampaniyaVeziyyeti.Qaralama Then Return "Yayımlanmış, dayandırılmış və ya bitmiş kampaniya silinə bilməz. Yalnız heç yayımlanmamış qaralama silinə bilər."
        If bitmeVaxti <= yoxlamaVaxti Then Return "Müddəti bitmiş kampaniya silinə bilməz. Kampaniya tarixçədə saxlanılır."
        Return String.Empty
    End Function
End Module
