' Runs a table conversion through the Apollo API on FoxPro tables under L:\H2O, and its three
' buttons must run in order. btnIndex builds the CDX tags. btnClientCode copies the client code
' and three text fields from X onto ACT rows, matching them by name. btnCriaMemos then merges each
' client's ACT rows into one memo record in PCFMEM, indexes that table and copies its files to a
' save folder. Every sx_ call acts on the current work area: sx_Use opens a table and makes it
' current, and sx_Select switches between open tables. mCliCode carries the current client code
' from one row to the next.
Imports System.Windows.Forms
Imports Apollo.ApolloAPI

Public Class Teste_10_Memos

    Private Sub Teste_10_Memos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndex.Click
        'Apollo 
        Dim xarea As Object
        Dim db1 As String
        Dim ind1 As String
        Dim db2 As String
        Dim ind2 As String
        Dim area1 As Object

        db1 = "L:\H2O\ACT.DBF"
        Label1.Text = db1
        Label1.Refresh()
        ind1 = "L:\H2O\ACT.CDX"
        ' ActCdx1 on C_CLIENT is the order btnCriaMemos later uses to group ACT rows by client.
        area1 = sx_Use(db1, "Act", OPEN_EXCLUSIVE, SDEFOX)
        xarea = sx_IndexTag(ind1, "ActCdx1", "C_CLIENT")

        sx_Close()

        db2 = "L:\H2O\X"
        Label1.Text = db2
        Label1.Refresh()
        ind2 = "L:\H2O\X.CDX"
        area1 = sx_Use(db2, "X", OPEN_EXCLUSIVE, SDEFOX)
        ' Both X keys take 20 characters, so they can match the 20-character name that
        ' btnClientCode cuts from ACT's X_NAME.
        xarea = sx_IndexTag(ind2, "XCdx1", "SUBSTR(C_NAME_L,1,20)")
        xarea = sx_IndexTag(ind2, "XCdx2", "SUBSTR(UPPER(COMPANY),1,20)")

        sx_Close()
        Label1.Text = ""
        MsgBox("Indexação Completa")
    End Sub

    Private Sub btnClientCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientCode.Click
        Dim xid As Object
        Dim xid1 As Object
        Dim xacum3 As Object
        Dim xreferby As Object
        Dim xu8 As Object
        Dim xnomes As Object

        xid = sx_Use("L:\H2O\ACT.DBF", "Act", OPEN_EXCLUSIVE, SDEFOX)
        ' Order 0 walks ACT in physical record order. Rows whose TIPO is not "1" inherit mCliCode
        ' from the last type-1 row above them.
        sx_SetOrder(0)

        xid1 = sx_Use("L:\H2O\X", "X", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("XCdx1"))
        xacum3 = 0

        sx_Select(xid)
        sx_GoTop()
        Do While Not sx_Eof()
            Dim xtipo As String
            Dim xisam As Object
            Dim xname As Object

            xtipo = sx_GetString("TIPO")
            xisam = sx_RecNo()
            If xtipo = "1" Then
                xname = Mid(sx_GetString("X_NAME"), 1, 20)
                Label1.Text = xname

                Label1.Refresh()

                sx_Select(xid1)
                sx_SetOrder(sx_TagArea("XCdx1"))
                sx_Seek(xname)
                ' -1 is the Visual Basic value of True.
                If sx_Found() = -1 Then
                    mCliCode = sx_GetString("C_CLIENT")
                    xnomes = sx_GetString("LAST_RSLTS")
                    xreferby = sx_GetString("REFER_BY")
                    xu8 = sx_GetString("USER8")

                    sx_Select(xid)
                    sx_PutString("C_CLIENT", mCliCode)
                    sx_PutString("LAST_RSLTS", xnomes)
                    sx_PutString("REFER_BY", xreferby)
                    sx_PutString("USER8", xu8)
                    sx_Commit()
                Else

                    ' Second try, against the uppercased COMPANY key. For example, X_NAME "Acme
                    ' Lda" is sought as "ACME LDA".
                    sx_SetOrder(sx_TagArea("XCdx2"))
                    sx_Seek(UCase(xname))
                    If sx_Found() = -1 Then
                        mCliCode = sx_GetString("C_CLIENT")
                        xnomes = sx_GetString("LAST_RSLTS")
                        xreferby = sx_GetString("REFER_BY")
                        xu8 = sx_GetString("USER8")

                        sx_Select(xid)
                        sx_PutString("C_CLIENT", mCliCode)
                        sx_PutString("LAST_RSLTS", xnomes)
                        sx_PutString("REFER_BY", xreferby)
                        sx_PutString("USER8", xu8)
                        sx_Commit()

                    Else
                        ' An unmatched row is counted and marked "????????", and btnCriaMemos
                        ' skips every row with that mark. Following non-type-1 rows inherit the
                        ' mark too.
                        xacum3 = xacum3 + 1

                        mCliCode = "????????"
                        sx_Select(xid)
                        sx_PutString("C_CLIENT", mCliCode)
                        sx_Commit()
                    End If
                End If
            Else
                sx_Select(xid)
                sx_PutString("C_CLIENT", mCliCode)
                sx_Commit()
            End If


            ' Reselecting ACT makes Skip advance ACT rather than X.
            sx_Select(xid)
            sx_Skip(1)


        Loop
        sx_CloseAll()
        Label1.Text = ""
        MsgBox("Terminou clientes - No Matches:" & Str(xacum3))
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnCriaMemos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriaMemos.Click
        Dim xid As Object
        Dim xid1 As Object
        Dim xacum2 As Object
        Dim xtipo As Object
        Dim xlastr As Object
        Dim xrefby As Object
        Dim xuser8 As Object
        Dim xmemo As String
        Dim xmemo1 As String
        Dim xarea As Object

        xmemo = ""
        xmemo1 = ""

        'TAMBÉM EM X.DBF pois existe C_CLIENT também
        xid = sx_Use("L:\H2O\PCFMEM.DBF", "Mem", OPEN_EXCLUSIVE, SDEFOX)
        ' Zap empties PCFMEM, so each run rebuilds it from scratch.
        sx_Zap()
        sx_Close()

        xid1 = sx_Use("L:\H2O\ACT.DBF", "Act", OPEN_EXCLUSIVE, SDEFOX)
        ' Ordering by C_CLIENT makes one client's rows adjacent, so the inner loop below can
        ' collect them in one pass.
        sx_SetOrder(sx_TagArea("ActCdx1"))

        xid = sx_Use("L:\H2O\PCFMEM.DBF", "Mem", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(xid1)
        sx_GoTop()
        xacum2 = 0
        Do While Not sx_Eof()
            'CRIA MEMOS NO FICHEIRO 
            mCliCode = sx_GetString("C_CLIENT")

            Label1.Text = mCliCode
            Label1.Refresh()
            If mCliCode <> "????????" Then
                xmemo = ""
                ' Consumes every consecutive row with the same C_CLIENT. Type 1 adds up to three
                ' lines, type 2 starts a new line before its TEXTO, and type 3 appends its TEXTO
                ' with no break.
                Do While (sx_GetString("C_CLIENT") = mCliCode) And Not sx_Eof()

                    xtipo = sx_GetString("TIPO")
                    If xtipo = "1" Then
                        xlastr = sx_GetString("LAST_RSLTS")
                        xrefby = sx_GetString("REFER_BY")
                        xuser8 = sx_GetString("USER8")

                        If Len(Trim(xlastr)) > 0 Then
                            xmemo = xmemo & Trim(xlastr) & Chr(13) + Chr(10)
                        End If
                        If Len(Trim(xrefby)) > 0 Then
                            xmemo = xmemo & "Referido por " & Trim(xrefby) & Chr(13) + Chr(10)
                        End If
                        If Len(Trim(xuser8)) > 0 Then
                            xmemo = xmemo & Trim(xuser8) & Chr(13) + Chr(10)
                        End If

                    ElseIf xtipo = "2" Then
                        xmemo = xmemo & Chr(13) + Chr(10) + Trim(sx_GetString("TEXTO"))
                    ElseIf xtipo = "3" Then
                        xmemo = xmemo & Trim(sx_GetString("TEXTO"))
                    End If

                    sx_Skip(1)
                Loop

                ' Truncates to 65518 characters and shows the client code so the cut can be noted.
                If Len(Trim(xmemo)) > 65518 Then
                    xmemo = Mid(xmemo, 1, 65518)

                    MsgBox("Max Len " & mCliCode)
                End If

                If Len(Trim(xmemo)) > 0 Then
                    ' Each "Note " becomes a line break. For example, "aNote b" becomes "a", CRLF,
                    ' "b".
                    xmemo1 = xmemo.Replace("Note ", Chr(13) + Chr(10))

                    sx_Select(xid)
                    ' Appends a record, locks it, fills it, commits and unlocks. A_TYPE "C" plus
                    ' the client code form the A_TYPE+A_CHAVE key indexed below.
                    sx_AppendBlank()
                    sx_Rlock(sx_RecNo())
                    sx_PutString("A_TYPE", "C")
                    sx_PutString("A_CHAVE", mCliCode)
                    sx_PutMemo("A_MEMO", Trim(xmemo1))
                    sx_Commit()
                    sx_Unlock(sx_RecNo())

                    xacum2 = xacum2 + 1

                    ' The inner loop already left ACT on the next client's first row, so no Skip
                    ' is needed here.
                    sx_Select(xid1)
                End If

            Else
                sx_Select(xid1)
                ' Skipped "????????" rows advance one at a time, since the inner loop never ran
                ' for them.
                sx_Skip(1)
            End If

        Loop

        ' Everything is closed first so PCFMEM can be reopened exclusively for indexing.
        sx_CloseAll()

        ' PCFMEM.CDX
        Dim db As String
        Dim ind As Object

        db = "L:\H2O\PCFMEM.DBF"
        ind = "L:\H2O\PCFMEM.CDX"
        xid = sx_Use(db, "Mem", OPEN_EXCLUSIVE, SDEFOX)
        xarea = sx_IndexTag(ind, "PCFMEM1", "A_TYPE+A_CHAVE")


        sx_Close()

        MsgBox("Terminou criação do PCFMEM em L:\H2O " & xacum2 & " registos")
        ' The DBF, CDX and FPT are copied together, overwriting any existing files, because the
        ' memo text lives in the FPT.
        System.IO.File.Copy("L:\H2O\PCFMEM.DBF", "L:\PCFFILES\SAVE\PCFMEM.DBF", True)
        System.IO.File.Copy("L:\H2O\PCFMEM.CDX", "L:\PCFFILES\SAVE\PCFMEM.CDX", True)
        System.IO.File.Copy("L:\H2O\PCFMEM.FPT", "L:\PCFFILES\SAVE\PCFMEM.FPT", True)


    End Sub

End Class
