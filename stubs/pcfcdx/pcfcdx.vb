' Stand-in for pcfcdx.exe, the outside indexer that WELNORIA's hub "Indexação" starts with the data folder
' (./start links it at E:\xpcf\pcfcdx.exe): rebuilds the index tags of each table in that folder through the
' Apollo stand-in, from the program's catalogue of tags (data/schema.txt): the table's index file is deleted and
' each tag made anew. Tables the catalogue does not name are left as they are.
Imports Apollo.ApolloAPI

Module pcfcdx
    Function Main(args As String()) As Integer
        If args.Length < 1 Then Console.Error.WriteLine("usage: pcfcdx <data folder>") : Return 2
        ' TAG lines of each TABLE block; TABLE x n LIKE y takes y's
        Dim tags As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase), cur As List(Of String) = Nothing
        For Each l In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.txt"))
            Dim p = l.Trim().Split(" "c)
            If p(0) = "TABLE" Then
                cur = If(p.Length > 4 AndAlso p(3) = "LIKE", tags(p(4)), New List(Of String))
                tags(p(1)) = cur
            ElseIf p(0) = "TAG" AndAlso cur IsNot Nothing Then
                cur.Add(l.Trim().Substring(4))
            End If
        Next
        For Each dbf In Directory.GetFiles(args(0), "*.DBF")
            Dim name = Path.GetFileNameWithoutExtension(dbf), t As List(Of String) = Nothing
            If Not tags.TryGetValue(name, t) OrElse t.Count = 0 Then Continue For
            File.Delete(Path.ChangeExtension(dbf, ".CDX"))
            sx_Use(dbf, name, OPEN_EXCLUSIVE, SDEFOX)
            For Each rest In t
                Dim n = rest.Split(" "c)(0), expr = rest.Substring(n.Length + 1), cond = ""
                Dim k = expr.IndexOf(" FOR ")
                If k > 0 Then cond = expr.Substring(k + 5) : expr = expr.Substring(0, k)
                sx_IndexTag(Path.ChangeExtension(dbf, ".CDX"), n, expr, 0, 0, cond)
            Next
            sx_Close()
            Console.WriteLine("pcfcdx: " & name & " " & t.Count & " tag(s)")
        Next
        Return 0
    End Function
End Module
