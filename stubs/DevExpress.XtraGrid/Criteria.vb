' Stand-in for the DevExpress XtraGrid library (not the vendor's code): a small evaluator of the criteria the callers
' write in UnboundExpression and ActiveFilterString ("[qiymet] * [miqdar]", "Iif([miqdar] * [qiymet] * 100 % 1 >= 0.5,
' Ceiling(...), Floor(...))", "[qaliq] < 0", "[InsightTopProfit] = True") and that the find box and auto filter row
' build (Contains, StartsWith).
Imports System.Globalization
Imports System.Text

Namespace DevExpress.XtraGrid.Internal

    ''' <summary>A parsed expression; Evaluate takes a function that gives a field's value by name.</summary>
    Friend NotInheritable Class CriteriaExpression
        Private ReadOnly _root As Func(Of Func(Of String, Object), Object)
        Public ReadOnly Property Fields As New List(Of String)

        Private Sub New(root As Func(Of Func(Of String, Object), Object))
            _root = root
        End Sub

        Public Function Evaluate(getField As Func(Of String, Object)) As Object
            Try
                Return _root(getField)
            Catch ex As DivideByZeroException
                Return Nothing
            Catch ex As OverflowException
                Return Nothing
            Catch ex As InvalidCastException
                Return Nothing
            Catch ex As FormatException
                Return Nothing
            End Try
        End Function

        Public Function IsTrue(getField As Func(Of String, Object)) As Boolean
            Dim v = Evaluate(getField)
            Return TypeOf v Is Boolean AndAlso CBool(v)
        End Function

        Private Shared ReadOnly Cache As New Dictionary(Of String, CriteriaExpression)

        ''' <summary>Parses text; Nothing when the text is empty or can't be read.</summary>
        Public Shared Function Parse(text As String) As CriteriaExpression
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            SyncLock Cache
                Dim found As CriteriaExpression = Nothing
                If Cache.TryGetValue(text, found) Then Return found
            End SyncLock
            Dim result As CriteriaExpression = Nothing
            Try
                Dim p As New Parser(text)
                Dim root = p.ParseAll()
                result = New CriteriaExpression(root)
                result.Fields.AddRange(p.Fields)
            Catch ex As FormatException
                ' Unreadable text gives Nothing here, and that Nothing is cached under the same
                ' text, so later calls skip parsing. DevExpress CriteriaOperator.Parse throws a
                ' CriteriaParserException on a syntax error instead.
                result = Nothing
            End Try
            SyncLock Cache
                Cache(text) = result
            End SyncLock
            Return result
        End Function

        ' ---- value helpers ----
        Friend Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Friend Shared Function IsNumber(v As Object) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                    Return True
            End Select
            Return False
        End Function

        Friend Shared Function ToNumber(v As Object) As Decimal
            If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
            If TypeOf v Is String Then Return Decimal.Parse(CStr(v), NumberStyles.Any, CultureInfo.InvariantCulture)
            Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Compares two values the way the grid sorts and filters: numbers as numbers, text ignoring case.</summary>
        Public Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim an = IsNull(a), bn = IsNull(b)
            If an AndAlso bn Then Return 0
            If an Then Return -1
            If bn Then Return 1
            If IsNumber(a) AndAlso IsNumber(b) Then
                If TypeOf a Is Double OrElse TypeOf a Is Single OrElse TypeOf b Is Double OrElse TypeOf b Is Single Then
                    Return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b))
                End If
                Return ToNumber(a).CompareTo(ToNumber(b))
            End If
            If TypeOf a Is DateTime AndAlso TypeOf b Is DateTime Then Return DirectCast(a, DateTime).CompareTo(DirectCast(b, DateTime))
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a).CompareTo(CBool(b))
            If IsNumber(a) AndAlso TypeOf b Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(b), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return ToNumber(a).CompareTo(d)
            ElseIf TypeOf a Is String AndAlso IsNumber(b) Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(a), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d.CompareTo(ToNumber(b))
            End If
            If TypeOf a Is IComparable AndAlso a.GetType() Is b.GetType() AndAlso Not TypeOf a Is String Then
                Return DirectCast(a, IComparable).CompareTo(b)
            End If
            Return String.Compare(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Shared Function Arith(op As String, a As Object, b As Object) As Object
            If IsNull(a) OrElse IsNull(b) Then Return Nothing
            If op = "+" AndAlso (TypeOf a Is String OrElse TypeOf b Is String) Then Return Convert.ToString(a) & Convert.ToString(b)
            If op = "+" AndAlso TypeOf a Is DateTime AndAlso TypeOf b Is TimeSpan Then Return DirectCast(a, DateTime) + DirectCast(b, TimeSpan)
            If op = "-" AndAlso TypeOf a Is DateTime AndAlso TypeOf b Is DateTime Then Return DirectCast(a, DateTime) - DirectCast(b, DateTime)
            If TypeOf a Is Double OrElse TypeOf a Is Single OrElse TypeOf b Is Double OrElse TypeOf b Is Single Then
                Dim x = Convert.ToDouble(a), y = Convert.ToDouble(b)
                Select Case op
                    Case "+" : Return x + y
                    Case "-" : Return x - y
                    Case "*" : Return x * y
                    Case "/" : Return If(y = 0, CObj(Nothing), x / y)
                    Case Else : Return If(y = 0, CObj(Nothing), x Mod y)
                End Select
            End If
            Dim m = ToNumber(a), n = ToNumber(b)
            Select Case op
                Case "+" : Return m + n
                Case "-" : Return m - n
                Case "*" : Return m * n
                Case "/" : Return If(n = 0, CObj(Nothing), m / n)
                Case Else : Return If(n = 0, CObj(Nothing), m Mod n)
            End Select
        End Function

        Private Shared Function Truth(v As Object) As Boolean
            If IsNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            If IsNumber(v) Then Return ToNumber(v) <> 0
            Return False
        End Function

        Private Shared Function Str(v As Object) As String
            Return If(IsNull(v), Nothing, Convert.ToString(v, CultureInfo.CurrentCulture))
        End Function

        Private Shared Function CallFunction(name As String, a As Object()) As Object
            Select Case name.ToLowerInvariant()
                Case "iif"
                    For i = 0 To a.Length - 2 Step 2
                        If Truth(a(i)) Then Return a(i + 1)
                    Next
                    Return If(a.Length Mod 2 = 1, a(a.Length - 1), Nothing)
                Case "ceiling" : Return If(IsNull(a(0)), Nothing, CObj(Math.Ceiling(ToNumber(a(0)))))
                Case "floor" : Return If(IsNull(a(0)), Nothing, CObj(Math.Floor(ToNumber(a(0)))))
                Case "contains" : Return Str(a(0)) IsNot Nothing AndAlso Str(a(0)).IndexOf(If(Str(a(1)), ""), StringComparison.CurrentCultureIgnoreCase) >= 0
                Case "startswith" : Return Str(a(0)) IsNot Nothing AndAlso Str(a(0)).StartsWith(If(Str(a(1)), ""), StringComparison.CurrentCultureIgnoreCase)
            End Select
            ' This stub knows only Iif, Ceiling, Floor, Contains and StartsWith, while the
            ' DevExpress criteria language also has functions such as Round, Len and Upper. An
            ' unknown name still parses and only throws here when the expression is evaluated, so
            ' Evaluate returns Nothing for it rather than Parse failing.
            Throw New FormatException("Unknown function " & name)
        End Function

        ' ---- parser ----
        Private NotInheritable Class Parser
            Private ReadOnly _tokens As New List(Of String)
            Private _pos As Integer
            Public ReadOnly Fields As New List(Of String)

            Public Sub New(text As String)
                Dim i = 0
                While i < text.Length
                    Dim c = text(i)
                    If Char.IsWhiteSpace(c) Then
                        i += 1
                    ElseIf c = "["c Then
                        Dim j = text.IndexOf("]"c, i + 1)
                        If j < 0 Then Throw New FormatException()
                        _tokens.Add(text.Substring(i, j - i + 1)) : i = j + 1
                    ElseIf c = "'"c Then
                        Dim sb As New StringBuilder("'")
                        i += 1
                        While True
                            If i >= text.Length Then Throw New FormatException()
                            If text(i) = "'"c Then
                                If i + 1 < text.Length AndAlso text(i + 1) = "'"c Then
                                    sb.Append("'"c) : i += 2 : Continue While
                                End If
                                i += 1 : Exit While
                            End If
                            sb.Append(text(i)) : i += 1
                        End While
                        _tokens.Add(sb.ToString())
                    ElseIf c = "#"c Then
                        Dim j = text.IndexOf("#"c, i + 1)
                        If j < 0 Then Throw New FormatException()
                        _tokens.Add(text.Substring(i, j - i + 1)) : i = j + 1
                    ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < text.Length AndAlso Char.IsDigit(text(i + 1))) Then
                        Dim j = i
                        While j < text.Length AndAlso (Char.IsDigit(text(j)) OrElse text(j) = "."c) : j += 1 : End While
                        While j < text.Length AndAlso "mMdDfFlL".IndexOf(text(j)) >= 0 : j += 1 : End While
                        _tokens.Add(text.Substring(i, j - i)) : i = j
                    ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                        Dim j = i
                        While j < text.Length AndAlso (Char.IsLetterOrDigit(text(j)) OrElse text(j) = "_"c) : j += 1 : End While
                        _tokens.Add(text.Substring(i, j - i)) : i = j
                    Else
                        Dim two = If(i + 1 < text.Length, text.Substring(i, 2), "")
                        If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "==" OrElse two = "!=" OrElse two = "&&" OrElse two = "||" Then
                            _tokens.Add(two) : i += 2
                        Else
                            _tokens.Add(c.ToString()) : i += 1
                        End If
                    End If
                End While
            End Sub

            Private Function Peek() As String
                Return If(_pos < _tokens.Count, _tokens(_pos), "")
            End Function

            Private Function PeekIs(ParamArray words As String()) As Boolean
                Dim t = Peek()
                Return words.Any(Function(w) String.Equals(w, t, StringComparison.OrdinalIgnoreCase))
            End Function

            Private Function Take() As String
                If _pos >= _tokens.Count Then Throw New FormatException()
                _pos += 1
                Return _tokens(_pos - 1)
            End Function

            Private Sub Expect(t As String)
                If Not String.Equals(Take(), t, StringComparison.OrdinalIgnoreCase) Then Throw New FormatException()
            End Sub

            Public Function ParseAll() As Func(Of Func(Of String, Object), Object)
                Dim e = ParseOr()
                If _pos <> _tokens.Count Then Throw New FormatException()
                Return e
            End Function

            ''' <summary>Operands joined left to right by any of the operators.</summary>
            Private Function Chain(operand As Func(Of Func(Of Func(Of String, Object), Object)), ops As String(), join As Func(Of String, Object, Object, Object)) As Func(Of Func(Of String, Object), Object)
                Dim l = operand()
                While PeekIs(ops)
                    Dim op = Take()
                    Dim a = l, b = operand()
                    l = Function(g) join(op, a(g), b(g))
                End While
                Return l
            End Function

            Private Function ParseOr() As Func(Of Func(Of String, Object), Object)
                Return Chain(AddressOf ParseAnd, {"or", "||"}, Function(op, a, b) Truth(a) OrElse Truth(b))
            End Function

            Private Function ParseAnd() As Func(Of Func(Of String, Object), Object)
                Return Chain(AddressOf ParseCompare, {"and", "&&"}, Function(op, a, b) Truth(a) AndAlso Truth(b))
            End Function

            Private Function ParseCompare() As Func(Of Func(Of String, Object), Object)
                Dim l = ParseAdd()
                If PeekIs("=", "==", "<>", "!=", "<", "<=", ">", ">=") Then
                    Dim op = Take()
                    Dim r = ParseAdd()
                    Return Function(g)
                               Dim a = l(g), b = r(g)
                               If IsNull(a) OrElse IsNull(b) Then
                                   If op = "=" OrElse op = "==" Then Return IsNull(a) AndAlso IsNull(b)
                                   If op = "<>" OrElse op = "!=" Then Return Not (IsNull(a) AndAlso IsNull(b))
                                   Return False
                               End If
                               Dim c = CompareValues(a, b)
                               Select Case op
                                   Case "=", "==" : Return c = 0
                                   Case "<>", "!=" : Return c <> 0
                                   Case "<" : Return c < 0
                                   Case "<=" : Return c <= 0
                                   Case ">" : Return c > 0
                                   Case Else : Return c >= 0
                               End Select
                           End Function
                End If
                Return l
            End Function

            Private Function ParseAdd() As Func(Of Func(Of String, Object), Object)
                Return Chain(AddressOf ParseMul, {"+", "-"}, AddressOf Arith)
            End Function

            Private Function ParseMul() As Func(Of Func(Of String, Object), Object)
                Return Chain(AddressOf ParseUnary, {"*", "/", "%"}, AddressOf Arith)
            End Function

            Private Function ParseUnary() As Func(Of Func(Of String, Object), Object)
                If PeekIs("-") Then
                    Take()
                    Dim a = ParseUnary()
                    Return Function(g) Arith("-", 0D, a(g))
                End If
                If PeekIs("+") Then Take()
                Return ParsePrimary()
            End Function

            Private Function ParsePrimary() As Func(Of Func(Of String, Object), Object)
                Dim t = Take()
                If t = "(" Then
                    Dim e = ParseOr()
                    Expect(")")
                    Return e
                End If
                If t.StartsWith("[") Then
                    Dim name = t.Substring(1, t.Length - 2)
                    Fields.Add(name)
                    Return Function(g) g(name)
                End If
                If t.StartsWith("'") Then
                    Dim s = t.Substring(1)
                    Return Function(g) s
                End If
                If t.StartsWith("#") Then
                    Dim d = DateTime.Parse(t.Trim("#"c), CultureInfo.InvariantCulture)
                    Return Function(g) d
                End If
                If Char.IsDigit(t(0)) OrElse t(0) = "."c Then
                    Dim digits = t.TrimEnd("m"c, "M"c, "d"c, "D"c, "f"c, "F"c, "l"c, "L"c)
                    Dim n As Object
                    If digits.Contains(".") OrElse t.EndsWith("m", StringComparison.OrdinalIgnoreCase) Then
                        n = Decimal.Parse(digits, CultureInfo.InvariantCulture)
                    Else
                        Dim i As Integer
                        n = If(Integer.TryParse(digits, NumberStyles.Integer, CultureInfo.InvariantCulture, i), CObj(i), CObj(Decimal.Parse(digits, CultureInfo.InvariantCulture)))
                    End If
                    Return Function(g) n
                End If
                ' A ? parameter always evaluates to Nothing in this stub, whereas DevExpress
                ' CriteriaOperator.Parse fills each ? in order from the parameter values passed to
                ' it.
                If t = "?" Then Return Function(g) Nothing
                Select Case t.ToLowerInvariant()
                    Case "true" : Return Function(g) True
                    Case "false" : Return Function(g) False
                    Case "null" : Return Function(g) Nothing
                End Select
                ' Not, Is Null, In and Between, which DevExpress criteria accept, are not
                ' operators here: "Not [x]" and "[x] Is Null" fail to parse, and "Not(...)" is
                ' read as a call to an unknown function, which evaluates to Nothing.
                If Char.IsLetter(t(0)) AndAlso PeekIs("(") Then
                    Take()
                    Dim args As New List(Of Func(Of Func(Of String, Object), Object))
                    If Not PeekIs(")") Then
                        Do
                            args.Add(ParseOr())
                        Loop While PeekIs(",") AndAlso Take() = ","
                    End If
                    Expect(")")
                    Dim name = t
                    Return Function(g) CallFunction(name, args.Select(Function(x) x(g)).ToArray())
                End If
                Throw New FormatException("Unexpected " & t)
            End Function
        End Class
    End Class
End Namespace
