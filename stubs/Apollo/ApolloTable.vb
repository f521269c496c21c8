' Stand-in for the Apollo xBase/DBF engine: one open DBF table (FoxPro header, C/N/D/L/M fields, FPT memo),
' shared by every work area that opens the same file, with its index tags (see Apollo.vb).
' Side files beside the table: <name>.LFN (field names longer than 10 characters, one per line) and
' <name>.CDX (this stand-in's own tag list: name, key, FOR condition, descending, unique; keys are built on open).
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace Apollo

    Friend Class DbfField
        Public Name As String, Type As Char, Width As Integer, Dec As Integer, Offset As Integer
    End Class

    Friend Structure KeyEntry
        Public Key As Object, Rec As Integer
    End Structure

    Friend Class DbfTag
        Public Name As String, Expr As String, ForExpr As String, Desc As Boolean, Unique As Boolean
        Public IndexFile As String            ' Nothing = the table's own (structural) index
        Public KeyX As XParser, ForX As XParser
        Public Keys As New List(Of KeyEntry)
        Public RecKey As New Dictionary(Of Integer, Object)

        Public Function CompareEntry(a As KeyEntry, b As KeyEntry) As Integer
            Dim c = CompareKey(a.Key, b.Key)
            If c = 0 Then c = a.Rec.CompareTo(b.Rec)
            Return If(Desc, -c, c)
        End Function

        Public Shared Function CompareKey(a As Object, b As Object) As Integer
            If TypeOf a Is Double AndAlso TypeOf b Is Double Then Return CDbl(a).CompareTo(CDbl(b))
            Return Math.Sign(String.CompareOrdinal(XEval.ToStr(a), XEval.ToStr(b)))
        End Function

        ' Index of the entry, or of the first entry after it when absent (exact = False).
        Public Function Find(e As KeyEntry, ByRef exact As Boolean) As Integer
            Dim lo = 0, hi = Keys.Count
            While lo < hi
                Dim m = (lo + hi) \ 2
                If CompareEntry(Keys(m), e) < 0 Then lo = m + 1 Else hi = m
            End While
            exact = lo < Keys.Count AndAlso Keys(lo).Rec = e.Rec AndAlso CompareKey(Keys(lo).Key, e.Key) = 0
            Return lo
        End Function

        Public Sub Remove(rec As Integer)
            Dim k As Object = Nothing
            If Not RecKey.TryGetValue(rec, k) Then Return
            Dim ex As Boolean
            Dim i = Find(New KeyEntry With {.Key = k, .Rec = rec}, ex)
            If ex Then Keys.RemoveAt(i)
            RecKey.Remove(rec)
        End Sub

        ''' <summary>
        ''' Neither Add nor Build drops a record whose key is already in the tag, so a tag flagged
        ''' Unique here still holds every record; an xBase unique index keeps only the first record
        ''' for each key value.
        ''' </summary>
        Public Sub Add(t As DbfTable, rec As Integer)
            If ForX IsNot Nothing AndAlso Not XEval.ToBool(SafeEval(ForX, t, rec, False)) Then Return
            Dim e As New KeyEntry With {.Key = KeyOf(t, rec), .Rec = rec}
            Dim ex As Boolean
            Keys.Insert(Find(e, ex), e)
            RecKey(rec) = e.Key
        End Sub

        Public Function KeyOf(t As DbfTable, rec As Integer) As Object
            Dim k = SafeEval(KeyX, t, rec, "")
            If TypeOf k Is Date Then Return XEval.DtoS(CDate(k))
            If TypeOf k Is Boolean Then Return If(CBool(k), "T", "F")
            Return k
        End Function

        Public Shared Function SafeEval(x As XParser, t As DbfTable, rec As Integer, dflt As Object) As Object
            Try
                Return XEval.Eval(x.Root, t, rec)
            Catch ex As Exception
                Return dflt
            End Try
        End Function

        Public Sub Build(t As DbfTable)
            Keys.Clear() : RecKey.Clear()
            For r = 1 To t.RecCount
                If ForX IsNot Nothing AndAlso Not XEval.ToBool(SafeEval(ForX, t, r, False)) Then Continue For
                Dim e As New KeyEntry With {.Key = KeyOf(t, r), .Rec = r}
                Keys.Add(e) : RecKey(r) = e.Key
            Next
            Keys.Sort(AddressOf CompareEntry)
        End Sub

        Public Function Uses(field As String) As Boolean
            Return KeyX.Fields.Contains(field) OrElse (ForX IsNot Nothing AndAlso ForX.Fields.Contains(field))
        End Function
    End Class

    Friend Class DbfTable
        Public Shared Enc As Encoding = GetEnc()
        Public FileName As String, Fields As New List(Of DbfField)
        Public Map As New Dictionary(Of String, DbfField)(StringComparer.OrdinalIgnoreCase)
        Public Recs As New List(Of Byte())
        Public HeaderLen As Integer, RecLen As Integer, Blank As Byte()
        Public Tags As New List(Of DbfTag)
        Public RefCount As Integer
        Private fs As FileStream, memo As FileStream
        Private ReadOnly missing As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Private Shared Function GetEnc() As Encoding
            Try
                Return Encoding.GetEncoding(1252)
            Catch ex As Exception
                Return Encoding.GetEncoding(28591)
            End Try
        End Function

        Public ReadOnly Property RecCount As Integer
            Get
                Return Recs.Count
            End Get
        End Property

        Public Shared Function Ext(file As String) As String
            Dim n = file.Substring(Math.Max(file.LastIndexOf("\"c), file.LastIndexOf("/"c)) + 1)
            Dim d = n.LastIndexOf("."c)
            Return If(d < 0, "", n.Substring(d))
        End Function

        Public Shared Function BasePath(file As String) As String
            Return file.Substring(0, file.Length - Ext(file).Length)
        End Function

        ' Opened read/write whenever the file allows it: the program also writes through read-only opens.
        Public Sub OpenStream()
            Try
                fs = New FileStream(FileName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite Or FileShare.Delete)
            Catch ex As UnauthorizedAccessException
                fs = New FileStream(FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete)
            End Try
        End Sub

        ' What a closed table is kept by: unchanged files let a later open reuse the records and keys in memory.
        Public Function Stamp() As String
            Dim ix = IndexPath(FileName)
            Return New FileInfo(FileName).Length & "|" & IO.File.GetLastWriteTimeUtc(FileName).Ticks & "|" &
                If(IO.File.Exists(ix), IO.File.GetLastWriteTimeUtc(ix).Ticks, 0)
        End Function

        Public Shared Function IndexPath(file As String) As String
            Return BasePath(file) & ".CDX"
        End Function

        ' ---- files ----
        Public Shared Function Open(file As String) As DbfTable
            Dim t As New DbfTable With {.FileName = file}
            t.OpenStream()
            Try
                t.Load()
            Catch
                t.CloseFiles()
                Throw
            End Try
            Return t
        End Function

        Private Sub Load()
            Dim h(31) As Byte
            fs.Read(h, 0, 32)
            Dim n = BitConverter.ToInt32(h, 4)
            HeaderLen = BitConverter.ToUInt16(h, 8) : RecLen = BitConverter.ToUInt16(h, 10)
            Dim fd(31) As Byte, off = 1
            While fs.Position + 32 <= HeaderLen
                If fs.Read(fd, 0, 1) < 1 OrElse fd(0) = &HD Then Exit While
                fs.Read(fd, 1, 31)
                Dim nm = Enc.GetString(fd, 0, 11)
                Dim z = nm.IndexOf(ChrW(0)) : If z >= 0 Then nm = nm.Substring(0, z)
                Dim f As New DbfField With {.Name = nm.Trim(), .Type = Char.ToUpperInvariant(ChrW(fd(11))), .Width = fd(16), .Dec = fd(17), .Offset = off}
                If f.Type = "C"c Then f.Width += f.Dec * 256 : f.Dec = 0
                Fields.Add(f) : off += f.Width
            End While
            If RecLen = 0 Then RecLen = off
            Dim lfn = BasePath(FileName) & ".LFN"
            If IO.File.Exists(lfn) Then
                Dim names = IO.File.ReadAllLines(lfn)
                If names.Length >= Fields.Count Then
                    For i = 0 To Fields.Count - 1
                        Fields(i).Name = names(i).Trim()
                    Next
                End If
            End If
            MakeMap()
            Dim avail = CInt(Math.Max(0, (fs.Length - HeaderLen) \ RecLen))
            n = Math.Min(n, avail)
            fs.Position = HeaderLen
            For i = 1 To n
                Dim r(RecLen - 1) As Byte
                fs.Read(r, 0, RecLen)
                Recs.Add(r)
            Next
            LoadTags(IndexPath(FileName), Nothing)
        End Sub

        Private Sub MakeMap()
            Map.Clear()
            For Each f In Fields
                If Not Map.ContainsKey(f.Name) Then Map(f.Name) = f
            Next
            Blank = New Byte(RecLen - 1) {}
            For i = 0 To RecLen - 1
                Blank(i) = 32
            Next
        End Sub

        ' Writes an empty table (header only) with these fields.
        Public Shared Sub Create(file As String, flds As List(Of DbfField))
            Dim off = 1
            For Each f In flds
                f.Offset = off : off += f.Width
            Next
            Dim hasMemo = flds.Exists(Function(f) f.Type = "M"c)
            Dim ms As New MemoryStream()
            Dim h(31) As Byte
            h(0) = If(hasMemo, CByte(&HF5), CByte(3))
            Dim hl = 32 + 32 * flds.Count + 1
            BitConverter.GetBytes(CUShort(hl)).CopyTo(h, 8)
            BitConverter.GetBytes(CUShort(off)).CopyTo(h, 10)
            StampDate(h)
            ms.Write(h, 0, 32)
            For Each f In flds
                Dim d(31) As Byte
                Dim nb = Enc.GetBytes(f.Name.ToUpperInvariant())
                Array.Copy(nb, d, Math.Min(10, nb.Length))
                d(11) = CByte(AscW(f.Type))
                BitConverter.GetBytes(f.Offset).CopyTo(d, 12)
                d(16) = CByte(f.Width And 255)
                d(17) = CByte(If(f.Type = "C"c, f.Width \ 256, f.Dec))
                ms.Write(d, 0, 32)
            Next
            ms.WriteByte(&HD) : ms.WriteByte(&H1A)
            IO.File.WriteAllBytes(file, ms.ToArray())
            Dim b = BasePath(file)
            Dim lfn = b & ".LFN"
            If flds.Exists(Function(f) f.Name.Length > 10) Then
                IO.File.WriteAllLines(lfn, flds.ConvertAll(Function(f) f.Name.ToUpperInvariant()).ToArray())
            ElseIf IO.File.Exists(lfn) Then
                IO.File.Delete(lfn)
            End If
            If hasMemo Then
                Dim mh(511) As Byte
                mh(3) = 8 : mh(7) = 64   ' next free block 8 (8 * 64 = 512), block size 64
                IO.File.WriteAllBytes(b & ".FPT", mh)
            End If
            If IO.File.Exists(b & ".CDX") Then IO.File.Delete(b & ".CDX")
        End Sub

        Private Shared Sub StampDate(h As Byte())
            h(1) = CByte(Date.Today.Year - 1900 And 255) : h(2) = CByte(Date.Today.Month) : h(3) = CByte(Date.Today.Day)
        End Sub

        Public Sub WriteRec(rec As Integer)
            If fs Is Nothing OrElse Not fs.CanWrite Then Return
            fs.Position = HeaderLen + CLng(rec - 1) * RecLen
            fs.Write(Recs(rec - 1), 0, RecLen)
            If rec = Recs.Count Then fs.WriteByte(&H1A)
        End Sub

        Public Sub WriteCount()
            If fs Is Nothing OrElse Not fs.CanWrite Then Return
            Dim h(7) As Byte
            fs.Position = 0 : fs.Read(h, 0, 8)
            StampDate(h)
            BitConverter.GetBytes(Recs.Count).CopyTo(h, 4)
            fs.Position = 0 : fs.Write(h, 0, 8)
        End Sub

        Public Sub Flush()
            If fs IsNot Nothing AndAlso fs.CanWrite Then fs.Flush()
            If memo IsNot Nothing Then memo.Flush()
        End Sub

        Public Sub CloseFiles()
            Flush()
            If fs IsNot Nothing Then fs.Dispose() : fs = Nothing
            If memo IsNot Nothing Then memo.Dispose() : memo = Nothing
        End Sub

        ' Rewrites the whole file from the records in memory (pack, zap).
        Public Sub Rewrite()
            If fs Is Nothing OrElse Not fs.CanWrite Then Return
            fs.SetLength(HeaderLen)
            fs.Position = HeaderLen
            For Each r In Recs
                fs.Write(r, 0, RecLen)
            Next
            fs.WriteByte(&H1A)
            WriteCount()
            fs.Flush()
        End Sub

        ' ---- tags ----
        Public Sub LoadTags(file As String, indexFile As String)
            If Not IO.File.Exists(file) Then Return
            For Each ln In IO.File.ReadAllLines(file, Encoding.UTF8)
                Dim p = ln.Split(ChrW(9))
                If p.Length < 6 OrElse p(0) <> "TAG" Then Continue For
                Try
                    AddTag(p(1), p(2), p(3), p(4) = "1", p(5) = "1", indexFile, False)
                Catch ex As Exception
                    Console.Error.WriteLine("Apollo: tag " & p(1) & " of " & file & ": " & ex.Message)
                End Try
            Next
        End Sub

        Public Function FindTag(name As String) As Integer
            For i = 0 To Tags.Count - 1
                If String.Equals(Tags(i).Name, name, StringComparison.OrdinalIgnoreCase) Then Return i + 1
            Next
            Return 0
        End Function

        Public Function AddTag(name As String, expr As String, cond As String, desc As Boolean, uniq As Boolean, indexFile As String, save As Boolean) As DbfTag
            Dim tg As New DbfTag With {.Name = name.Trim(), .Expr = expr, .ForExpr = If(cond, "").Trim(), .Desc = desc, .Unique = uniq, .IndexFile = indexFile}
            tg.KeyX = XParser.Compile(expr)
            If tg.ForExpr <> "" Then tg.ForX = XParser.Compile(tg.ForExpr)
            tg.Build(Me)
            Dim i = FindTag(tg.Name)
            If i > 0 Then Tags(i - 1) = tg Else Tags.Add(tg)
            If save Then SaveTags(If(indexFile, IndexPath(FileName)), indexFile)
            Return tg
        End Function

        Public Sub SaveTags(file As String, indexFile As String)
            Dim sb As New StringBuilder("APOLLO-STANDIN-INDEX" & vbCrLf)
            For Each tg In Tags
                If String.Equals(tg.IndexFile, indexFile, StringComparison.OrdinalIgnoreCase) Then
                    sb.Append("TAG" & vbTab & tg.Name & vbTab & tg.Expr & vbTab & tg.ForExpr & vbTab & If(tg.Desc, "1", "0") & vbTab & If(tg.Unique, "1", "0") & vbCrLf)
                End If
            Next
            IO.File.WriteAllText(file, sb.ToString(), Encoding.UTF8)
        End Sub

        Public Sub RebuildTags()
            For Each tg In Tags
                tg.Build(Me)
            Next
        End Sub

        ' ---- records ----
        Public Function IsDeleted(rec As Integer) As Boolean
            Return rec >= 1 AndAlso rec <= Recs.Count AndAlso Recs(rec - 1)(0) = 42
        End Function

        Public Function Fld(name As String) As DbfField
            Dim f As DbfField = Nothing
            If name Is Nothing Then Return Nothing
            name = name.Trim()
            If Map.TryGetValue(name, f) Then Return f
            If name.Length > 10 AndAlso Map.TryGetValue(name.Substring(0, 10), f) Then Return f
            If missing.Add(name) Then Console.Error.WriteLine("Apollo: no field " & name & " in " & FileName)
            Return Nothing
        End Function

        Private Function Buf(rec As Integer) As Byte()
            If rec < 1 OrElse rec > Recs.Count Then Return Blank
            Return Recs(rec - 1)
        End Function

        Public Function Raw(rec As Integer, f As DbfField) As String
            Return Enc.GetString(Buf(rec), f.Offset, f.Width)
        End Function

        ' Field value as an xBase value: String, Double, Date (Date.MinValue = blank), Boolean.
        Public Function GetValue(rec As Integer, name As String) As Object
            Dim f = Fld(name)
            If f Is Nothing Then Throw New FormatException("xBase: unknown field " & name)
            Return Value(rec, f)
        End Function

        Public Function Value(rec As Integer, f As DbfField) As Object
            Dim s = Raw(rec, f)
            Select Case f.Type
                Case "N"c, "F"c : Return ParseNum(s)
                Case "D"c
                    Dim d As Date
                    If Date.TryParseExact(s, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
                    Return Date.MinValue
                Case "L"c : Return "TtYy".IndexOf(s(0)) >= 0
                Case "M"c : Return ReadMemo(s)
                Case Else : Return s
            End Select
        End Function

        ' Numbers as text: invariant ("1234.5") or with a decimal comma ("1234,5", "1.234,5").
        Public Shared Function ParseNum(s As String) As Double
            s = If(s, "").Trim()
            If s = "" Then Return 0
            Dim c = s.LastIndexOf(","c), d = s.LastIndexOf("."c)
            If c >= 0 AndAlso d >= 0 Then
                s = If(c > d, s.Replace(".", "").Replace(",", "."), s.Replace(",", ""))
            ElseIf c >= 0 Then
                s = s.Replace(",", ".")
            End If
            Dim v As Double
            If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, v) Then Return v
            Return Val(s)
        End Function

        Public Sub SetRaw(rec As Integer, f As DbfField, s As String)
            Dim b = Enc.GetBytes(s)
            Dim r = Recs(rec - 1)
            For i = 0 To f.Width - 1
                r(f.Offset + i) = If(i < b.Length, b(i), CByte(32))
            Next
        End Sub

        ' Stores a value of any kind into a field, converting it to the field's type.
        Public Sub SetValue(rec As Integer, f As DbfField, v As Object)
            Select Case f.Type
                Case "N"c, "F"c
                    Dim x As Double = If(TypeOf v Is String, ParseNum(CStr(v)), If(TypeOf v Is Boolean, If(CBool(v), 1, 0), If(v Is Nothing OrElse TypeOf v Is Date, 0, CDbl(v))))
                    SetRaw(rec, f, XEval.StrN(x, f.Width, f.Dec))
                Case "D"c
                    Dim d = If(TypeOf v Is Date, CDate(v), ApolloAPI.ParseDate(If(v Is Nothing, "", CStr(v))))
                    If TypeOf v Is String AndAlso CStr(v).Trim().Length = 8 AndAlso IsNumeric(CStr(v).Trim()) Then
                        Date.TryParseExact(CStr(v).Trim(), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, d)
                    End If
                    SetRaw(rec, f, XEval.DtoS(d))
                Case "L"c
                    Dim b As Boolean
                    If TypeOf v Is String Then b = "TtYyS".IndexOf((CStr(v) & " ").TrimStart()(0)) >= 0 Else b = v IsNot Nothing AndAlso CBool(v)
                    SetRaw(rec, f, If(b, "T", "F"))
                Case "M"c
                    SetRaw(rec, f, WriteMemo(If(v Is Nothing, "", CStr(v))))
                Case Else
                    SetRaw(rec, f, If(v Is Nothing, "", If(TypeOf v Is Date, CDate(v).ToShortDateString(), CStr(v))))
            End Select
        End Sub

        ' Called after a field changed: moves the record in every tag that depends on that field.
        Public Sub Touch(rec As Integer, field As String)
            For Each tg In Tags
                If field Is Nothing OrElse tg.Uses(field) Then
                    tg.Remove(rec) : tg.Add(Me, rec)
                End If
            Next
        End Sub

        Public Function AppendBlank() As Integer
            Dim r = CType(Blank.Clone(), Byte())
            Recs.Add(r)
            Dim n = Recs.Count
            WriteRec(n) : WriteCount()
            For Each tg In Tags
                tg.Add(Me, n)
            Next
            Return n
        End Function

        ' ---- memo (FPT: 512-byte header, 64-byte blocks, block = type + length + text) ----
        Private Function MemoStream() As FileStream
            If memo Is Nothing Then
                Dim p = BasePath(FileName) & ".FPT"
                If Not IO.File.Exists(p) Then Return Nothing
                memo = New FileStream(p, FileMode.Open, If(fs IsNot Nothing AndAlso fs.CanWrite, FileAccess.ReadWrite, FileAccess.Read), FileShare.ReadWrite Or FileShare.Delete)
            End If
            Return memo
        End Function

        Private Shared Function BE(b As Byte(), i As Integer) As Integer
            Return (CInt(b(i)) << 24) Or (CInt(b(i + 1)) << 16) Or (CInt(b(i + 2)) << 8) Or b(i + 3)
        End Function

        Private Shared Sub PutBE(b As Byte(), i As Integer, v As Integer)
            b(i) = CByte((v >> 24) And 255) : b(i + 1) = CByte((v >> 16) And 255) : b(i + 2) = CByte((v >> 8) And 255) : b(i + 3) = CByte(v And 255)
        End Sub

        Private Function ReadMemo(s As String) As String
            Dim blk = CInt(Math.Max(0, Val(s.Trim())))
            Dim m = MemoStream()
            If blk = 0 OrElse m Is Nothing Then Return ""
            Dim h(7) As Byte
            m.Position = 0 : m.Read(h, 0, 8)
            Dim bs = (CInt(h(6)) << 8) Or h(7)
            If bs = 0 Then bs = 64
            m.Position = CLng(blk) * bs : m.Read(h, 0, 8)
            Dim n = BE(h, 4)
            If n <= 0 OrElse m.Position + n > m.Length Then Return ""
            Dim d(n - 1) As Byte
            m.Read(d, 0, n)
            Return Enc.GetString(d)
        End Function

        Private Function WriteMemo(text As String) As String
            If text = "" Then Return ""
            Dim m = MemoStream()
            If m Is Nothing OrElse Not m.CanWrite Then Return ""
            Dim h(7) As Byte
            m.Position = 0 : m.Read(h, 0, 8)
            Dim nxt = BE(h, 0), bs = (CInt(h(6)) << 8) Or h(7)
            If bs = 0 Then bs = 64
            If nxt * bs < 512 Then nxt = 512 \ bs
            Dim d = Enc.GetBytes(text)
            Dim bh(7) As Byte
            PutBE(bh, 0, 1) : PutBE(bh, 4, d.Length)
            m.Position = CLng(nxt) * bs
            m.Write(bh, 0, 8) : m.Write(d, 0, d.Length)
            Dim used = (8 + d.Length + bs - 1) \ bs
            Dim pad = used * bs - 8 - d.Length
            If pad > 0 Then m.Write(New Byte(pad - 1) {}, 0, pad)
            PutBE(h, 0, nxt + used)
            m.Position = 0 : m.Write(h, 0, 4)
            Return nxt.ToString().PadLeft(10)
        End Function
    End Class
End Namespace
