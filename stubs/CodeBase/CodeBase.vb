' Stand-in for the CodeBase xBase engine (code4*/d4*/f4*/date4* calls): it opens the DBF files through the
' Apollo stand-in's own calls (reached by name at run time), each in a work area of its own, and restores the
' caller's current Apollo work area after every call. A module, so that calls with and without the CodeBase.
' prefix both reach it.
Imports System.Reflection

Public Module CodeBase
    Private ReadOnly Sessions As New Dictionary(Of Integer, List(Of Integer))
    Private ReadOnly Tags As New Dictionary(Of Integer, Tuple(Of Integer, Integer))
    Private ReadOnly Fields As New Dictionary(Of Integer, Tuple(Of Integer, String))
    Private _next As Integer = 1
    Private _api As Type

    Private Function Sx(name As String, ParamArray args As Object()) As Object
        If _api Is Nothing Then _api = Type.GetType("Apollo.ApolloAPI, Apollo", True)
        Return _api.InvokeMember(name, BindingFlags.InvokeMethod Or BindingFlags.Public Or BindingFlags.Static, Nothing, Nothing, args)
    End Function

    ' Runs f with the given Apollo area current, then gives the caller's area back.
    Private Function InArea(area As Integer, f As Func(Of Object)) As Object
        Dim prev = CInt(Sx("sx_Select", area))
        Try
            Return f()
        Finally
            Sx("sx_Select", prev)
        End Try
    End Function

    Public Function code4init() As Integer
        Dim id = _next : _next += 1
        Sessions(id) = New List(Of Integer)
        Return id
    End Function

    Public Function code4initUndo(cb As Integer) As Integer
        Dim areas As List(Of Integer) = Nothing
        If Not Sessions.TryGetValue(cb, areas) Then Return -1
        For Each a In areas : InArea(a, Function() Sx("sx_Close")) : Next
        Sessions.Remove(cb)
        Return 0
    End Function

    Public Function d4open(cb As Integer, fileName As String) As Integer
        Dim area = CInt(InArea(0, Function() Sx("sx_Use", fileName, "CB" & _next, 1, 2)))
        _next += 1
        If area = 0 Then Return 0
        Dim areas As List(Of Integer) = Nothing
        If Sessions.TryGetValue(cb, areas) Then areas.Add(area)
        Return area
    End Function

    Public Function d4tag(db As Integer, tagName As String) As Integer
        Dim n = CInt(InArea(db, Function() Sx("sx_TagArea", tagName)))
        If n = 0 Then Return 0
        Dim id = _next : _next += 1
        Tags(id) = Tuple.Create(db, n)
        Return id
    End Function

    Public Sub d4tagSelect(db As Integer, tag As Integer)
        Dim t As Tuple(Of Integer, Integer) = Nothing
        Dim order = If(Tags.TryGetValue(tag, t), t.Item2, 0)
        InArea(db, Function() Sx("sx_SetOrder", order))
    End Sub

    ' Goes to the record at the given fraction (0..1) of the table in its current order.
    Public Function d4positionSet(db As Integer, fraction As Double) As Integer
        Return CInt(InArea(db, Function()
                                   Dim n = CInt(Sx("sx_Count"))
                                   Sx("sx_GoTop")
                                   Dim k = CInt(Math.Round(Math.Max(0, Math.Min(1, fraction)) * Math.Max(n - 1, 0)))
                                   If k > 0 Then Sx("sx_Skip", k)
                                   Return If(CBool(Sx("sx_Eof")), 3, 0)
                               End Function))
    End Function

    Public Function d4top(db As Integer) As Integer
        InArea(db, Function() Sx("sx_GoTop")) : Return 0
    End Function

    Public Function d4skip(db As Integer, n As Integer) As Integer
        Return CInt(InArea(db, Function()
                                   Sx("sx_Skip", n)
                                   Return If(CBool(Sx("sx_Eof")), 3, 0)
                               End Function))
    End Function

    Public Function d4eof(db As Integer) As Integer
        Return If(CBool(InArea(db, Function() Sx("sx_Eof"))), 1, 0)
    End Function

    Public Function d4close(db As Integer) As Integer
        InArea(db, Function() Sx("sx_Close"))
        For Each l In Sessions.Values : l.Remove(db) : Next
        Return 0
    End Function

    Public Function d4recNo(db As Integer) As Integer
        Return CInt(InArea(db, Function() Sx("sx_RecNo")))
    End Function

    Public Function d4field(db As Integer, fieldName As String) As Integer
        Dim id = _next : _next += 1
        Fields(id) = Tuple.Create(db, fieldName)
        Return id
    End Function

    Public Function f4str(field As Integer) As String
        Dim f As Tuple(Of Integer, String) = Nothing
        If Not Fields.TryGetValue(field, f) Then Return ""
        Return CStr(InArea(f.Item1, Function() Sx("sx_GetString", f.Item2)))
    End Function

    ' Turns a DBF date string (CCYYMMDD) into the given picture (CC century, YY year, MM month, DD day).
    Public Sub date4format(source As String, ByRef result As Object, picture As String)
        Dim s = If(source, "").Trim()
        Dim d As Date
        If s.Length <> 8 AndAlso Date.TryParse(s, d) Then s = d.ToString("yyyyMMdd")
        s = s.PadRight(8)
        result = picture.Replace("CC", s.Substring(0, 2)).Replace("YY", s.Substring(2, 2)).Replace("MM", s.Substring(4, 2)).Replace("DD", s.Substring(6, 2))
    End Sub
End Module
