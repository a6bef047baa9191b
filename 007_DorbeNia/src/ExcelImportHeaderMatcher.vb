Imports System.Data
Imports System.Globalization
Imports System.Linq
Imports System.Text

Public NotInheritable Class ExcelImportHeaderMatcher
    Private Shared ReadOnly Aliases As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
        {"mehsul", {"mehsul", "mehsuladi", "maladi", "urun", "urunadi", "product", "productname", "name"}},
        {"barkod", {"barkod", "barcode", "barcod", "ean", "ean13", "gtin", "upc"}},
        {"kod", {"kod", "code", "sku", "mehsulkodu", "urunkodu"}},
        {"kodu", {"kodu", "kod", "code", "carikodu", "customercode"}},
        {"aqiymet", {"aqiymet", "alisqiymeti", "alishqiymeti", "alis", "maliyet", "cost", "purchaseprice"}},
        {"sqiymet", {"sqiymet", "satisqiymeti", "satishqiymeti", "satis", "price", "saleprice"}},
        {"sqiymet2", {"sqiymet2", "satisqiymeti2", "ikinciqiymet", "price2"}},
        {"idolcu", {"idolcu", "olcuvahidi", "olcu", "birim", "unit", "unitid"}},
        {"ilkqaliq", {"ilkqaliq", "ilkinqaliq", "baslangicstok", "stok", "qaliq", "quantity"}},
        {"icsay", {"icsay", "paketici", "qutudakisay", "packsize"}},
        {"plu", {"plu", "plukodu", "scaleplu"}},
        {"edv", {"edv", "kdv", "vat", "vergi"}},
        {"aktiv", {"aktiv", "active", "status"}},
        {"cariad", {"cariad", "cariadi", "firma", "musteri", "musteriadi", "customer", "customername"}},
        {"tel1", {"tel1", "telefon", "telefon1", "phone", "mobile"}},
        {"tel2", {"tel2", "telefon2", "phone2"}},
        {"email1", {"email1", "email", "epoct", "mail"}},
        {"unvan", {"unvan", "adres", "address"}},
        {"evvelkiborc", {"evvelkiborc", "ilkinborc", "borc", "debt", "openingbalance"}}
    }

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns the header of the first unused column that matches, or an empty string when none
    ''' does. It makes two passes: an exact match on normalized names, then a looser containment
    ''' match. Callers can pass a set of already claimed headers as used so that one header is never
    ''' given to two database columns. This matters because "kod" is an alias of both "kod" and
    ''' "kodu".
    ''' </summary>
    Public Shared Function FindBestColumn(dbColumn As String, columns As DataColumnCollection, used As ISet(Of String)) As String
        If columns Is Nothing Then Return ""

        Dim aliasesForColumn As String() = Nothing
        ' A database column with no alias entry matches only its own name.
        If Not Aliases.TryGetValue(dbColumn, aliasesForColumn) Then
            aliasesForColumn = {dbColumn}
        End If

        ' Aliases go through the same normalization as the headers, so "EAN-13" in a sheet and
        ' "ean13" here compare equal.
        Dim aliasSet = aliasesForColumn.Select(AddressOf Normalize).Where(Function(value) value <> "").ToList()

        For Each dataColumn As DataColumn In columns
            If used IsNot Nothing AndAlso used.Contains(dataColumn.ColumnName) Then Continue For
            Dim normalizedColumn = Normalize(dataColumn.ColumnName)
            If aliasSet.Contains(normalizedColumn) Then Return dataColumn.ColumnName
        Next

        ' This pass runs only when no header matched exactly, and the first column in table order
        ' wins. It works in either direction, for aliases of at least four characters. For
        ' example, "Barkod No" normalizes to "barkodno", which contains "barkod". A header "Mal"
        ' becomes "mal", which is inside "maladi".
        For Each dataColumn As DataColumn In columns
            If used IsNot Nothing AndAlso used.Contains(dataColumn.ColumnName) Then Continue For
            Dim normalizedColumn = Normalize(dataColumn.ColumnName)
            If normalizedColumn = "" Then Continue For
            If aliasSet.Any(Function(aliasName) aliasName.Length >= 4 AndAlso (normalizedColumn.Contains(aliasName) OrElse aliasName.Contains(normalizedColumn))) Then
                Return dataColumn.ColumnName
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Folds a header into a comparable key. It lower-cases the text, turns ə and ı into e and i by
    ''' hand, splits accented letters and drops their marks, then keeps only letters and digits. For
    ''' example, "Alış qiyməti" becomes "alis qiymeti" and then "alisqiymeti", which is an alias of
    ''' "aqiymet".
    ''' </summary>
    Public Shared Function Normalize(value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return ""

        ' The letters ə and dotless ı are replaced explicitly because decomposition has no
        ' base-plus-mark form for them.
        Dim result = value.Trim().ToLowerInvariant().Replace("ə", "e").Replace("ı", "i")
        Dim decomposed = result.Normalize(NormalizationForm.FormD)
        Dim builder As New StringBuilder()
        For Each current As Char In decomposed
            If CharUnicodeInfo.GetUnicodeCategory(current) = UnicodeCategory.NonSpacingMark Then Continue For
            If Char.IsLetterOrDigit(current) Then builder.Append(current)
        Next

        Return builder.ToString().Normalize(NormalizationForm.FormC)
    End Function
End Class
