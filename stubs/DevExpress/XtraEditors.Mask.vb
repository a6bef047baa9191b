' Stand-in for DevExpress.XtraEditors.Mask / DevExpress.Data.Mask as called by 003 and 007: numeric and date masks
' that check what is typed. Not the vendor's code: written from our callers.

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        TimeSpan = 7
    End Enum

    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    ''' <summary>Mask of a text editor: MaskType and EditMask (a .NET format such as n2 or dd.MM.yyyy).</summary>
    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As Globalization.CultureInfo

        ''' <summary>True when the text may stand in an editor with this mask (checked as it is typed).</summary>
        Public Function IsAcceptable(text As String) As Boolean
            If String.IsNullOrEmpty(text) Then Return True
            Select Case MaskType
                Case MaskType.Numeric
                    Dim sep = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
                    Dim allowDecimals = Not (EditMask.Length > 1 AndAlso EditMask.EndsWith("0") AndAlso Char.IsLetter(EditMask(0)))
                    Dim seen = False
                    For i = 0 To text.Length - 1
                        Dim c = text(i)
                        If Char.IsDigit(c) Then Continue For
                        If c = "-"c AndAlso i = 0 Then Continue For
                        If (c.ToString() = sep OrElse c = "."c OrElse c = ","c) AndAlso allowDecimals AndAlso Not seen Then seen = True : Continue For
                        If Char.IsWhiteSpace(c) Then Continue For
                        Return False
                    Next
                    Return True
                ' A RegEx or Regular mask, and below a DateTime, Simple or TimeSpan mask, lets any
                ' text through in this stub, unlike DevExpress, where each of these masks limits
                ' typing to text that fits it.
                Case MaskType.RegEx, MaskType.Regular
                    Return True
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>The value the text stands for (a Decimal for a numeric mask).</summary>
        Public Function Parse(text As String) As Object
            If MaskType = MaskType.Numeric Then
                If String.IsNullOrWhiteSpace(text) Then Return 0D
                Dim d As Decimal
                Dim t = text.Replace(" ", "")
                If Decimal.TryParse(t, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return d
                If Decimal.TryParse(t.Replace(",", "."), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then Return d
                Return 0D
            End If
            Return text
        End Function
    End Class

    ''' <summary>Newer mask settings written as Set(name, value): "MaskManagerType" and "mask".</summary>
    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public Sub [Set](name As String, value As Object)
            _values(name) = value
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function
        Public Property UseMaskAsDisplayFormat As Boolean

        Public ReadOnly Property MaskType As MaskType
            Get
                Dim manager = TryCast([Get]("MaskManagerType"), Type)
                Dim m = Convert.ToString([Get]("mask"))
                If manager Is GetType(Data.Mask.NumericMaskManager) Then Return MaskType.Numeric
                If manager Is GetType(Data.Mask.DateTimeMaskManager) Then Return MaskType.DateTime
                If String.IsNullOrEmpty(m) Then Return MaskType.None
                If Text.RegularExpressions.Regex.IsMatch(m, "^[nNcCpP]\d*$") Then Return MaskType.Numeric
                Return MaskType.DateTime
            End Get
        End Property

        Friend Function AsMask() As MaskProperties
            Return New MaskProperties With {.MaskType = MaskType, .EditMask = Convert.ToString([Get]("mask")), .UseMaskAsDisplayFormat = UseMaskAsDisplayFormat OrElse MaskType = MaskType.Numeric}
        End Function
    End Class

End Namespace

Namespace DevExpress.Data.Mask
    ''' <summary>Names the numeric mask in MaskSettings.Set("MaskManagerType", ...).</summary>
    Public NotInheritable Class NumericMaskManager
    End Class
    ''' <summary>Names the date mask in MaskSettings.Set("MaskManagerType", ...).</summary>
    Public NotInheritable Class DateTimeMaskManager
    End Class
End Namespace

Namespace DevExpress.Utils
    ''' <summary>Reads rows and fields of any data source (DataTable, DataView, BindingSource, list).</summary>
    Friend Module ListSource
        Friend Function GetList(ds As Object) As IList
            If ds Is Nothing Then Return New Object() {}
            Dim l = TryCast(ListBindingHelper.GetList(ds), IList)
            If l IsNot Nothing Then Return l
            Dim e = TryCast(ds, IEnumerable)
            If e IsNot Nothing Then Return e.Cast(Of Object)().ToList()
            Return New Object() {}
        End Function

        Friend Function GetValue(row As Object, member As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return row
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return If(drv.Row.Table.Columns.Contains(member), drv(member), Nothing)
            Dim dr = TryCast(row, DataRow)
            If dr IsNot Nothing Then Return If(dr.Table.Columns.Contains(member), dr(member), Nothing)
            Dim p = TypeDescriptor.GetProperties(row).Find(member, True)
            Return p?.GetValue(row)
        End Function

        Friend Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If a.Equals(b) Then Return True
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return String.Equals(Convert.ToString(a), Convert.ToString(b), StringComparison.Ordinal)
        End Function

        ''' <summary>A key under which values that SameValue holds equal fall together.</summary>
        Friend Function KeyOf(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If IsNumber(v) Then
                Try
                    Return "n:" & (Convert.ToDecimal(v) / 1.0000000000000000000000000000D).ToString(Globalization.CultureInfo.InvariantCulture)
                Catch ex As OverflowException
                End Try
            End If
            Return "s:" & Convert.ToString(v)
        End Function

        Private Function IsNumber(v As Object) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                    Return True
            End Select
            Dim d As Decimal
            Return TypeOf v Is String AndAlso Decimal.TryParse(CStr(v), d)
        End Function
    End Module
End Namespace
