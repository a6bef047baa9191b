Imports System.Collections.ObjectModel

''' <summary>
''' Yoxlanılmış proqram təlimatlarından ibarət bilik bazası.
''' </summary>
Public NotInheritable Class StoreAssistantKnowledgeBase
    ''' <summary>
    ''' Built once when the class is first used and never changed afterwards; list order matters
    ''' because FindArticle keeps the earlier article when scores are equal.
    ''' </summary>
    Private Shared ReadOnly Articles As ReadOnlyCollection(Of StoreAssistantArticle) = CreateArticles()

    ''' <summary>
    ''' Private constructor; every member is shared, so the class is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns the highest-scoring article, or Nothing for blank input, greetings or questions that
    ''' hit no keyword. Worked example: "Məhsulun satış qiymətini necə dəyişim?" normalizes to
    ''' "məhsulun satış qiymətini necə dəyişim", which contains the four-word keyword "satış
    ''' qiymətini necə dəyiş" of the sale-price article (40 points) and no keyword of any other
    ''' article, so that article is returned.
    ''' </summary>
    Public Shared Function FindArticle(question As String) As StoreAssistantArticle
        Dim normalized = Normalize(question)
        ' Greetings are screened out before scoring, so a message of up to five words starting
        ' with "salam" returns no article even if it also contains a keyword.
        If normalized.Length = 0 OrElse IsGreeting(normalized) Then
            Return Nothing
        End If

        ' bestScore starts at zero and only a strictly higher score replaces it, so an article
        ' scoring zero is never returned and a tie goes to whichever article comes first in
        ' Articles.
        Dim bestScore As Integer
        Dim bestArticle As StoreAssistantArticle = Nothing
        For Each article In Articles
            Dim score = article.MatchScore(normalized)
            If score <= bestScore Then
                Continue For
            End If
            bestScore = score
            bestArticle = article
        Next
        Return bestArticle
    End Function

    ''' <summary>
    ''' Produces the text shown to the user: an empty string for blank input, a fixed greeting, the
    ''' matched article's answer, or a fixed fallback saying no verified article exists yet.
    ''' </summary>
    Public Shared Function FindAnswer(question As String) As String
        Dim normalized = Normalize(question)
        ' Blank input yields an empty answer rather than the greeting or the fallback.
        If normalized.Length = 0 Then Return String.Empty
        ' The greeting check must come before FindArticle, because FindArticle returns Nothing for
        ' greetings and the fallback text would be given instead.
        If IsGreeting(normalized) Then Return "Salam! Mən sizin Mağaza köməkçinizəm. SelviRo ilə bağlı sizə necə kömək edə bilərəm?" & Environment.NewLine & Environment.NewLine & "Buyurun, sualınızı yazın."
        ' Passes the raw question, so FindArticle normalizes it again; Normalize gives the same
        ' text when applied twice, so the result is unchanged.
        Dim article = FindArticle(question)
        If article IsNot Nothing Then Return article.Answer
        ' Reached whenever no keyword of any article appears in the question; the text is the same
        ' whatever was asked.
        Return "Bu sual üçün yoxlanılmış proqram təlimatı hələ bilik bazasına əlavə edilməyib." & Environment.NewLine & Environment.NewLine & "Hazırda sınaq rejimindəyəm. Real AI qoşulduqda proqram bilikləri və icazəli mağaza məlumatları əsasında daha geniş cavab verəcəyəm."
    End Function

    ''' <summary>
    ''' Returns the shared collection itself; it is read-only, so callers cannot add or remove
    ''' articles.
    ''' </summary>
    Public Shared Function GetArticles() As IReadOnlyList(Of StoreAssistantArticle)
        Return Articles
    End Function

    ''' <summary>
    ''' Compares the category text ordinally, ignoring case, and builds a new list on each call; a
    ''' null or unknown category yields an empty list, since every article's Category is non-null.
    ''' </summary>
    Public Shared Function GetArticles(category As String) As IReadOnlyList(Of StoreAssistantArticle)
        Return Articles.Where(Function(article) String.Equals(article.Category, category, StringComparison.OrdinalIgnoreCase)).ToList()
    End Function

    ''' <summary>
    ''' Keywords must already be in normalized form (lower case, single spaces, none of ? ! . , ; :)
    ''' because only questions pass through Normalize, and a keyword holding those characters could
    ''' never be found. Most keywords come in pairs, one with Azerbaijani letters and one in plain
    ''' Latin letters, so questions typed without the special letters still match.
    ''' </summary>
    Private Shared Function CreateArticles() As ReadOnlyCollection(Of StoreAssistantArticle)
        Dim items As New List(Of StoreAssistantArticle)()

        ' Longer phrases here score more than shorter ones: "satış qiymətini necə dəyiş" adds 40
        ' when found, while "məhsul qiyməti" adds 20.
        items.Add(New StoreAssistantArticle(
            "product-sale-price",
            "Məhsulun satış qiymətini dəyişmək",
            "Məhsullar",
            New String() {"satış qiymətini necə dəyiş", "satis qiymetini nece deyis", "satış qiyməti dəyiş", "məhsul qiyməti", "mehsul qiymeti"},
            "Məhsulun satış qiymətini belə dəyişin:" & Environment.NewLine &
            "1. Üst menyudan 'Məhsullar' bölməsini açın." & Environment.NewLine &
            "2. Məhsulun üzərinə iki dəfə klikləyin və ya sağ klikdən 'Düzəliş Et' seçin." & Environment.NewLine &
            "3. Məhsul kartında 'Satış Qiyməti 1' sahəsinə yeni qiyməti yazın." & Environment.NewLine &
            "4. 'Saxla F8' və ya 'Saxla və Çıxış F7' düyməsini basın." & Environment.NewLine & Environment.NewLine &
            "Qiymət sahələri görünmürsə, istifadəçidə məhsul qiymətlərini görmək və dəyişmək səlahiyyəti olmalıdır.",
            StoreAssistantNavigationTarget.Products,
            "Məhsulları aç"))

        items.Add(New StoreAssistantArticle(
            "new-product",
            "Yeni məhsul əlavə etmək",
            "Məhsullar",
            New String() {"yeni məhsul", "yeni mehsul", "məhsul əlavə", "mehsul elave", "barkod əlavə", "barkod elave"},
            "Üst menyudan 'Məhsullar' bölməsini açın və 'Yeni məhsul' əməliyyatını seçin. Məhsul adı, barkod, ölçü vahidi, alış və satış qiyməti kimi vacib sahələri doldurub 'Saxla F8' düyməsini basın.",
            StoreAssistantNavigationTarget.Products,
            "Məhsulları aç"))

        items.Add(New StoreAssistantArticle(
            "stock-balance",
            "Stok qalığı və hərəkətlər",
            "Məhsullar",
            New String() {"stok qalıq", "stok qaliq", "qalıq miqdar", "qaliq miqdar", "stok hərəkət", "stok hereket", "məhsul hərəkəti"},
            "Qalıq miqdarı 'Məhsullar' siyahısında görünür. Məhsulu seçdikdə stok xülasəsi alış, satış, qaytarma, qaydasız giriş-çıxış və sayım fərqini göstərir. Tam tarixçə üçün xülasədəki 'Bütün hərəkətləri aç' keçidindən istifadə edin. Qalıq görünmürsə, 'qalıq miqdarını bütün səhifələrdə görmək' səlahiyyətini yoxlayın.",
            StoreAssistantNavigationTarget.Products,
            "Məhsulları aç"))

        items.Add(New StoreAssistantArticle(
            "purchase-invoice",
            "Alış fakturası yaratmaq",
            "Fakturalar",
            New String() {"alış faktura", "alis faktura", "alış sənədi", "alis senedi", "təchizatçıdan alış", "tedarukcuden alis"},
            "Yeni alış fakturası üçün üst menyuda 'Alışlar' bölməsini açın və yeni alış əməliyyatını seçin. Tədarükçünü və anbarı təyin edin, məhsulları barkodla və ya siyahıdan ardıcıl əlavə edin, miqdar və alış qiymətlərini yoxlayın. Sonra 'Yadda saxla F11' və ya 'Yadda saxla və çıxış' düyməsini basın.",
            StoreAssistantNavigationTarget.Purchases,
            "Alışları aç"))

        items.Add(New StoreAssistantArticle(
            "purchase-return",
            "Alış qaytarması yaratmaq",
            "Fakturalar",
            New String() {"alış qaytar", "alis qaytar", "təchizatçıya qaytar", "tedarukcuye qaytar", "alış iade"},
            "Tədarükçüyə qaytarma üçün 'Alışlar' bölməsində 'Alış qaytarma' əməliyyatını açın. Tədarükçü və anbarı seçin, qaytarılan məhsulları və miqdarları əlavə edin, qiymətləri yoxlayıb sənədi yadda saxlayın.",
            StoreAssistantNavigationTarget.Purchases,
            "Alışları aç"))

        ' This article offers the Sales section, while the return article below offers
        ' AuditCenter, the section its answer points to.
        items.Add(New StoreAssistantArticle(
            "retail-sale",
            "Pərakəndə satış etmək",
            "Satış və qaytarma",
            New String() {"satış necə", "satis nece", "satış etmək", "satis etmek", "məhsul satmaq", "mehsul satmaq", "kassada satış"},
            "Pərakəndə satış SelviRo Kassa tətbiqində aparılır. Məhsulu barkodla oxudun və ya məhsul siyahısından seçin, miqdarı və yekunu yoxlayın, sonra Nağd, Bank və ya digər aktiv ödəniş növü ilə satışı tamamlayın. Anbar tətbiqində isə 'Satışlar' bölməsindən satış sənədlərinə və tarixçəyə baxa bilərsiniz.",
            StoreAssistantNavigationTarget.Sales,
            "Satışları aç"))

        ' "iade" is a bare substring, so it also scores inside "alış iade"; that question gets 20
        ' for the purchase-return keyword and only 10 here, so the purchase-return article wins.
        items.Add(New StoreAssistantArticle(
            "retail-return",
            "Pərakəndə satış qaytarması",
            "Satış və qaytarma",
            New String() {"satış qaytar", "satis qaytar", "məhsul qaytar", "mehsul qaytar", "müştəri qaytardı", "iade"},
            "Pərakəndə qaytarma Kassa tətbiqində əvvəlki satışın məhsul və məbləği yoxlanaraq aparılır. Qaytarılan məhsulu, miqdarı və qaytarma məbləğini təsdiqləyin. Anbar tətbiqində qaytarma nəticəsi stok hərəkətlərində və 'Nəzarət və arxiv' bölməsində görünür.",
            StoreAssistantNavigationTarget.AuditCenter,
            "Nəzarət və arxivi aç"))

        items.Add(New StoreAssistantArticle(
            "sales-campaign",
            "Satış kampaniyası hazırlamaq",
            "Kampaniyalar",
            New String() {"kampaniya necə", "kampaniya nece", "satış kampaniyası", "satis kompaniya", "endirim kampaniya", "təklif yarat"},
            "'Cəld Menyu' → 'Satış kampaniyaları' bölməsini açın. Yeni kampaniya yaradarkən adını, fəaliyyət tarixlərini, endirim qaydasını və məhsulları seçin, sonra kampaniyanı yayımlayın. Eyni məhsul eyni anda yalnız bir yayımlanmış kampaniyada iştirak edə bilər.",
            StoreAssistantNavigationTarget.Campaigns,
            "Kampaniyaları aç"))

        items.Add(New StoreAssistantArticle(
            "day-report",
            "Gün hesabatına baxmaq",
            "Hesabatlar",
            New String() {"gün hesabatı", "gun hesabati", "bugünkü satış", "bugunku satis", "gündəlik hesabat", "gunluk rapor"},
            "'Cəld Menyu' → 'Gün Hesabatı' bölməsini açın. Burada günün satışları, ödəniş növləri, mənfəət və kampaniya endirimlərinin yekununu yoxlaya bilərsiniz.",
            StoreAssistantNavigationTarget.DayReport,
            "Gün hesabatını aç"))

        ' "log" is matched as a substring, so any question holding those three letters inside a
        ' longer word also adds 10 for this article.
        items.Add(New StoreAssistantArticle(
            "audit-center",
            "Nəzarət və arxiv",
            "Hesabatlar",
            New String() {"nəzarət", "nezaret", "arxiv", "silinən sənəd", "silinen sened", "imtina satış", "stok dəyişiklik", "log"},
            "'Cəld Menyu' → 'Nəzarət və arxiv' bölməsi silinmiş sənədləri, imtina olunmuş satışları, stok dəyişikliklərini və qaytarmaları vahid pəncərədə göstərir. Tarix aralığını və istifadəçini seçərək nəticələri süzgəcdən keçirə bilərsiniz.",
            StoreAssistantNavigationTarget.AuditCenter,
            "Nəzarət və arxivi aç"))

        ' Three-word keywords such as "bütün məhsullara edv" add 30, outweighing any single-word
        ' hit from another article.
        items.Add(New StoreAssistantArticle(
            "bulk-price",
            "Toplu qiymət və ƏDV əməliyyatları",
            "Məhsullar",
            New String() {"toplu qiymət", "qiymətləri faizlə", "qiymet artir", "qiymet azalt", "bütün məhsullara edv", "edv dərəcəsi", "toplu emeliyyat"},
            "'Parametr' → 'Tapşırıqlar' bölməsində 'Toplu qiymət əməliyyatı' tabını açın. Əməliyyatı, faiz və ya məbləği, qrup, kateqoriya və ölçü vahidi filtrlərini seçin. Əvvəl 'Önizlə' ilə dəyişəcək məhsulları yoxlayın, yalnız sonra tətbiq edin. ƏDV və ƏDV dərəcəsi də eyni bölmədən toplu təyin olunur.",
            StoreAssistantNavigationTarget.BulkOperations,
            "Toplu əməliyyatları aç"))

        items.Add(New StoreAssistantArticle(
            "customer-balance",
            "Cari hesab qalığı",
            "Carilər",
            New String() {"cari qalıq", "cari qaliq", "müştəri borcu", "musteri borcu", "təchizatçı borcu", "cari hesab"},
            "'Carilər' bölməsində müştəri və tədarükçülərin cari qalığını görə bilərsiniz. Cari kartını açaraq hərəkət tarixçəsinə, ödənişlərə və sənədlərə baxın. Müsbət və mənfi qalığın mənası mağazada seçilmiş cari hesab qaydasına görə yoxlanmalıdır.",
            StoreAssistantNavigationTarget.Customers,
            "Cariləri aç"))

        ' Articles built without a target keep an empty caption, so no section is offered for
        ' these problem topics.
        items.Add(New StoreAssistantArticle(
            "connection-problem",
            "Verilənlər bazasına bağlantı problemi",
            "Problemlər",
            New String() {"baza açılmır", "verilənlər bazası", "sql xətası", "baglanti xetasi", "başqa mağaza", "internet yoxdur"},
            "Proqram real mağaza bağlantısını C:\Miterodb\miterodata.txt faylından oxuyur. Fayl mövcuddursa, içindəki real bağlantı uğursuz olduqda proqram başqa bazaya və ya demo bazaya keçməməlidir. Belə halda şəbəkəni, SQL serveri və həmin TXT bağlantısını yoxlayın. Demo yalnız qovluq və ya TXT faylı ilk quraşdırmada ümumiyyətlə yoxdursa işləyir.",
            StoreAssistantNavigationTarget.None))
        items.Add(New StoreAssistantArticle(
            "invoice-grid-problem",
            "Faktura siyahısı və görünüş problemi",
            "Problemlər",
            New String() {"grid xətası", "faktura sıralama", "sətir qarışır", "setir qarishir", "sütun itdi", "kolon itdi"},
            "Fakturada əlavə edilən məhsullar daxil edilmə ardıcıllığında qalmalıdır. Sətri yalnız aşağı və yuxarı ox düymələri ilə əl ilə dəyişin. Köhnə və uyğunsuz saxlanmış grid görünüşü xəta yaratsa, faktura forması onu avtomatik bərpa etməlidir; problem təkrarlanarsa tətbiqi bağlayıb yenidən açın və dəstəyə məlumat verin.",
            StoreAssistantNavigationTarget.None))

        ' Single-word keywords such as "görünmür" add 10 each; for example "qiymət görünmür"
        ' scores 10 here and nothing elsewhere, so this article is returned.
        items.Add(New StoreAssistantArticle(
            "permissions",
            "Səlahiyyətə görə görünməyən məlumat",
            "Problemlər",
            New String() {"görünmür", "gizlidir", "səlahiyyət", "selahiyyet", "qalıq yoxdur", "qiymət yoxdur"},
            "Məhsul, satış, alış, cari, qalıq və qiymət məlumatları istifadəçi səlahiyyətinə bağlıdır. Admin istifadəçi üçün 'İstifadəçilər' → fərdi səlahiyyətlər bölməsində uyğun icazəni yoxlayın. Mağaza köməkçisi də eyni səlahiyyətləri tətbiq edir və icazəsiz canlı məlumatı göstərmir.",
            StoreAssistantNavigationTarget.None))

        ' AsReadOnly wraps the list without copying it; the list is not reachable from anywhere
        ' else, so the collection stays fixed.
        Return items.AsReadOnly()
    End Function

    ''' <summary>
    ''' Converts a question to the form keywords are written in: trimmed, lower-cased, the listed
    ''' punctuation turned into spaces and runs of spaces collapsed to one; null or whitespace gives
    ''' an empty string. For example "  Salam!!  " becomes "salam!!", then "salam  ", then "salam ",
    ''' and finally "salam".
    ''' </summary>
    Private Shared Function Normalize(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return String.Empty
        ' Invariant lower-casing does not apply the Azerbaijani casing rules for the letter I.
        Dim normalized = value.Trim().ToLowerInvariant()
        For Each ch In New Char() {"?"c, "!"c, "."c, ","c, ";"c, ":"c}
            normalized = normalized.Replace(ch, " "c)
        Next
        ' Repeats until no double space remains, because a single Replace pass turns three spaces
        ' into two; only spaces are collapsed, while tabs and line breaks stay as they are.
        Do While normalized.Contains("  ")
            normalized = normalized.Replace("  ", " ")
        Loop
        ' The final Trim removes spaces left where leading or trailing punctuation was replaced.
        Return normalized.Trim()
    End Function

    ''' <summary>
    ''' Expects an already normalized question and returns True for a message of at most five words
    ''' that equals one of the listed phrases or starts with "salam "; "salam necəsiniz" counts as a
    ''' greeting.
    ''' </summary>
    Private Shared Function IsGreeting(normalizedQuestion As String) As Boolean
        Dim words = normalizedQuestion.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' The word limit lets longer messages that open with "salam" go on to keyword matching.
        If words.Length > 5 Then Return False
        Return normalizedQuestion = "salam" OrElse
               normalizedQuestion = "salamlar" OrElse
               normalizedQuestion.StartsWith("salam ", StringComparison.Ordinal) OrElse
               normalizedQuestion = "sabahınız xeyir" OrElse
               normalizedQuestion = "sabahin xeyir" OrElse
               normalizedQuestion = "axşamınız xeyir" OrElse
               normalizedQuestion = "axsamin xeyir"
    End Function

End Class
