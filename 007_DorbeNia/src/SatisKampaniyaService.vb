''' <summary>
''' Turns repository results and failures into campaign rules and user-facing errors; every
''' repository call goes through Execute, so callers only ever see SatisKampaniyaException or
''' types thrown from Validate and Publish.
''' </summary>
Public NotInheritable Class SatisKampaniyaService
    Private ReadOnly _repository As SatisKampaniyaRepository

    Public Sub New()
        Me.New(New SatisKampaniyaRepository(Function() DbConnectionStore.ReadConnectionString(Nothing, False)))
    End Sub

    ''' <summary>
    ''' The parameterless constructor uses this overload with a default repository, and callers
    ''' in the same assembly can pass their own; a null repository is rejected at once instead
    ''' of failing on first use.
    ''' </summary>
    Friend Sub New(repository As SatisKampaniyaRepository)
        If repository Is Nothing Then Throw New ArgumentNullException(NameOf(repository))
        _repository = repository
    End Sub

    Public Function Siyahi(filter As SatisKampaniyaSiyahiFiltri) As List(Of SatisKampaniyaSiyahiSetri)
        Return Execute(Function() _repository.Siyahi(filter))
    End Function

    Public Function GetById(id As Integer) As SatisKampaniyaModel
        ' Ids of zero or below are rejected before any repository call, and a missing row
        ' becomes a domain error, so callers never receive Nothing from GetById.
        If id <= 0 Then Throw New SatisKampaniyaException("Kampaniya seçilməyib.")
        Dim kampaniya = Execute(Function() _repository.GetById(id))
        If kampaniya Is Nothing Then Throw New SatisKampaniyaException("Kampaniya tapılmadı.")
        Return kampaniya
    End Function

    Public Function GetTargetOptions(targetType As SatisKampaniyaHedefNovu) As List(Of SatisKampaniyaHedefOptionu)
        Return Execute(Function() _repository.GetTargetOptions(targetType))
    End Function

    Public Function Save(model As SatisKampaniyaModel, currentUserId As Integer?) As SatisKampaniyaModel
        ' Validation runs before the status check, so an invalid active campaign reports field
        ' errors first. Only existing campaigns are blocked: Id 0 with status Aktiv is still
        ' saved, while Id 5 with status Aktiv is refused until it is stopped.
        Validate(model)
        If model.Id > 0 AndAlso model.Veziyyet = SatisKampaniyaVeziyyeti.Aktiv Then
            Throw New SatisKampaniyaException("Aktiv kampaniyanı dəyişmək üçün əvvəlcə dayandırın.")
        End If
        Return Execute(Function() _repository.Save(model, currentUserId))
    End Function

    Public Function Publish(id As Integer, currentUserId As Integer?) As SatisKampaniyaModel
        ' The campaign is reloaded from the repository rather than taken from the caller, so
        ' the overlap check and the publish both work on the stored version.
        Dim current = GetById(id)
        Dim review = BuildPublishReview(current)
        ' The review is rebuilt here even if the dialog already showed one, so a campaign that
        ' overlaps by the time of publishing is still refused; the exception carries only the
        ' names of the overlapping campaigns.
        If Not review.YayinlanaBiler Then
            Throw New SatisKampaniyaMehsulToqqusmasiException(review.Toqqusmalar.Select(Function(item) item.Ad))
        End If
        Execute(Sub() _repository.Publish(current, currentUserId))
        ' Reloading after the write returns the state the repository now holds, including the
        ' new status and row version, instead of the stale copy loaded above.
        Return GetById(id)
    End Function

    Public Function GetPublishReview(id As Integer) As SatisKampaniyaYayinYoxlamasi
        ' Gives the screen the same review Publish uses, so overlaps can be shown and
        ' confirmed before Publish is called.
        Return BuildPublishReview(GetById(id))
    End Function

    Public Function StopCampaign(id As Integer, currentUserId As Integer?) As SatisKampaniyaModel
        Dim current = GetById(id)
        ' The row version loaded just now is handed to the repository together with the id.
        Execute(Sub() _repository.StopCampaign(id, currentUserId, current.SetirVersiyasi))
        Return GetById(id)
    End Function

    Public Sub DeleteCampaign(id As Integer)
        Dim current = GetById(id)
        ' One captured time is used for both the check and the reason, so the two calls judge
        ' against the same moment and cannot disagree at a boundary such as the exact end
        ' time.
        Dim now = DateTime.Now
        If Not SatisKampaniyaQaydalari.SilineBiler(current.Veziyyet, current.BitmeVaxti, now) Then
            Throw New SatisKampaniyaException(SatisKampaniyaQaydalari.SilinmemeSebebi(current.Veziyyet, current.BitmeVaxti, now))
        End If

        Execute(Sub() _repository.DeleteCampaign(id, current.SetirVersiyasi))
    End Sub

    Private Function BuildPublishReview(current As SatisKampaniyaModel) As SatisKampaniyaYayinYoxlamasi
        Dim overlaps = Execute(Function() _repository.GetPublishedDateOverlaps(current))
        Return New SatisKampaniyaYayinYoxlamasi With {
            .Kampaniya = current,
            .Toqqusmalar = overlaps
        }
    End Function

    ''' <summary>
    ''' Collects every problem into one list and throws once at the end, so the user sees all
    ''' errors together. The model is changed only after all checks pass; a failing call leaves
    ''' it untouched.
    ''' </summary>
    Public Sub Validate(model As SatisKampaniyaModel)
        If model Is Nothing Then Throw New SatisKampaniyaValidationException({"Kampaniya məlumatları hazırlanmayıb."})
        Dim errors As New List(Of String)()
        ' Null text counts as empty, and trimming happens before the length limits, so "  Yay
        ' " counts as 3 characters.
        Dim campaignName = (If(model.Ad, String.Empty)).Trim()
        Dim description = (If(model.Aciqlama, String.Empty)).Trim()

        If campaignName.Length = 0 Then
            errors.Add("Kampaniya adı boşdur. Məsələn: «A qrupu üçün 5% endirim».")
        ElseIf campaignName.Length > 150 Then
            errors.Add("Kampaniya adı 150 simvoldan uzundur. Adı qısaldın; geniş məlumatı «Açıqlama» sahəsinə yazın.")
        End If
        If description.Length > 500 Then
            errors.Add("Açıqlama 500 simvoldan uzundur. Yalnız kassir və idarəçi üçün vacib olan qısa məlumatı saxlayın.")
        End If
        If Not [Enum].IsDefined(GetType(SatisKampaniyaHedefNovu), model.HedefNovu) Then
            errors.Add("Kampaniyanın harada işləyəcəyi seçilməyib. Məsələn: «Seçəcəyim məhsul qruplarında» seçib A qrupunu işarələyin.")
        ElseIf model.HedefNovu <> SatisKampaniyaHedefNovu.ButunMehsullar AndAlso (model.HedefAcarlar Is Nothing OrElse model.HedefAcarlar.Count = 0) Then
            errors.Add("Məhsul sahəsi boş qalıb. Məsələn: «Məhsul qrupları» seçmisinizsə siyahıdan A qrupunu da işarələyin.")
        End If
        If Not [Enum].IsDefined(GetType(SatisKampaniyaEndirimNovu), model.EndirimNovu) Then
            errors.Add("Endirimin necə hesablanacağı seçilməyib. Faiz, hər ədədə sabit məbləğ və ya birbaşa kampaniya qiymətindən birini seçin.")
        Else
            Select Case model.EndirimNovu
                Case SatisKampaniyaEndirimNovu.Faiz
                    ' The percentage must lie in (0, 100]: 100 is allowed, 0 is not. A fixed
                    ' amount must be above zero, while a campaign price may be exactly 0.
                    If model.EndirimDeyeri <= 0 OrElse model.EndirimDeyeri > 100D Then
                        errors.Add("Faiz 0-dan böyük, 100-dən çox olmamalıdır. Məsələn: 2 yazsanız 100 ₼ − 2% = 98 ₼ olacaq.")
                    End If
                Case SatisKampaniyaEndirimNovu.SabitMebleg
                    If model.EndirimDeyeri <= 0 Then
                        errors.Add("Hər ədədə verilən endirim 0-dan böyük olmalıdır. Məsələn: 2 ₼ yazsanız 100 ₼ − 2 ₼ = 98 ₼ olacaq.")
                    End If
                Case SatisKampaniyaEndirimNovu.KampaniyaQiymeti
                    If model.EndirimDeyeri < 0 Then
                        errors.Add("Kampaniya satış qiyməti mənfi ola bilməz. Məsələn: 90 ₼ yazsanız məhsul kampaniyada 90 ₼-ə satılacaq.")
                    End If
            End Select
        End If
        ' These limits are optional: Nothing means no limit, but a value that is given must be
        ' above zero.
        If model.MinimumMiqdar.HasValue AndAlso model.MinimumMiqdar.Value <= 0 Then
            errors.Add("Minimum məhsul miqdarı 0-dan böyük olmalıdır. Məsələn: 2 yazsanız endirim eyni məhsuldan ən az 2 ədəd olduqda başlayacaq.")
        End If
        If model.MinimumSebetMeblegi.HasValue AndAlso model.MinimumSebetMeblegi.Value <= 0 Then
            errors.Add("Minimum səbət məbləği 0-dan böyük olmalıdır. Məsələn: 50 ₼ yazsanız 49,99 ₼ səbətdə endirim işləməyəcək.")
        End If
        If model.MehsulUzreMiqdarLimiti.HasValue AndAlso model.MehsulUzreMiqdarLimiti.Value <= 0 Then
            errors.Add("Kampaniyalı satış həddi 0-dan böyük olmalıdır. Məsələn: 50 yazsanız hər məhsul ayrıca 50 kampaniyalı ədədə çatanda dayanacaq.")
        End If
        If model.BaslamaVaxti >= model.BitmeVaxti Then
            errors.Add("Bitmə vaxtı başlama vaxtından sonra olmalıdır. Məsələn: 01.08.2026 09:00-da başlayırsa 01.08.2026 18:00 və ya daha sonrakı vaxtda bitsin.")
        End If
        If model.HefteninGunleri = KampaniyaHefteninGunleri.HecBiri Then
            errors.Add("Heç bir həftə günü seçilməyib. Kampaniyanın işləyəcəyi ən az bir günü, məsələn bazar ertəsini işarələyin.")
        End If
        ' Daily hours must be given both or neither, and equal start and end hours are
        ' refused.
        If model.GunBaslamaSaati.HasValue Xor model.GunBitmeSaati.HasValue Then
            errors.Add("Gündəlik saat aralığı yarımçıqdır. Məsələn: 09:00–18:00 kimi həm başlama, həm bitmə saatını yazın və ya «Bütün saatlarda işləsin» seçin.")
        ElseIf model.GunBaslamaSaati.HasValue AndAlso model.GunBaslamaSaati.Value = model.GunBitmeSaati.Value Then
            errors.Add("Gündəlik başlama və bitmə saatı eyni ola bilməz. Bütün gün işləməlidirsə «Bütün saatlarda işləsin» seçin; yoxsa məsələn 09:00–18:00 yazın.")
        End If
        ' The "never runs" check repeats the earlier conditions so it only runs once dates,
        ' weekdays and hours are each valid, which keeps it from stacking on a more specific
        ' error. A False from IslemeAniVar means no moment fits.
        If model.BaslamaVaxti < model.BitmeVaxti _
        AndAlso model.HefteninGunleri <> KampaniyaHefteninGunleri.HecBiri _
        AndAlso Not (model.GunBaslamaSaati.HasValue Xor model.GunBitmeSaati.HasValue) _
        AndAlso (Not model.GunBaslamaSaati.HasValue OrElse model.GunBaslamaSaati.Value <> model.GunBitmeSaati.Value) _
        AndAlso Not SatisKampaniyaQaydalari.IslemeAniVar(model.BaslamaVaxti, model.BitmeVaxti, model.HefteninGunleri, model.GunBaslamaSaati, model.GunBitmeSaati) Then
            errors.Add("Seçdiyiniz tarix, həftə günü və saatlar bir-biri ilə uyğun gəlmir; kampaniya heç vaxt işləməyəcək. Məsələn, tarix yalnız bazar ertəsidirsə həftə günlərində də bazar ertəsini seçin.")
        End If

        If errors.Count > 0 Then Throw New SatisKampaniyaValidationException(errors)
        model.Ad = campaignName
        model.Aciqlama = description
        If model.HedefNovu = SatisKampaniyaHedefNovu.ButunMehsullar Then
            ' Switching to all products drops keys left over from an earlier target choice.
            If model.HedefAcarlar IsNot Nothing Then model.HedefAcarlar.Clear()
        Else
            ' Blank keys are dropped, the rest are trimmed, and duplicates are removed
            ' ignoring case, keeping the first: {" A ", "a", ""} becomes {"A"}.
            model.HedefAcarlar = model.HedefAcarlar.
                Where(Function(item) Not String.IsNullOrWhiteSpace(item)).
                Select(Function(item) item.Trim()).
                Distinct(StringComparer.OrdinalIgnoreCase).
                ToList()
            ' A list that held only blanks passed the count check above but is empty now, so
            ' the same error is raised here.
            If model.HedefAcarlar.Count = 0 Then
                Throw New SatisKampaniyaValidationException({"Məhsul sahəsi boş qalıb. Məsələn: «Məhsul qrupları» seçmisinizsə siyahıdan A qrupunu da işarələyin."})
            End If
        End If
    End Sub

    Private Shared Function Execute(Of T)(operation As Func(Of T)) As T
        Try
            Return operation.Invoke()
        Catch ex As SatisKampaniyaException
            ' Domain errors pass through unchanged and unlogged, keeping their message and
            ' stack trace.
            Throw
        Catch ex As Data.SqlClient.SqlException
            LogTechnicalError(ex)
            ' Database errors are logged in full, but the user sees only the friendly text;
            ' the original stays as the inner exception.
            Throw New SatisKampaniyaException(ToFriendlyDatabaseMessage(ex), ex)
        Catch ex As Exception
            LogTechnicalError(ex)
            Throw New SatisKampaniyaException("Kampaniya əməliyyatı tamamlanmadı. Yenidən cəhd edin.", ex)
        End Try
    End Function

    Private Shared Sub Execute(operation As Action)
        ' Wraps the action so it gets the same error handling as functions; the returned True
        ' is discarded.
        Execute(Function()
                    operation.Invoke()
                    Return True
                End Function)
    End Sub

    Private Shared Function ToFriendlyDatabaseMessage(ex As Data.SqlClient.SqlException) As String
        ' SQL Server gives user-defined errors raised with RAISERROR or THROW numbers of 50000
        ' and up. Only their first non-empty line is shown, so "Kampaniya
        ' dəyişdirilib.\r\nDetails" shows "Kampaniya dəyişdirilib."; every other error gets
        ' the generic text.
        If ex IsNot Nothing AndAlso ex.Number >= 50000 Then
            Dim firstLine = (If(ex.Message, String.Empty)).
                Split({ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).
                FirstOrDefault()
            If Not String.IsNullOrWhiteSpace(firstLine) Then Return firstLine.Trim()
        End If
        Return "Məlumat bazası əməliyyatı tamamlanmadı. Bağlantını yoxlayıb yenidən cəhd edin."
    End Function

    Private Shared Sub LogTechnicalError(ex As Exception)
        ' Goes to any configured trace listeners; ToString keeps the stack trace and inner
        ' exceptions for diagnosis.
        Trace.WriteLine("Satış kampaniyası xətası: " & ex.ToString())
    End Sub
End Class
