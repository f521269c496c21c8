' Stand-in helper (shared by the CrystalDecisions and VFPToolkit stand-ins): reads a DBF table
' (dBase/FoxPro layout) into a DataTable so that a report or a browse shows the rows the program wrote.
Imports System.Data
Imports System.IO
Imports System.Text

Friend Module DbfFile

    ' Reads every record that is not marked deleted, even while the program has the table open.
    ' Memo fields are left blank.
    Friend Function Read(path As String, Optional name As String = Nothing) As DataTable
        Dim t As New DataTable(If(name, IO.Path.GetFileNameWithoutExtension(path)))
        Dim enc = Encoding.GetEncoding(1252)
        Dim b As Byte()
        Using fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete), ms As New MemoryStream
            fs.CopyTo(ms) : b = ms.ToArray()
        End Using
        Dim count = BitConverter.ToInt32(b, 4), hdr = BitConverter.ToUInt16(b, 8), recLen = BitConverter.ToUInt16(b, 10)
        Dim flds As New List(Of Tuple(Of String, Char, Integer, Integer, Integer))   ' name, type, offset, length, decimals
        Dim pos = 32, off = 1
        While pos + 32 <= hdr AndAlso b(pos) <> &HD
            Dim fn = enc.GetString(b, pos, 11).Split(ChrW(0))(0).Trim()
            Dim ty = Char.ToUpperInvariant(ChrW(b(pos + 11))), ln = CInt(b(pos + 16)), dc = CInt(b(pos + 17))
            flds.Add(Tuple.Create(fn, ty, off, ln, dc))
            t.Columns.Add(fn, If("NFBIY".IndexOf(ty) >= 0, GetType(Double), If(ty = "D"c, GetType(Date), If(ty = "L"c, GetType(Boolean), GetType(String)))))
            off += ln : pos += 32
        End While
        For r = 0 To count - 1
            Dim rp = hdr + r * recLen
            If rp + recLen > b.Length Then Exit For
            If b(rp) = AscW("*"c) Then Continue For
            Dim row = t.NewRow()
            For Each f In flds
                Dim s = enc.GetString(b, rp + f.Item3, f.Item4)
                Select Case f.Item2
                    Case "N"c, "F"c
                        Dim v As Double
                        row(f.Item1) = If(Double.TryParse(s.Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, v), v, 0.0)
                    Case "I"c : row(f.Item1) = CDbl(BitConverter.ToInt32(b, rp + f.Item3))
                    Case "B"c, "Y"c : row(f.Item1) = If(f.Item2 = "B"c, BitConverter.ToDouble(b, rp + f.Item3), BitConverter.ToInt64(b, rp + f.Item3) / 10000.0)
                    Case "D"c
                        Dim d As Date
                        If Date.TryParseExact(s.Trim(), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then row(f.Item1) = d
                    Case "L"c : row(f.Item1) = "TtYy".IndexOf(s) >= 0
                    Case "M"c, "G"c, "P"c : row(f.Item1) = ""
                    Case Else : row(f.Item1) = s.TrimEnd()
                End Select
            Next
            t.Rows.Add(row)
        Next
        Return t
    End Function

End Module
