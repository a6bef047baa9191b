' Stand-in for FastReport's barcode object (not the vendor's code): EAN-13 for 12/13-digit
' numbers, Code 128 (set B) for anything else, drawn as bars from the published symbologies.
Imports System.Xml.Linq

Namespace FastReport.Barcode

    Public Class BarcodeObject
        Inherits ReportComponentBase

        Public Property Text As String = ""
        Public Property DataColumn As String = ""
        Public Property ShowText As Boolean = True
        Public Property Symbology As String = "Code128"

        Friend Overrides Sub ReadXml(e As XElement)
            MyBase.ReadXml(e)
            Text = FrxXml.Attr(e, "Text", Text)
            DataColumn = FrxXml.Attr(e, "DataColumn", "")
            ShowText = FrxXml.AttrB(e, "ShowText", ShowText)
            Symbology = FrxXml.Attr(e, "Barcode", Symbology)
        End Sub

        Friend Overrides Sub WriteXml(e As XElement)
            MyBase.WriteXml(e)
            If Text <> "" Then e.SetAttributeValue("Text", Text)
            If DataColumn <> "" Then e.SetAttributeValue("DataColumn", DataColumn)
            If Not ShowText Then e.SetAttributeValue("ShowText", "false")
            e.SetAttributeValue("Barcode", Symbology)
        End Sub
    End Class

    ''' <summary>Turns data into modules (True = black).</summary>
    Friend Module BarEncoder

        Private ReadOnly EanL As String() = {"0001101", "0011001", "0010011", "0111101", "0100011", "0110001", "0101111", "0111011", "0110111", "0001011"}
        Private ReadOnly EanParity As String() = {"LLLLLL", "LLGLGG", "LLGGLG", "LLGGGL", "LGLLGG", "LGGLLG", "LGGGLL", "LGLGLG", "LGLGGL", "LGGLGL"}

        Private ReadOnly Code128 As String() = {
            "212222", "222122", "222221", "121223", "121322", "131222", "122213", "122312", "132212", "221213",
            "221312", "231212", "112232", "122132", "122231", "113222", "123122", "123221", "223211", "221132",
            "221231", "213212", "223112", "312131", "311222", "321122", "321221", "312212", "322112", "322211",
            "212123", "212321", "232121", "111323", "131123", "131321", "112313", "132113", "132311", "211313",
            "231113", "231311", "112133", "112331", "132131", "113123", "113321", "133121", "313121", "211331",
            "231131", "213113", "213311", "213131", "311123", "311321", "331121", "312113", "312311", "332111",
            "314111", "221411", "431111", "111224", "111422", "121124", "121421", "141122", "141221", "112214",
            "112412", "122114", "122411", "142112", "142211", "241211", "221114", "413111", "241112", "134111",
            "111242", "121142", "121241", "114212", "124112", "124211", "411212", "421112", "421211", "212141",
            "214121", "412121", "111143", "111341", "131141", "114113", "114311", "411113", "411311", "113141",
            "114131", "311141", "411131", "211412", "211214", "211232", "2331112"}

        Friend Function Encode(data As String) As Boolean()
            If String.IsNullOrEmpty(data) Then Return New Boolean() {}
            ' The encoding is picked from the data alone. Twelve or thirteen digits always become
            ' EAN-13, and anything else becomes Code 128. Symbology is read and written back but
            ' never consulted here, whereas FastReport draws the symbology the object is set to.
            If (data.Length = 12 OrElse data.Length = 13) AndAlso data.All(AddressOf Char.IsDigit) Then Return Ean13(data)
            Return Code128B(data)
        End Function

        Private Function Ean13(data As String) As Boolean()
            Dim d = data.Substring(0, 12).Select(Function(c) AscW(c) - 48).ToArray()
            Dim sum = 0
            For i = 0 To 11
                sum += d(i) * If(i Mod 2 = 0, 1, 3)
            Next
            Dim check = (10 - sum Mod 10) Mod 10
            Dim sb As New Text.StringBuilder("101")
            Dim parity = EanParity(d(0))
            For i = 1 To 6
                Dim l = EanL(d(i))
                sb.Append(If(parity(i - 1) = "L"c, l, New String(Invert(l).Reverse().ToArray())))
            Next
            sb.Append("01010")
            For i = 7 To 12
                sb.Append(Invert(EanL(If(i = 12, check, d(i)))))
            Next
            sb.Append("101")
            Return sb.ToString().Select(Function(c) c = "1"c).ToArray()
        End Function

        Private Function Invert(bits As String) As String
            Return New String(bits.Select(Function(c) If(c = "1"c, "0"c, "1"c)).ToArray())
        End Function

        Private Function Code128B(data As String) As Boolean()
            Dim values As New List(Of Integer) From {104}
            For Each c In data
                Dim v = AscW(c) - 32
                ' A character outside printable ASCII is encoded as a space (value 0) instead of
                ' switching to another Code 128 character set.
                values.Add(If(v < 0 OrElse v > 94, 0, v))
            Next
            Dim sum = values(0)
            For i = 1 To values.Count - 1
                sum += values(i) * i
            Next
            values.Add(sum Mod 103)
            values.Add(106)
            Dim bars As New List(Of Boolean)
            For Each v In values
                Dim black = True
                For Each w In Code128(v)
                    For k = 1 To AscW(w) - 48
                        bars.Add(black)
                    Next
                    black = Not black
                Next
            Next
            Return bars.ToArray()
        End Function

    End Module

End Namespace
