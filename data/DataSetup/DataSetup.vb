' Lays the program's tables and start data (data/schema.txt, data/seed.txt, data/files) into a WINROOT:
' DataSetup.exe <WINROOT>. A Windows path X:\A\B becomes <WINROOT>/x/A/B; the tables are written through
' the Apollo stand-in's own calls. Tables that already exist are left as they are. Then the Office hosts' registry keys
' and the signing key (Hosts.vb).
Imports Apollo.ApolloAPI

Partial Module DataSetup
    Private Root As String
    Private ReadOnly Slots As New Dictionary(Of String, String)
    Private ReadOnly Types As New Dictionary(Of String, Dictionary(Of String, String))

    Function Main(args As String()) As Integer
        If args.Length < 1 Then Console.Error.WriteLine("usage: DataSetup <WINROOT>") : Return 2
        Root = Path.GetFullPath(args(0))
        Dim here = AppDomain.CurrentDomain.BaseDirectory
        Dim seed = Blocks(Path.Combine(here, "seed.txt"))
        ' The folders come from the PCFDIR record of the seed: slot 0 = C:\L2000Temp, n = D_PATHn.
        Slots("0") = "C:\L2000Temp"
        For Each l In seed.First(Function(b) b(0) = "RECORD PCFDIR").Skip(1)
            Slots(Mid(l, 7, 1)) = l.Substring(l.IndexOf(" "c) + 1)
        Next
        For Each b In seed
            If b(0).StartsWith("DIR ") Then Directory.CreateDirectory(Linux(b(0).Substring(4)))
        Next
        sx_SetCentury(-1) : sx_SetDateFormat(2)
        Dim made = 0
        Dim defs = Blocks(Path.Combine(here, "schema.txt")).ToDictionary(Function(b) b(0).Split(" "c)(1))
        For Each d In defs.Values
            made += MakeTable(d, defs)
        Next
        For Each b In seed.Where(Function(x) x(0).StartsWith("RECORD "))
            AddRecord(b.Skip(1).ToList(), defs(b(0).Substring(7)))
        Next
        For Each b In seed.Where(Function(x) x(0).StartsWith("FILE "))
            Dim p = b(0).Split(" "c)
            Dim dest = Linux(p(2))
            Directory.CreateDirectory(Path.GetDirectoryName(dest))
            File.Copy(Path.Combine(here, "files", p(1)), dest, True)
        Next
        RegisterOffice()
        MakeSigningKey()
        Console.WriteLine("DataSetup: " & made & " tables made in " & Root)
        Return 0
    End Function

    ' The text as blocks: each starts at a line in capitals (TABLE, RECORD, DIR, FILE) and runs to a blank line.
    Private Function Blocks(file As String) As List(Of List(Of String))
        Dim res As New List(Of List(Of String)), cur As List(Of String) = Nothing
        For Each raw In IO.File.ReadAllLines(file, Text.Encoding.UTF8)
            Dim l = raw.TrimEnd()
            If l.StartsWith("#") Then Continue For
            If l = "" Then cur = Nothing : Continue For
            If l.StartsWith("DIR ") OrElse l.StartsWith("FILE ") Then res.Add(New List(Of String) From {l}) : cur = Nothing : Continue For
            If cur Is Nothing Then cur = New List(Of String) : res.Add(cur)
            cur.Add(l)
        Next
        Return res
    End Function

    ' Windows path -> path under WINROOT (drive letter in lower case, backslashes to slashes).
    Private Function Linux(win As String) As String
        Dim p = win.Replace("\", "/").TrimEnd("/"c)
        If p.Length >= 2 AndAlso p(1) = ":"c Then p = Char.ToLower(p(0)) & p.Substring(2)
        Return Root & "/" & p.TrimStart("/"c)
    End Function

    Private Function TablePath(head As String) As String
        Dim p = head.Split(" "c)
        Return Linux(Slots(p(2)) & "\" & p(1))
    End Function

    ' TABLE name slot [LIKE other], field lines, TAG lines.
    Private Function MakeTable(d As List(Of String), defs As Dictionary(Of String, List(Of String))) As Integer
        Dim head = d(0).Split(" "c), file = TablePath(d(0))
        If IO.File.Exists(file & ".DBF") Then Return 0
        Dim body = If(head.Length > 4 AndAlso head(3) = "LIKE", defs(head(4)).Skip(1).ToList(), d.Skip(1).ToList())
        Dim flds = body.Where(Function(l) Not l.StartsWith("TAG ")).Select(Function(l) l.Split(" "c)).ToList()
        Types(head(1)) = flds.ToDictionary(Function(f) f(0), Function(f) f(1))
        sx_CreateNew(file & ".DBF", head(1), 2, flds.Count)
        For Each f In flds
            sx_CreateField(f(0), f(1), CInt(f(2)), CInt(f(3)))
        Next
        sx_CreateExec()
        sx_Close()
        Dim tags = body.Where(Function(l) l.StartsWith("TAG ")).ToList()
        If tags.Count > 0 Then
            sx_Use(file, head(1), 2, 2)
            For Each t In tags
                Dim rest = t.Substring(4), n = rest.Split(" "c)(0), expr = rest.Substring(n.Length + 1), cond = ""
                Dim k = expr.IndexOf(" FOR ")
                If k > 0 Then cond = expr.Substring(k + 5) : expr = expr.Substring(0, k)
                sx_IndexTag(file & ".CDX", n, expr, 0, 0, cond)
            Next
            sx_Close()
        End If
        Return 1
    End Function

    ' Appends one record unless the table already holds records (a re-run keeps the user's data).
    Private Sub AddRecord(lines As List(Of String), d As List(Of String))
        Dim name = d(0).Split(" "c)(1)
        If Not Types.ContainsKey(name) Then Return
        sx_Use(TablePath(d(0)), name, 2, 2)
        If sx_RecCount() = 0 Then
            sx_AppendBlank()
            For Each l In lines
                Dim f = l.Split(" "c)(0), v = l.Substring(f.Length + 1)
                If v.StartsWith("=XPASS ") Then v = Pass(v.Substring(7))
                Select Case Types(name)(f)
                    Case "N" : sx_PutDouble(f, Val(v))
                    Case "D" : sx_PutDateString(f, v)
                    Case Else : sx_PutString(f, v)
                End Select
            Next
            sx_Commit()
        End If
        sx_Close()
    End Sub
End Module
