' The operator's password for data/seed.txt (=XPASS), made by the program's own cipher (GARTAREL.DranovikX.xPass).
Partial Module DataSetup
    ' The password as Login6 checks it: the program's own xPass of the typed text padded to 8.
    Private Function Pass(typed As String) As String
        GARTAREL.DranovikX.xPass(Mid(typed & Space(8), 1, 8))
        Return GARTAREL.Lasernet1.w_password
    End Function
End Module
