Imports System
Imports System.Globalization

''' <summary>
''' Mətn formatlaşdırma köməkçisi - Azərbaycan i/İ hərfləri üçün
''' </summary>
Friend NotInheritable Class TextFormatHelper
    Private Sub New()
        ' Avoid instantiating - shared methods only.
    End Sub

    ''' <summary>
    ''' Mətni kəsir və ilk hərfini Azərbaycan qaydaları ilə böyüdür (i -> İ)
    ''' </summary>
    Public Shared Function CapitalizeFirstLetter(value As String) As String
        ' Null, empty or whitespace-only input gives an empty string, never Nothing.
        If String.IsNullOrWhiteSpace(value) Then
            Return ""
        End If

        Dim trimmed As String = value.Trim()
        Dim culture As CultureInfo = GetAzerbaijaniCulture()
        ' Only the first character changes and the rest keeps its case: "  ilk satış " becomes
        ' "İlk satış", while under a non-Turkic fallback culture it would become "Ilk satış".
        Return Char.ToUpper(trimmed(0), culture) & If(trimmed.Length > 1, trimmed.Substring(1), "")
    End Function


    Private Shared Function GetAzerbaijaniCulture() As CultureInfo
        Try
            ' Falls back to the current culture if this culture cannot be loaded, which loses the
            ' dotted İ mapping.
            Return CultureInfo.GetCultureInfo("az-Latn-AZ")
        Catch
            Return CultureInfo.CurrentCulture
        End Try
    End Function
End Class
