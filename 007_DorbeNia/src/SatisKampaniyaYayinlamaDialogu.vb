Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public NotInheritable Class SatisKampaniyaYayinlamaDialogu
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns True only when the review allows publishing and the user answers Yes. A blocked
    ''' review shows the reasons and returns False without asking, so callers never publish from
    ''' a False.
    ''' </summary>
    Public Shared Function TesdiqEt(owner As IWin32Window, review As SatisKampaniyaYayinYoxlamasi) As Boolean
        ' A review without its campaign is refused, because the confirmation text needs the
        ' campaign name.
        If review Is Nothing OrElse review.Kampaniya Is Nothing Then Throw New ArgumentNullException(NameOf(review))
        If Not review.YayinlanaBiler Then
            Dim campaigns = FormatCampaigns(review.Toqqusmalar)
            XtraMessageBox.Show(owner,
                                "Yayımlama dayandırıldı. Bu kampaniya aşağıdakı yayımlanmış kampaniyalarla eyni hədəf seçimində və ya eyni məhsulda, eyni vaxtda işləyə bilər:" & Environment.NewLine & Environment.NewLine _
                                & campaigns & Environment.NewLine & Environment.NewLine _
                                & "Bir məhsul eyni anda yalnız bir yayımlanmış kampaniyada iştirak edə bilər." & Environment.NewLine _
                                & "Faiz endirimi, səbət endirimi və ya başqa şərt seçilməsi bu qaydanı dəyişmir." & Environment.NewLine _
                                & "Eyni qrup və ya təchizatçı boş olsa belə ikinci dəfə yayımlanmır." & Environment.NewLine & Environment.NewLine _
                                & "Düzəltmək üçün yeni kampaniyanı əvvəlki kampaniya bitəndən sonra başladın və ya üst-üstə düşən məhsulu, qrupu, təchizatçını, kateqoriyanı və ya markanı seçimdən çıxarın." & Environment.NewLine _
                                & "Nümunə: əvvəlki kampaniya 10 avqust saat 23:59-da bitirsə, eyni məhsul üçün yeni kampaniya 11 avqustdan başlaya bilər.",
                                "Kampaniya yayımlana bilməz",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
            Return False
        End If

        Return XtraMessageBox.Show(owner,
                                   $"""{review.Kampaniya.Ad}"" kampaniyası yayımlansın?",
                                   "Satış kampaniyaları",
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    ''' <summary>
    ''' Lists at most 8 overlapping campaigns, each as name, target type and start–end time. The
    ''' rest are summed into one line: 11 overlaps give 8 bullets plus "və daha 3 kampaniya".
    ''' </summary>
    Private Shared Function FormatCampaigns(campaigns As IEnumerable(Of SatisKampaniyaYayinToqqusmasi)) As String
        Dim lines = campaigns.
            Take(8).
            Select(Function(item) $"• {item.Ad} — {item.HedefNovuAdi}, {item.BaslamaVaxti:dd.MM.yyyy HH:mm}–{item.BitmeVaxti:dd.MM.yyyy HH:mm}").
            ToList()
        Dim total = campaigns.Count()
        If total > lines.Count Then lines.Add($"• və daha {total - lines.Count} kampaniya")
        Return String.Join(Environment.NewLine, lines)
    End Function
End Class
