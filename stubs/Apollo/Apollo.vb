' Stand-in for the outside library Apollo (see README.md, Stand-ins): the xBase/DBF engine reached as
' Apollo.ApolloAPI.sx_* . A small real engine: FoxPro DBF tables (C, N, D, L, M + FPT memo), work areas,
' index tags kept in its own side file (ApolloTable.vb), xBase expressions (ApolloExpr.vb), seek, filters,
' queries, locate, copy/append. Paths are opened as given (stubs/winpath maps Windows paths); ".DBF" is
' added when a table name has no extension. Booleans are VB Booleans (True = -1); record locks always succeed.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace Apollo

    Friend Class WorkArea
        Public Id As Integer, AliasName As String, T As DbfTable
        Public Rec As Integer, EofF As Boolean, BofF As Boolean, FoundF As Boolean
        Public OrderName As String, Flip As Boolean, Filter As XParser

        Public Function Ord() As DbfTag
            If OrderName Is Nothing Then Return Nothing
            Dim i = T.FindTag(OrderName)
            Return If(i > 0, T.Tags(i - 1), Nothing)
        End Function

        ' The records in the current order as a sequence 0..Count-1.
        Public Function Count(tg As DbfTag) As Integer
            Return If(tg Is Nothing, T.RecCount, tg.Keys.Count)
        End Function

        Public Function ItemAt(tg As DbfTag, i As Integer) As Integer
            If tg Is Nothing Then Return i + 1
            Return tg.Keys(If(Flip, tg.Keys.Count - 1 - i, i)).Rec
        End Function

        ' Position of a record in the sequence; when it is not there, the position of the next one.
        Public Function PosOf(tg As DbfTag, r As Integer, ByRef exact As Boolean) As Integer
            If tg Is Nothing Then exact = True : Return r - 1
            Dim k As Object = Nothing
            If Not tg.RecKey.TryGetValue(r, k) Then k = tg.KeyOf(T, r)
            Dim p = tg.Find(New KeyEntry With {.Key = k, .Rec = r}, exact)
            If Not Flip Then Return p
            Return If(exact, tg.Keys.Count - 1 - p, tg.Keys.Count - p)
        End Function

        Public Function Visible(r As Integer) As Boolean
            If ApolloAPI.DeletedOn AndAlso T.IsDeleted(r) Then Return False
            If Filter IsNot Nothing AndAlso Not XEval.ToBool(DbfTag.SafeEval(Filter, T, r, False)) Then Return False
            Return True
        End Function

        Public Sub SetEof()
            Rec = T.RecCount + 1 : EofF = True
        End Sub

        Public Sub GoRec(r As Integer)
            Rec = r : EofF = False : BofF = False
        End Sub

        Public Sub GoTop()
            Dim tg = Ord(), n = Count(tg)
            BofF = False
            For i = 0 To n - 1
                Dim r = ItemAt(tg, i)
                If Visible(r) Then GoRec(r) : Return
            Next
            SetEof() : BofF = True
        End Sub

        Public Sub GoBottom()
            Dim tg = Ord(), n = Count(tg)
            For i = n - 1 To 0 Step -1
                Dim r = ItemAt(tg, i)
                If Visible(r) Then GoRec(r) : Return
            Next
            SetEof() : BofF = True
        End Sub

        Public Sub Skip(n As Integer)
            Dim tg = Ord(), cnt = Count(tg)
            If n = 0 Then Return
            Dim dirn = Math.Sign(n), i As Integer
            If EofF OrElse Rec < 1 OrElse Rec > T.RecCount Then
                If dirn > 0 Then SetEof() : Return
                i = cnt
            Else
                Dim ex As Boolean
                i = PosOf(tg, Rec, ex)
                If dirn > 0 AndAlso Not ex Then i -= 1
            End If
            BofF = False
            For k = 1 To Math.Abs(n)
                Do
                    i += dirn
                    If i >= cnt Then SetEof() : Return
                    If i < 0 Then GoTop() : BofF = True : Return
                Loop Until Visible(ItemAt(tg, i))
                GoRec(ItemAt(tg, i))
            Next
        End Sub

        Public Function Seek(v As Object) As Boolean
            Dim tg = Ord()
            FoundF = False
            If tg Is Nothing Then SetEof() : Return False
            Dim blankKey = tg.KeyOf(T, 0)
            Dim key As Object
            If TypeOf blankKey Is Double Then
                key = If(TypeOf v Is String, DbfTable.ParseNum(CStr(v)), CDbl(v))
            Else
                key = If(TypeOf v Is Date, XEval.DtoS(CDate(v)), If(v Is Nothing, "", CStr(v)))
            End If
            Dim exact = ApolloAPI.ExactOn AndAlso Not ApolloAPI.SoftSeekOn
            Dim sgn = If(tg.Desc Xor Flip, -1, 1), n = Count(tg)
            Dim lo = 0, hi = n
            While lo < hi
                Dim m = (lo + hi) \ 2
                If sgn * SeekCmp(tg.Keys(If(Flip, n - 1 - m, m)).Key, key, exact) < 0 Then lo = m + 1 Else hi = m
            End While
            For i = lo To n - 1
                Dim r = ItemAt(tg, i)
                If Not Visible(r) Then Continue For
                If SeekCmp(tg.Keys(If(Flip, n - 1 - i, i)).Key, key, exact) = 0 Then
                    GoRec(r) : FoundF = True : Return True
                End If
                If ApolloAPI.SoftSeekOn Then GoRec(r) : Return False
                Exit For
            Next
            SetEof()
            Return False
        End Function

        Private Shared Function SeekCmp(k As Object, v As Object, exact As Boolean) As Integer
            If TypeOf k Is Double Then Return CDbl(k).CompareTo(XEval.ToNum(v))
            Dim a = XEval.ToStr(k), b = XEval.ToStr(v)
            If exact Then
                b = b.TrimEnd(" "c) : a = a.TrimEnd(" "c)
            ElseIf a.Length > b.Length Then
                a = a.Substring(0, b.Length)
            Else
                b = b.Substring(0, a.Length)
            End If
            Return Math.Sign(String.CompareOrdinal(a, b))
        End Function

        ' Visible records in the current order, the current position left as it was.
        Public Function VisibleRecs() As List(Of Integer)
            Dim tg = Ord(), l As New List(Of Integer)
            For i = 0 To Count(tg) - 1
                Dim r = ItemAt(tg, i)
                If Visible(r) Then l.Add(r)
            Next
            Return l
        End Function
    End Class

    Public Class ApolloAPI
        Public Const SDEFOX As Short = 2
        Public Const OPEN_READWRITE As Short = 0
        Public Const OPEN_READONLY As Short = 1
        Public Const OPEN_EXCLUSIVE As Short = 2
        Public Const sxFalse As Short = 0

        Friend Shared ExactOn As Boolean, SoftSeekOn As Boolean, DeletedOn As Boolean
        Friend Shared Century As Boolean = True, DateFmt As Integer = 2
        Private Shared errLevel As Integer = 2, translate As Integer, turbo As Integer, gauge As Integer, commitLvl As Integer
        Private Shared ReadOnly areas As New SortedDictionary(Of Integer, WorkArea)
        Private Shared ReadOnly tables As New Dictionary(Of String, DbfTable)
        Private Shared ReadOnly closed As New Dictionary(Of String, DbfTable), closedStamp As New Dictionary(Of String, String)
        Private Shared cur As WorkArea
        Private Shared newFile As String, newAlias As String, newFields As List(Of DbfField)
        Private Shared ReadOnly noTag As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        ' ---- helpers ----
        Private Shared Function Bool(v As Object) As Boolean
            If v Is Nothing Then Return False
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim().ToUpperInvariant()
                Return s = "T" OrElse s = ".T." OrElse s = "TRUE" OrElse s = "S" OrElse s = "Y" OrElse (IsNumeric(s) AndAlso Val(s) <> 0)
            End If
            Try
                Return CBool(v)
            Catch ex As Exception
                Return False
            End Try
        End Function

        Private Shared Function Ext(file As String) As String
            Return DbfTable.Ext(file)
        End Function

        Private Shared Function WithExt(file As String, e As String) As String
            file = If(file, "").Trim()
            Return If(Ext(file) = "", file & e, file)
        End Function

        Private Shared Function BaseName(file As String) As String
            Dim n = file.Substring(Math.Max(file.LastIndexOf("\"c), file.LastIndexOf("/"c)) + 1)
            Dim e = Ext(n)
            Return n.Substring(0, n.Length - e.Length)
        End Function

        Private Shared Function KeyOf(file As String) As String
            Dim k = file.Replace("/"c, "\"c).ToUpperInvariant()
            While k.Contains("\\")
                k = k.Replace("\\", "\")
            End While
            Return k
        End Function

        Private Shared Function FreeId() As Integer
            Dim id = 1
            While areas.ContainsKey(id)
                id += 1
            End While
            Return id
        End Function

        Private Shared Function OpenArea(file As String, aliasName As String, readOnlyOpen As Boolean, id As Integer) As Integer
            Dim key = KeyOf(file), t As DbfTable = Nothing
            If Not tables.TryGetValue(key, t) Then
                If closed.TryGetValue(key, t) AndAlso Not (IO.File.Exists(file) AndAlso t.Stamp() = closedStamp(key)) Then t = Nothing
                closed.Remove(key)
                If t Is Nothing Then t = DbfTable.Open(file) Else t.OpenStream()
                tables(key) = t
            End If
            t.RefCount += 1
            If id = 0 OrElse areas.ContainsKey(id) Then id = FreeId()
            cur = New WorkArea With {.Id = id, .AliasName = aliasName, .T = t}
            areas(id) = cur
            cur.GoTop()
            Return id
        End Function

        Private Shared Sub CloseArea(a As WorkArea)
            areas.Remove(a.Id)
            a.T.RefCount -= 1
            If a.T.RefCount <= 0 Then
                a.T.CloseFiles()
                Dim k = KeyOf(a.T.FileName)
                If tables.ContainsKey(k) AndAlso tables(k) Is a.T Then
                    tables.Remove(k)
                    a.T.Tags.RemoveAll(Function(tg) tg.IndexFile IsNot Nothing)
                    Try
                        closedStamp(k) = a.T.Stamp() : closed(k) = a.T
                    Catch ex As Exception
                    End Try
                End If
            End If
            If cur Is a Then cur = Nothing
        End Sub

        ' A table outside the work areas (an append source); closed by the caller unless it is open in an area.
        Private Shared Function Detached(file As String, ByRef isShr As Boolean) As DbfTable
            Dim t As DbfTable = Nothing
            isShr = tables.TryGetValue(KeyOf(file), t)
            If isShr Then Return t
            Return DbfTable.Open(file)
        End Function

        Private Shared Function Fld(name As String) As DbfField
            If cur Is Nothing Then Return Nothing
            Return cur.T.Fld(name)
        End Function

        Private Shared Function OnRecord() As Boolean
            Return cur IsNot Nothing AndAlso Not cur.EofF AndAlso cur.Rec >= 1 AndAlso cur.Rec <= cur.T.RecCount
        End Function

        Private Shared Function RecOf() As Integer
            Return If(OnRecord(), cur.Rec, 0)
        End Function

        Private Shared Sub Put(name As String, v As Object)
            If Not OnRecord() Then Return
            Dim f = Fld(name)
            If f Is Nothing Then Return
            Try
                cur.T.SetValue(cur.Rec, f, If(TypeOf v Is DBNull, Nothing, v))
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: put " & name & ": " & ex.Message)
                Return
            End Try
            cur.T.WriteRec(cur.Rec)
            cur.T.Touch(cur.Rec, f.Name)
        End Sub

        Friend Shared Function ParseDate(s As String) As Date
            s = If(s, "").Trim()
            If s = "" Then Return Date.MinValue
            Dim tok = s.Split(" "c)(0)
            Dim p = tok.Split("/"c, "-"c, "."c)
            If p.Length = 3 AndAlso Array.TrueForAll(p, Function(x) x.Length > 0 AndAlso IsNumeric(x)) Then
                Dim a = CInt(p(0)), b = CInt(p(1)), c = CInt(p(2)), d, m, y As Integer
                Select Case If(p(0).Length = 4, 1, DateFmt)
                    Case 0 : m = a : d = b : y = c
                    Case 1 : y = a : m = b : d = c
                    Case Else : d = a : m = b : y = c
                End Select
                If y < 100 AndAlso If(DateFmt = 1, p(0), p(2)).Length <= 2 Then y += If(y < 50, 2000, 1900)
                Try
                    Return New Date(y, m, d)
                Catch ex As Exception
                    Return Date.MinValue
                End Try
            End If
            Dim r As Date
            If tok.Length = 8 AndAlso IsNumeric(tok) AndAlso Date.TryParseExact(tok, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, r) Then Return r
            If s.Any(Function(ch) Char.IsLetter(ch)) AndAlso Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, r) Then Return r.Date
            Return Date.MinValue
        End Function

        Friend Shared Function FormatDate(d As Date) As String
            Dim y = If(Century, "yyyy", "yy"), pat As String
            Select Case DateFmt
                Case 0 : pat = "MM/dd/" & y
                Case 1 : pat = y & ".MM.dd"
                Case 4 : pat = "dd.MM." & y
                Case 5 : pat = "dd-MM-" & y
                Case Else : pat = "dd/MM/" & y
            End Select
            If d = Date.MinValue Then Return BlankDate(pat)
            Return d.ToString(pat, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function BlankDate(pat As String) As String
            Dim sb As New StringBuilder()
            For Each ch In pat
                sb.Append(If(Char.IsLetter(ch), " "c, ch))
            Next
            Return sb.ToString()
        End Function

        ' ---- work areas ----
        Public Shared Function sx_Use(file As String, aliasName As String, mode As Integer, rdeType As Integer) As Short
            Try
                ' Only OPEN_READONLY is tested here, and OpenArea never reads the resulting flag,
                ' so read-only and exclusive opens behave like OPEN_READWRITE in this stub: writes
                ' go through and other opens of the same file share one table. The rdeType
                ' argument is ignored. The library honours the open mode it is given.
                Return CShort(OpenArea(WithExt(file, ".DBF"), aliasName, mode = OPEN_READONLY, 0))
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: sx_Use " & file & ": " & ex.Message)
                Return 0
            End Try
        End Function

        Public Shared Function sx_Select(area As Integer) As Short
            Dim prev = If(cur Is Nothing, 0, cur.Id)
            Dim a As WorkArea = Nothing
            cur = If(areas.TryGetValue(area, a), a, Nothing)
            Return CShort(prev)
        End Function

        Public Shared Function sx_Close() As Short
            If cur IsNot Nothing Then CloseArea(cur)
            Return 1
        End Function

        Public Shared Function sx_CloseAll() As Short
            For Each a In areas.Values.ToList()
                CloseArea(a)
            Next
            Return 1
        End Function

        Public Shared Function sx_OpenStatus(aliasName As String, Optional useInd As Object = Nothing, Optional rdeType As Object = Nothing) As Short
            For Each a In areas.Values
                If String.Equals(a.AliasName, aliasName, StringComparison.OrdinalIgnoreCase) Then Return 1
            Next
            Return 0
        End Function

        ' ---- navigation ----
        Public Shared Function sx_GoTop() As Short
            If cur IsNot Nothing Then cur.GoTop()
            Return 1
        End Function

        Public Shared Function sx_GoBottom() As Short
            If cur IsNot Nothing Then cur.GoBottom()
            Return 1
        End Function

        Public Shared Function sx_Go(rec As Integer) As Short
            If cur Is Nothing Then Return 0
            If rec >= 1 AndAlso rec <= cur.T.RecCount Then cur.GoRec(rec) Else cur.SetEof()
            Return 1
        End Function

        Public Shared Function sx_Skip(n As Integer) As Short
            If cur IsNot Nothing Then cur.Skip(n)
            Return 1
        End Function

        Public Shared Function sx_Eof() As Boolean
            Return cur Is Nothing OrElse cur.EofF
        End Function

        Public Shared Function sx_Bof() As Boolean
            Return cur Is Nothing OrElse cur.BofF
        End Function

        Public Shared Function sx_Found() As Boolean
            Return cur IsNot Nothing AndAlso cur.FoundF
        End Function

        Public Shared Function sx_RecNo() As Integer
            Return If(cur Is Nothing, 0, cur.Rec)
        End Function

        Public Shared Function sx_RecCount() As Integer
            Return If(cur Is Nothing, 0, cur.T.RecCount)
        End Function

        Public Shared Function sx_Count() As Integer
            Return If(cur Is Nothing, 0, cur.VisibleRecs().Count)
        End Function

        Public Shared Function sx_Seek(key As Object) As Boolean
            Return cur IsNot Nothing AndAlso cur.Seek(key)
        End Function

        Public Shared Function sx_Locate(expr As String, Optional direction As Integer = 0, Optional continueFrom As Integer = 0) As Integer
            If cur Is Nothing Then Return 0
            Dim x As XParser
            Try
                x = XParser.Compile(expr)
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: sx_Locate " & expr & ": " & ex.Message)
                Return 0
            End Try
            Dim recs = cur.VisibleRecs()
            If direction < 0 Then recs.Reverse()
            Dim start = 0
            If continueFrom <> 0 AndAlso OnRecord() Then start = recs.IndexOf(cur.Rec) + 1
            For i = start To recs.Count - 1
                If XEval.ToBool(DbfTag.SafeEval(x, cur.T, recs(i), False)) Then
                    cur.GoRec(recs(i)) : cur.FoundF = True
                    Return recs(i)
                End If
            Next
            cur.SetEof() : cur.FoundF = False
            Return 0
        End Function

        ' ---- settings ----
        Public Shared Function sx_SetDeleted(onOff As Object) As Boolean
            Dim p = DeletedOn : DeletedOn = Bool(onOff) : Return p
        End Function

        Public Shared Function sx_SetSoftSeek(onOff As Object) As Boolean
            Dim p = SoftSeekOn : SoftSeekOn = Bool(onOff) : Return p
        End Function

        Public Shared Function sx_SetExact(onOff As Object) As Boolean
            Dim p = ExactOn : ExactOn = Bool(onOff) : Return p
        End Function

        Public Shared Function sx_SetCentury(onOff As Object) As Boolean
            Dim p = Century : Century = Bool(onOff) : Return p
        End Function

        Public Shared Function sx_SetDateFormat(fmt As Integer) As Short
            Dim p = DateFmt : DateFmt = fmt : Return CShort(p)
        End Function

        ''' <summary>
        ''' This setter and the four after it (turbo read, gauge hook, error level, commit level)
        ''' only store the new value and hand back the old one. Nothing in this stub reads
        ''' translate, turbo, gauge, errLevel or commitLvl, so calling them changes no behaviour
        ''' here. In the library these settings take effect.
        ''' </summary>
        Public Shared Function sx_SetTranslate(onOff As Integer) As Short
            Dim p = translate : translate = onOff : Return CShort(p)
        End Function

        Public Shared Function sx_SetTurboRead(onOff As Object) As Short
            Dim p = turbo : turbo = If(Bool(onOff), 1, 0) : Return CShort(p)
        End Function

        Public Shared Function sx_SetGaugeHook(hwnd As Integer) As Short
            Dim p = gauge : gauge = hwnd : Return CShort(If(p = 0, 0, 1))
        End Function

        Public Shared Function sx_ErrorLevel(level As Integer) As Short
            Dim p = errLevel : errLevel = level : Return CShort(p)
        End Function

        Public Shared Function sx_CommitLevel(level As Integer) As Short
            Dim p = commitLvl : commitLvl = level : Return CShort(p)
        End Function

        ' ---- indexes ----
        Public Shared Function sx_TagArea(tagName As String) As Short
            If cur Is Nothing Then Return 0
            Dim i = cur.T.FindTag(tagName)
            If i = 0 AndAlso noTag.Add(cur.T.FileName & ":" & tagName) Then Console.Error.WriteLine("Apollo: no tag " & tagName & " on " & cur.T.FileName)
            Return CShort(i)
        End Function

        Public Shared Function sx_SetOrder(order As Integer) As Short
            If cur Is Nothing Then Return 0
            Dim prev = If(cur.OrderName Is Nothing, 0, cur.T.FindTag(cur.OrderName))
            cur.OrderName = If(order >= 1 AndAlso order <= cur.T.Tags.Count, cur.T.Tags(order - 1).Name, Nothing)
            cur.Flip = False
            Return CShort(prev)
        End Function

        Public Shared Function sx_IndexTag(file As String, tagName As String, expr As String, Optional opt As Object = 0, Optional descend As Object = 0, Optional condition As String = "") As Short
            If cur Is Nothing Then Return 0
            Dim ix As String = Nothing
            If Not String.IsNullOrEmpty(Trim(file)) AndAlso Not String.Equals(BaseName(file), BaseName(cur.T.FileName), StringComparison.OrdinalIgnoreCase) Then ix = WithExt(file, ".CDX")
            Try
                cur.T.AddTag(tagName, expr, condition, Bool(descend), Bool(opt), ix, True)
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: sx_IndexTag " & tagName & " " & expr & ": " & ex.Message)
                Return 0
            End Try
            cur.OrderName = tagName.Trim() : cur.Flip = False
            cur.GoTop()
            Return CShort(cur.T.FindTag(tagName))
        End Function

        Public Shared Function sx_IndexOpen(file As String) As Short
            If cur Is Nothing Then Return 0
            Dim ix = WithExt(file, ".CDX")
            cur.T.LoadTags(ix, ix)
            Return CShort(cur.T.Tags.Count)
        End Function

        Public Shared Function sx_CloseIndexes() As Short
            If cur Is Nothing Then Return 0
            cur.T.Tags.RemoveAll(Function(tg) tg.IndexFile IsNot Nothing)
            cur.OrderName = Nothing
            Return 1
        End Function

        Public Shared Function sx_Reindex() As Short
            If cur Is Nothing Then Return 0
            cur.T.RebuildTags()
            cur.GoTop()
            Return 1
        End Function

        Public Shared Function sx_IndexFlip() As Short
            If cur IsNot Nothing Then cur.Flip = Not cur.Flip
            Return 1
        End Function

        ' ---- filters and queries ----
        Public Shared Function sx_SetFilter(expr As String) As Short
            If cur Is Nothing Then Return 0
            Try
                cur.Filter = If(Trim(expr) = "", Nothing, XParser.Compile(expr))
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: sx_SetFilter " & expr & ": " & ex.Message)
                Return 0
            End Try
            Return 1
        End Function

        Public Shared Function sx_Query(expr As String) As Integer
            If cur Is Nothing Then Return 0
            Try
                cur.Filter = If(Trim(expr) = "", Nothing, XParser.Compile(expr))
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: sx_Query " & expr & ": " & ex.Message)
                Return 0
            End Try
            cur.GoTop()
            Return If(cur.Filter Is Nothing, 0, cur.VisibleRecs().Count)
        End Function

        Public Shared Function sx_QueryRecCount() As Integer
            Return If(cur Is Nothing, 0, cur.VisibleRecs().Count)
        End Function

        ' 3 = a valid logical expression; 0 = invalid.
        Public Shared Function sx_EvalTest(expr As String) As Short
            If cur Is Nothing Then Return 0
            Try
                Dim v = XEval.Eval(XParser.Compile(expr).Root, cur.T, cur.Rec)
                Return CShort(If(TypeOf v Is Boolean, 3, 1))
            Catch ex As Exception
                Return 0
            End Try
        End Function

        ' ---- reading fields ----
        Public Shared Function sx_GetString(field As String) As String
            Dim f = Fld(field)
            If f Is Nothing Then Return ""
            If f.Type = "M"c Then Return CStr(cur.T.Value(RecOf(), f))
            Return cur.T.Raw(RecOf(), f)
        End Function

        Public Shared Function sx_GetDouble(field As String) As Double
            Dim f = Fld(field)
            If f Is Nothing OrElse f.Type = "D"c OrElse f.Type = "L"c OrElse f.Type = "M"c Then Return 0
            Return DbfTable.ParseNum(cur.T.Raw(RecOf(), f))
        End Function

        Public Shared Function sx_GetInteger(field As String) As Integer
            Dim v = Math.Truncate(sx_GetDouble(field))
            Return CInt(Math.Max(Integer.MinValue, Math.Min(Integer.MaxValue, v)))
        End Function

        Public Shared Function sx_GetLogical(field As String) As Boolean
            Dim f = Fld(field)
            If f Is Nothing Then Return False
            Return "TtYyS".IndexOf(cur.T.Raw(RecOf(), f)(0)) >= 0
        End Function

        Public Shared Function sx_GetMemo(field As String, Optional lineWidth As Integer = 0) As String
            Dim f = Fld(field)
            If f Is Nothing Then Return ""
            Return XEval.ToStr(cur.T.Value(RecOf(), f))
        End Function

        Public Shared Function sx_GetDateString(field As String) As String
            Dim f = Fld(field)
            Dim v = If(f Is Nothing OrElse f.Type <> "D"c, Date.MinValue, CDate(cur.T.Value(RecOf(), f)))
            Return FormatDate(v)
        End Function

        ' ---- writing fields ----
        Public Shared Function sx_PutString(field As String, value As Object) As Short
            Put(field, If(value Is Nothing, "", value))
            Return 1
        End Function

        Public Shared Function sx_PutDouble(field As String, value As Double) As Short
            Put(field, value)
            Return 1
        End Function

        Public Shared Function sx_PutInteger(field As String, value As Integer) As Short
            Put(field, CDbl(value))
            Return 1
        End Function

        Public Shared Function sx_PutLogical(field As String, value As Object) As Short
            Put(field, Bool(value))
            Return 1
        End Function

        Public Shared Function sx_PutDateString(field As String, value As Object) As Short
            Put(field, If(TypeOf value Is Date, value, ParseDate(If(value Is Nothing, "", CStr(value)))))
            Return 1
        End Function

        Public Shared Function sx_PutMemo(field As String, value As String) As Short
            Put(field, If(value, ""))
            Return 1
        End Function

        ' ---- records ----
        Public Shared Function sx_AppendBlank() As Short
            If cur Is Nothing Then Return 0
            cur.GoRec(cur.T.AppendBlank())
            Return 1
        End Function

        Public Shared Function sx_Delete() As Short
            If Not OnRecord() Then Return 0
            cur.T.Recs(cur.Rec - 1)(0) = 42
            cur.T.WriteRec(cur.Rec)
            Return 1
        End Function

        Public Shared Function sx_Pack() As Short
            If cur Is Nothing Then Return 0
            cur.T.Recs.RemoveAll(Function(r) r(0) = 42)
            cur.T.Rewrite() : cur.T.RebuildTags() : cur.GoTop()
            Return 1
        End Function

        Public Shared Function sx_Zap() As Short
            If cur Is Nothing Then Return 0
            cur.T.Recs.Clear()
            cur.T.Rewrite() : cur.T.RebuildTags() : cur.GoTop()
            Return 1
        End Function

        Public Shared Function sx_Commit() As Short
            If cur IsNot Nothing Then cur.T.Flush()
            Return 1
        End Function

        Public Shared Function sx_Rlock(rec As Integer) As Boolean
            Return True
        End Function

        Public Shared Function sx_Unlock(rec As Integer) As Short
            Return 1
        End Function

        ' ---- structure ----
        Public Shared Function sx_FieldCount() As Short
            Return CShort(If(cur Is Nothing, 0, cur.T.Fields.Count))
        End Function

        Public Shared Function sx_FieldName(n As Integer) As String
            If cur Is Nothing OrElse n < 1 OrElse n > cur.T.Fields.Count Then Return ""
            Return cur.T.Fields(n - 1).Name
        End Function

        Public Shared Function sx_FieldType(field As String) As String
            Dim f = Fld(field)
            Return If(f Is Nothing, "", f.Type.ToString())
        End Function

        Public Shared Function sx_FieldWidth(field As String) As Short
            Dim f = Fld(field)
            Return CShort(If(f Is Nothing, 0, f.Width))
        End Function

        Public Shared Function sx_FieldDecimals(field As String) As Short
            Dim f = Fld(field)
            Return CShort(If(f Is Nothing, 0, f.Dec))
        End Function

        ' ---- creating and copying ----
        Public Shared Function sx_CreateNew(file As String, aliasName As String, rdeType As Integer, maxFields As Integer) As Short
            newFile = WithExt(file, ".DBF") : newAlias = aliasName : newFields = New List(Of DbfField)
            Return CShort(FreeId())
        End Function

        Public Shared Function sx_CreateField(name As String, type As String, width As Integer, Optional decimals As Integer = 0) As Short
            If newFields Is Nothing Then Return 0
            Dim ty = Char.ToUpperInvariant((If(type, "C") & "C")(0))
            Select Case ty
                Case "D"c : width = 8
                Case "L"c : width = 1
                Case "M"c : width = 10
            End Select
            newFields.Add(New DbfField With {.Name = Trim(name).ToUpperInvariant(), .Type = ty, .Width = width, .Dec = If(ty = "N"c OrElse ty = "F"c, decimals, 0)})
            Return 1
        End Function

        Public Shared Function sx_CreateExec() As Short
            If newFields Is Nothing Then Return 0
            Dim file = newFile, flds = newFields
            newFields = Nothing
            Try
                Dim open As DbfTable = Nothing
                If tables.TryGetValue(KeyOf(file), open) Then
                    For Each a In areas.Values.Where(Function(x) x.T Is open).ToList()
                        CloseArea(a)
                    Next
                End If
                DbfTable.Create(file, flds)
                Return CShort(OpenArea(file, newAlias, False, 0))
            Catch ex As Exception
                Console.Error.WriteLine("Apollo: sx_CreateExec " & file & ": " & ex.Message)
                Return 0
            End Try
        End Function

        Private Shared Function CopyFields() As List(Of DbfField)
            Return cur.T.Fields.ConvertAll(Function(f) New DbfField With {.Name = f.Name, .Type = f.Type, .Width = f.Width, .Dec = f.Dec})
        End Function

        Public Shared Function sx_CopyStructure(file As String, Optional aliasName As String = "") As Short
            If cur Is Nothing Then Return 0
            DbfTable.Create(WithExt(file, ".DBF"), CopyFields())
            Return 1
        End Function

        Public Shared Function sx_CopyStructureExtended(file As String) As Short
            If cur Is Nothing Then Return 0
            Dim w = Math.Max(10, cur.T.Fields.Max(Function(f) f.Name.Length))
            Dim flds As New List(Of DbfField) From {
                New DbfField With {.Name = "FIELD_NAME", .Type = "C"c, .Width = w},
                New DbfField With {.Name = "FIELD_TYPE", .Type = "C"c, .Width = 1},
                New DbfField With {.Name = "FIELD_LEN", .Type = "N"c, .Width = 3},
                New DbfField With {.Name = "FIELD_DEC", .Type = "N"c, .Width = 3}}
            file = WithExt(file, ".DBF")
            DbfTable.Create(file, flds)
            Dim t = DbfTable.Open(file)
            For Each f In cur.T.Fields
                Dim r = t.AppendBlank()
                t.SetValue(r, t.Fields(0), f.Name) : t.SetValue(r, t.Fields(1), f.Type.ToString())
                t.SetValue(r, t.Fields(2), CDbl(f.Width)) : t.SetValue(r, t.Fields(3), CDbl(f.Dec))
                t.WriteRec(r)
            Next
            t.CloseFiles()
            Return 1
        End Function

        ' Copies the visible records, in the current order, into a new table.
        Public Shared Function sx_CopyFile(file As String) As Short
            If cur Is Nothing Then Return 0
            file = WithExt(file, ".DBF")
            DbfTable.Create(file, CopyFields())
            Dim t = DbfTable.Open(file)
            For Each src In cur.VisibleRecs()
                Dim r = t.AppendBlank()
                For i = 0 To t.Fields.Count - 1
                    t.SetValue(r, t.Fields(i), cur.T.Value(src, cur.T.Fields(i)))
                Next
                t.WriteRec(r)
            Next
            t.CloseFiles()
            Return 1
        End Function

        ' Writes the visible records as fixed-width text (type 22 = SDF).
        Public Shared Function sx_CopyFileText(file As String, fileType As Integer) As Short
            If cur Is Nothing Then Return 0
            Dim sb As New StringBuilder()
            For Each r In cur.VisibleRecs()
                For Each f In cur.T.Fields
                    If f.Type <> "M"c Then sb.Append(cur.T.Raw(r, f))
                Next
                sb.Append(vbCrLf)
            Next
            IO.File.WriteAllBytes(file, DbfTable.Enc.GetBytes(sb.ToString()))
            Return 0
        End Function

        ' Appends the records of another table, field by field with the same names.
        Public Shared Function sx_AppendFrom(file As String, rdeType As Integer, Optional scope As Object = Nothing) As Short
            If cur Is Nothing Then Return 0
            Dim isShared As Boolean
            Dim src = Detached(WithExt(file, ".DBF"), isShared)
            Dim t = cur.T
            For s = 1 To src.RecCount
                If DeletedOn AndAlso src.IsDeleted(s) Then Continue For
                Dim r = t.AppendBlank()
                For Each f In t.Fields
                    Dim g As DbfField = Nothing
                    If src.Map.TryGetValue(f.Name, g) Then t.SetValue(r, f, src.Value(s, g))
                Next
                t.WriteRec(r) : t.Touch(r, Nothing)
            Next
            t.WriteCount()
            If Not isShared Then src.CloseFiles()
            cur.GoBottom()
            Return 1
        End Function
    End Class
End Namespace
