' Stand-in for the Apollo xBase/DBF engine: the xBase expression evaluator used by index keys,
' FOR conditions, filters, queries and locates (see Apollo.vb).
Imports System.Globalization
Imports System.Text

Namespace Apollo

    Friend Class XNode
        Public Op As String          ' "lit", "fld", "fn", or an operator
        Public Value As Object
        Public Name As String
        Public Kids As New List(Of XNode)
    End Class

    Friend Class XParser
        Private ReadOnly s As String
        Private p As Integer
        Private tok As String, tokKind As Char   ' kinds: n number, s string, i identifier, o operator, e end
        Public Fields As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Private Sub New(text As String)
            s = If(text, "")
            NextTok()
        End Sub

        Private Shared ReadOnly Cache As New Dictionary(Of String, XParser)
        Public Root As XNode

        Public Shared Function Compile(text As String) As XParser
            Dim r As XParser = Nothing
            SyncLock Cache
                If Cache.TryGetValue(text, r) Then Return r
            End SyncLock
            r = New XParser(text)
            r.Root = r.ParseOr()
            If r.tokKind <> "e"c Then Throw New FormatException("xBase: unexpected '" & r.tok & "' in " & text)
            SyncLock Cache
                Cache(text) = r
            End SyncLock
            Return r
        End Function

        Private Sub NextTok()
            While p < s.Length AndAlso Char.IsWhiteSpace(s(p))
                p += 1
            End While
            If p >= s.Length Then tok = "" : tokKind = "e"c : Return
            Dim c = s(p)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim q = If(c = "["c, "]"c, c)
                Dim e = s.IndexOf(q, p + 1)
                If e < 0 Then Throw New FormatException("xBase: unterminated string in " & s)
                tok = s.Substring(p + 1, e - p - 1) : tokKind = "s"c : p = e + 1 : Return
            End If
            If c = "."c AndAlso p + 1 < s.Length AndAlso Char.IsLetter(s(p + 1)) Then
                Dim e = s.IndexOf("."c, p + 1)
                If e > 0 Then
                    tok = s.Substring(p, e - p + 1).ToUpperInvariant() : tokKind = "o"c : p = e + 1
                    If tok = ".T." OrElse tok = ".Y." Then tokKind = "b"c : tok = "T"
                    If tok = ".F." OrElse tok = ".N." Then tokKind = "b"c : tok = "F"
                    Return
                End If
            End If
            If Char.IsDigit(c) OrElse (c = "."c AndAlso p + 1 < s.Length AndAlso Char.IsDigit(s(p + 1))) Then
                Dim st = p
                While p < s.Length AndAlso (Char.IsDigit(s(p)) OrElse (s(p) = "."c AndAlso p + 1 < s.Length AndAlso Char.IsDigit(s(p + 1))))
                    p += 1
                End While
                tok = s.Substring(st, p - st) : tokKind = "n"c : Return
            End If
            If Char.IsLetter(c) OrElse c = "_"c Then
                Dim st = p
                While p < s.Length AndAlso (Char.IsLetterOrDigit(s(p)) OrElse s(p) = "_"c)
                    p += 1
                End While
                tok = s.Substring(st, p - st) : tokKind = "i"c : Return
            End If
            For Each two In {"->", "==", "<>", "<=", ">=", "!=", "**"}
                If String.CompareOrdinal(s, p, two, 0, 2) = 0 Then tok = two : tokKind = "o"c : p += 2 : Return
            Next
            tok = c.ToString() : tokKind = "o"c : p += 1
        End Sub

        Private Function Is1(ParamArray ops() As String) As Boolean
            Return tokKind = "o"c AndAlso Array.IndexOf(ops, tok) >= 0
        End Function

        Private Function Bin(op As String, a As XNode, b As XNode) As XNode
            Dim n As New XNode With {.Op = op}
            n.Kids.Add(a) : n.Kids.Add(b)
            Return n
        End Function

        Private Function ParseOr() As XNode
            Dim a = ParseAnd()
            While Is1(".OR.")
                NextTok() : a = Bin(".OR.", a, ParseAnd())
            End While
            Return a
        End Function

        Private Function ParseAnd() As XNode
            Dim a = ParseNot()
            While Is1(".AND.")
                NextTok() : a = Bin(".AND.", a, ParseNot())
            End While
            Return a
        End Function

        Private Function ParseNot() As XNode
            If Is1(".NOT.", "!") Then
                NextTok()
                Dim n As New XNode With {.Op = ".NOT."}
                n.Kids.Add(ParseNot())
                Return n
            End If
            Return ParseCmp()
        End Function

        Private Function ParseCmp() As XNode
            Dim a = ParseAdd()
            While Is1("=", "==", "<>", "#", "!=", "<", ">", "<=", ">=", "$")
                Dim op = tok
                If op = "#" OrElse op = "!=" Then op = "<>"
                NextTok() : a = Bin(op, a, ParseAdd())
            End While
            Return a
        End Function

        Private Function ParseAdd() As XNode
            Dim a = ParseMul()
            While Is1("+", "-")
                Dim op = tok
                NextTok() : a = Bin(op, a, ParseMul())
            End While
            Return a
        End Function

        Private Function ParseMul() As XNode
            Dim a = ParseUnary()
            While Is1("*", "/", "%")
                Dim op = tok
                NextTok() : a = Bin(op, a, ParseUnary())
            End While
            Return a
        End Function

        Private Function ParseUnary() As XNode
            If Is1("-") Then
                NextTok()
                Return Bin("-", New XNode With {.Op = "lit", .Value = 0.0R}, ParseUnary())
            End If
            If Is1("+") Then NextTok() : Return ParseUnary()
            Dim a = ParsePrimary()
            If Is1("^", "**") Then NextTok() : Return Bin("^", a, ParseUnary())
            Return a
        End Function

        Private Function ParsePrimary() As XNode
            Select Case tokKind
                Case "n"c
                    Dim n As New XNode With {.Op = "lit", .Value = Double.Parse(tok, CultureInfo.InvariantCulture)}
                    NextTok() : Return n
                Case "s"c
                    Dim n As New XNode With {.Op = "lit", .Value = tok}
                    NextTok() : Return n
                Case "b"c
                    Dim n As New XNode With {.Op = "lit", .Value = (tok = "T")}
                    NextTok() : Return n
                Case "i"c
                    Dim name = tok
                    NextTok()
                    If Is1("->") Then NextTok() : name = tok : NextTok() ' alias->field: the current table's field
                    If Is1("(") Then
                        NextTok()
                        Dim n As New XNode With {.Op = "fn", .Name = name.ToUpperInvariant()}
                        If Not Is1(")") Then
                            n.Kids.Add(ParseOr())
                            While Is1(",")
                                NextTok() : n.Kids.Add(ParseOr())
                            End While
                        End If
                        If Not Is1(")") Then Throw New FormatException("xBase: ')' expected in " & s)
                        NextTok()
                        Return n
                    End If
                    Fields.Add(name)
                    Return New XNode With {.Op = "fld", .Name = name}
                Case Else
                    If Is1("(") Then
                        NextTok()
                        Dim n = ParseOr()
                        If Not Is1(")") Then Throw New FormatException("xBase: ')' expected in " & s)
                        NextTok()
                        Return n
                    End If
            End Select
            Throw New FormatException("xBase: unexpected '" & tok & "' in " & s)
        End Function
    End Class

    ' Evaluation of a compiled expression against one record of a table.
    Friend Module XEval

        Public Function Eval(n As XNode, t As DbfTable, rec As Integer) As Object
            Select Case n.Op
                Case "lit" : Return n.Value
                Case "fld" : Return t.GetValue(rec, n.Name)
                Case "fn" : Return CallFn(n, t, rec)
                Case ".AND." : Return ToBool(Eval(n.Kids(0), t, rec)) AndAlso ToBool(Eval(n.Kids(1), t, rec))
                Case ".OR." : Return ToBool(Eval(n.Kids(0), t, rec)) OrElse ToBool(Eval(n.Kids(1), t, rec))
                Case ".NOT." : Return Not ToBool(Eval(n.Kids(0), t, rec))
            End Select
            Dim a = Eval(n.Kids(0), t, rec), b = Eval(n.Kids(1), t, rec)
            Select Case n.Op
                Case "=" : Return Cmp(a, b, False) = 0
                Case "==" : Return Cmp(a, b, True) = 0
                Case "<>" : Return Cmp(a, b, False) <> 0
                Case "<" : Return Cmp(a, b, True) < 0
                Case ">" : Return Cmp(a, b, True) > 0
                Case "<=" : Return Cmp(a, b, True) <= 0
                Case ">=" : Return Cmp(a, b, True) >= 0
                Case "$"
                    Dim x = ToStr(a)
                    Return x.Length > 0 AndAlso ToStr(b).Contains(x)
                Case "+"
                    If TypeOf a Is String Then Return CStr(a) & ToStr(b)
                    If TypeOf a Is Date Then Return AddDays(CDate(a), ToNum(b))
                    Return ToNum(a) + ToNum(b)
                Case "-"
                    If TypeOf a Is String Then
                        Dim x = CStr(a), y = ToStr(b), tr = x.TrimEnd(" "c)
                        Return tr & y & New String(" "c, x.Length - tr.Length)
                    End If
                    If TypeOf a Is Date AndAlso TypeOf b Is Date Then
                        If CDate(a) = Date.MinValue OrElse CDate(b) = Date.MinValue Then Return 0.0R
                        Return (CDate(a) - CDate(b)).TotalDays
                    End If
                    If TypeOf a Is Date Then Return AddDays(CDate(a), -ToNum(b))
                    Return ToNum(a) - ToNum(b)
                Case "*" : Return ToNum(a) * ToNum(b)
                Case "/" : Return If(ToNum(b) = 0, 0.0R, ToNum(a) / ToNum(b))
                Case "%" : Return If(ToNum(b) = 0, 0.0R, ToNum(a) Mod ToNum(b))
                Case "^" : Return Math.Pow(ToNum(a), ToNum(b))
            End Select
            Throw New FormatException("xBase: operator " & n.Op)
        End Function

        Private Function AddDays(d As Date, n As Double) As Date
            If d = Date.MinValue Then Return d
            Return d.AddDays(n)
        End Function

        Public Function ToBool(v As Object) As Boolean
            If TypeOf v Is Boolean Then Return CBool(v)
            If TypeOf v Is Double Then Return CDbl(v) <> 0
            Return False
        End Function

        Public Function ToNum(v As Object) As Double
            If TypeOf v Is Double Then Return CDbl(v)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is String Then Return Val(CStr(v))
            Return 0
        End Function

        Public Function ToStr(v As Object) As String
            If TypeOf v Is String Then Return CStr(v)
            If TypeOf v Is Date Then Return DtoS(CDate(v))
            If TypeOf v Is Double Then Return StrN(CDbl(v), 10, 0)
            If TypeOf v Is Boolean Then Return If(CBool(v), "T", "F")
            Return ""
        End Function

        ' xBase comparison; with exact False "=" is true when the left side starts with the right side.
        Public Function Cmp(a As Object, b As Object, exact As Boolean) As Integer
            If TypeOf a Is String OrElse TypeOf b Is String Then
                Dim x = ToStr(a), y = ToStr(b)
                If Not exact AndAlso Not ApolloAPI.ExactOn Then
                    If y.Length = 0 Then Return 0
                    If x.Length > y.Length Then x = x.Substring(0, y.Length)
                End If
                If x.Length < y.Length Then x = x.PadRight(y.Length)
                If y.Length < x.Length Then y = y.PadRight(x.Length)
                Return Math.Sign(String.CompareOrdinal(x, y))
            End If
            If TypeOf a Is Date OrElse TypeOf b Is Date Then
                Dim x = If(TypeOf a Is Date, CDate(a), Date.MinValue), y = If(TypeOf b Is Date, CDate(b), Date.MinValue)
                Return x.CompareTo(y)
            End If
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a).CompareTo(CBool(b))
            Return ToNum(a).CompareTo(ToNum(b))
        End Function

        Public Function DtoS(d As Date) As String
            If d = Date.MinValue Then Return Space(8)
            Return d.ToString("yyyyMMdd", CultureInfo.InvariantCulture)
        End Function

        Public Function StrN(v As Double, len As Integer, dec As Integer) As String
            Dim r = Math.Round(v, Math.Max(dec, 0), MidpointRounding.AwayFromZero).ToString("F" & Math.Max(dec, 0), CultureInfo.InvariantCulture)
            If r.Length > len Then Return New String("*"c, len)
            Return r.PadLeft(len)
        End Function

        Private Function Arg(n As XNode, i As Integer, t As DbfTable, rec As Integer) As Object
            If i >= n.Kids.Count Then Return Nothing
            Return Eval(n.Kids(i), t, rec)
        End Function

        Private Function CallFn(n As XNode, t As DbfTable, rec As Integer) As Object
            Dim a0 = Arg(n, 0, t, rec)
            Select Case n.Name
                Case "DTOS" : Return If(TypeOf a0 Is Date, DtoS(CDate(a0)), ToStr(a0))
                Case "DTOC" : Return ApolloAPI.FormatDate(If(TypeOf a0 Is Date, CDate(a0), Date.MinValue))
                Case "CTOD" : Return ApolloAPI.ParseDate(ToStr(a0))
                Case "DATE" : Return Date.Today
                Case "YEAR" : Return CDbl(If(TypeOf a0 Is Date AndAlso CDate(a0) <> Date.MinValue, CDate(a0).Year, 0))
                Case "MONTH" : Return CDbl(If(TypeOf a0 Is Date AndAlso CDate(a0) <> Date.MinValue, CDate(a0).Month, 0))
                Case "DAY" : Return CDbl(If(TypeOf a0 Is Date AndAlso CDate(a0) <> Date.MinValue, CDate(a0).Day, 0))
                Case "SUBSTR", "SUBS"
                    Dim x = ToStr(a0), st = CInt(ToNum(Arg(n, 1, t, rec))) - 1
                    If st < 0 Then st = 0
                    If st >= x.Length Then Return ""
                    Dim ln = If(n.Kids.Count > 2, CInt(ToNum(Arg(n, 2, t, rec))), x.Length - st)
                    Return x.Substring(st, Math.Max(0, Math.Min(ln, x.Length - st)))
                Case "LEFT"
                    Dim x = ToStr(a0), ln = Math.Max(0, CInt(ToNum(Arg(n, 1, t, rec))))
                    Return x.Substring(0, Math.Min(ln, x.Length))
                Case "RIGHT"
                    Dim x = ToStr(a0), ln = Math.Max(0, CInt(ToNum(Arg(n, 1, t, rec))))
                    Return x.Substring(x.Length - Math.Min(ln, x.Length))
                Case "STR"
                    Return StrN(ToNum(a0), If(n.Kids.Count > 1, CInt(ToNum(Arg(n, 1, t, rec))), 10), If(n.Kids.Count > 2, CInt(ToNum(Arg(n, 2, t, rec))), 0))
                Case "STRZERO"
                    Return StrN(ToNum(a0), If(n.Kids.Count > 1, CInt(ToNum(Arg(n, 1, t, rec))), 10), If(n.Kids.Count > 2, CInt(ToNum(Arg(n, 2, t, rec))), 0)).Replace(" "c, "0"c)
                Case "TRIM", "RTRIM" : Return ToStr(a0).TrimEnd(" "c)
                Case "LTRIM" : Return ToStr(a0).TrimStart(" "c)
                Case "ALLTRIM" : Return ToStr(a0).Trim(" "c)
                Case "LEN" : Return CDbl(ToStr(a0).Length)
                Case "AT" : Return CDbl(ToStr(Arg(n, 1, t, rec)).IndexOf(ToStr(a0), StringComparison.Ordinal) + 1)
                Case "SPACE" : Return Space(Math.Max(0, CInt(ToNum(a0))))
                Case "REPLICATE" : Return New StringBuilder().Insert(0, ToStr(a0), Math.Max(0, CInt(ToNum(Arg(n, 1, t, rec))))).ToString()
                Case "UPPER" : Return ToStr(a0).ToUpperInvariant()
                Case "LOWER" : Return ToStr(a0).ToLowerInvariant()
                Case "VAL" : Return Val(ToStr(a0).Trim())
                ' CHR returns the character whose Unicode code is the low byte of the number, but
                ' field text is decoded as code page 1252, so for codes 128 to 159 the result
                ' differs from the character that same byte reads as in a field; in xBase, CHR
                ' yields the byte itself and matches the field text.
                Case "CHR" : Return ChrW(CInt(ToNum(a0)) And &HFF).ToString()
                Case "ASC" : Dim x = ToStr(a0) : Return If(x.Length = 0, 0.0R, CDbl(AscW(x(0))))
                Case "INT" : Return Math.Truncate(ToNum(a0))
                Case "ABS" : Return Math.Abs(ToNum(a0))
                Case "ROUND" : Return Math.Round(ToNum(a0), CInt(ToNum(Arg(n, 1, t, rec))), MidpointRounding.AwayFromZero)
                Case "IIF" : Return If(ToBool(a0), Arg(n, 1, t, rec), Arg(n, 2, t, rec))
                Case "EMPTY"
                    If TypeOf a0 Is String Then Return CStr(a0).Trim().Length = 0
                    If TypeOf a0 Is Date Then Return CDate(a0) = Date.MinValue
                    Return Not ToBool(a0) AndAlso ToNum(a0) = 0
                Case "DELETED" : Return t IsNot Nothing AndAlso t.IsDeleted(rec)
                Case "RECNO" : Return CDbl(rec)
            End Select
            Throw New FormatException("xBase: unknown function " & n.Name)
        End Function
    End Module
End Namespace
