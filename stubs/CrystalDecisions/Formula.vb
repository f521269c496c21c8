' Stand-in helper for Crystal Reports' record selection: evaluates the selection formulas the program
' passes ({TABLE.FIELD}='x' and ..., or xBase style FIELD = 'x' .AND. ...) against one data row.
Imports System.Data
Imports System.Globalization
Imports System.Text.RegularExpressions

Friend Class Formula
    Private ReadOnly tok As New List(Of String)
    Private p As Integer, row As DataRow, tableName As String

    Sub New(text As String)
        For Each m As Match In Regex.Matches(text, "\{[^}]*\}|'(?:[^']|'')*'|""[^""]*""|\.(and|or|not)\.|\d+(\.\d+)?|[A-Za-z_][A-Za-z0-9_]*|<>|<=|>=|!=|[-+*/=<>(),#]", RegexOptions.IgnoreCase)
            tok.Add(m.Value)
        Next
    End Sub

    ' True when every field the formula names belongs to this table, so the formula can be applied to it.
    Function AppliesTo(t As DataTable) As Boolean
        Dim any = False
        For i = 0 To tok.Count - 1
            Dim s = tok(i)
            If s.StartsWith("{") Then
                Dim parts = s.Trim("{"c, "}"c).Split("."c)
                If parts.Length = 2 AndAlso Not String.Equals(parts(0), t.TableName, StringComparison.OrdinalIgnoreCase) Then Return False
                If Not t.Columns.Contains(parts(parts.Length - 1)) Then Return False
                any = True
            ElseIf Char.IsLetter(s(0)) AndAlso Not IsWord(s) AndAlso Not (i + 1 < tok.Count AndAlso tok(i + 1) = "(") Then
                If Not t.Columns.Contains(s) Then Return False
                any = True
            End If
        Next
        Return any
    End Function

    Private Shared Function IsWord(s As String) As Boolean
        Return Array.IndexOf({"and", "or", "not", "true", "false"}, s.ToLowerInvariant()) >= 0
    End Function

    Function Matches(r As DataRow) As Boolean
        row = r : p = 0
        Return Truth(OrExpr())
    End Function

    Private Function Peek() As String
        Return If(p < tok.Count, tok(p).ToLowerInvariant().Trim("."c), "")
    End Function

    Private Shared Function Truth(v As Object) As Boolean
        If TypeOf v Is Boolean Then Return CBool(v)
        If TypeOf v Is Double Then Return CDbl(v) <> 0
        Return v IsNot Nothing AndAlso CStr(v) <> ""
    End Function

    Private Function OrExpr() As Object
        Dim v = AndExpr()
        While Peek() = "or" : p += 1 : Dim w = AndExpr() : v = Truth(v) Or Truth(w) : End While
        Return v
    End Function

    Private Function AndExpr() As Object
        Dim v = NotExpr()
        While Peek() = "and" : p += 1 : Dim w = NotExpr() : v = Truth(v) And Truth(w) : End While
        Return v
    End Function

    Private Function NotExpr() As Object
        If Peek() = "not" Then p += 1 : Return Not Truth(NotExpr())
        Dim v = Sum()
        Dim op = Peek()
        ' Only these comparison operators are known. Crystal's in, like and startswith are not,
        ' and # is taken as the xBase not-equal rather than as Crystal's delimiter of date-time
        ' literals.
        If Array.IndexOf({"=", "<>", "!=", "#", "<", ">", "<=", ">="}, op) < 0 Then Return v
        p += 1
        Dim w = Sum(), c As Integer
        If TypeOf v Is String OrElse TypeOf w Is String Then
            c = String.Compare(CStr(If(v, "")).TrimEnd(), CStr(If(w, "")).TrimEnd(), StringComparison.Ordinal)
        ElseIf TypeOf v Is Date OrElse TypeOf w Is Date Then
            c = Date.Compare(If(TypeOf v Is Date, CDate(v), Date.MinValue), If(TypeOf w Is Date, CDate(w), Date.MinValue))
        Else
            c = CDbl(If(v, 0.0)).CompareTo(CDbl(If(w, 0.0)))
        End If
        Select Case op
            Case "=" : Return c = 0
            Case "<", ">" : Return If(op = "<", c < 0, c > 0)
            Case "<=" : Return c <= 0
            Case ">=" : Return c >= 0
            Case Else : Return c <> 0
        End Select
    End Function

    Private Function Sum() As Object
        Dim v = Product()
        While Peek() = "+" OrElse Peek() = "-"
            Dim op = Peek() : p += 1 : Dim w = Product()
            If TypeOf v Is String Then v = CStr(v) & CStr(w) Else v = If(op = "+", CDbl(v) + CDbl(w), CDbl(v) - CDbl(w))
        End While
        Return v
    End Function

    Private Function Product() As Object
        Dim v = Atom()
        While Peek() = "*" OrElse Peek() = "/"
            Dim op = Peek() : p += 1 : Dim w = Atom()
            v = If(op = "*", CDbl(v) * CDbl(w), CDbl(v) / CDbl(w))
        End While
        Return v
    End Function

    Private Function Atom() As Object
        Dim s = tok(p) : p += 1
        If s = "(" Then Dim v = OrExpr() : p += 1 : Return v
        If s = "-" Then Return -CDbl(Atom())
        If s.StartsWith("'") OrElse s.StartsWith("""") Then Return s.Substring(1, s.Length - 2).Replace("''", "'")
        If Char.IsDigit(s(0)) Then Return Double.Parse(s, CultureInfo.InvariantCulture)
        Dim name = s.Trim("{"c, "}"c)
        If Peek() = "(" Then
            p += 1
            Dim args As New List(Of Object)
            While Peek() <> ")" AndAlso p < tok.Count
                args.Add(OrExpr())
                If Peek() = "," Then p += 1
            End While
            p += 1
            Return Call_(name.ToLowerInvariant(), args)
        End If
        Select Case name.ToLowerInvariant()
            Case "true" : Return True
            Case "false" : Return False
        End Select
        Dim col = name.Split("."c).Last()
        If row.Table.Columns.Contains(col) Then
            Dim v = row(col)
            Return If(IsDBNull(v), If(row.Table.Columns(col).DataType Is GetType(Date), CObj(Date.MinValue), ""), v)
        End If
        Return ""
    End Function

    Private Shared Function Call_(f As String, a As List(Of Object)) As Object
        Select Case f
            Case "mid", "substr"
                Dim s = CStr(a(0)), st = CInt(a(1)) - 1
                If st >= s.Length Then Return ""
                Return If(a.Count > 2, s.Substring(st, Math.Min(CInt(a(2)), s.Length - st)), s.Substring(st))
            Case "left" : Return Left(CStr(a(0)), CInt(a(1)))
            Case "right" : Return Right(CStr(a(0)), CInt(a(1)))
            Case "trim", "alltrim" : Return CStr(a(0)).Trim()
            Case "rtrim" : Return CStr(a(0)).TrimEnd()
            Case "upper", "uppercase" : Return CStr(a(0)).ToUpperInvariant()
            Case "len", "length" : Return CDbl(CStr(a(0)).Length)
            Case "val", "tonumber" : Return Val(CStr(a(0)))
            Case "dtos" : Return CDate(a(0)).ToString("yyyyMMdd")
            Case "date", "today", "currentdate"
                If a.Count = 3 Then Return New Date(CInt(a(0)), CInt(a(1)), CInt(a(2)))
                Return Date.Today
        End Select
        ' Only the functions listed above are known, and any other name throws
        ' NotSupportedException, whereas Crystal's formula language offers many more functions.
        Throw New NotSupportedException("Função de fórmula não suportada: " & f)
    End Function
End Class
