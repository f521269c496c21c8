' Builds a structure list report for a range of identifiers. The print button first creates an
' empty temporary FoxPro table with xCriaTempFile. xExtraiDados then fills it with one row per
' item line of each header read from fPCFTRS, matching item lines from fPCFTRI by identifier.
' Finally the CR_PCFTRS preview opens. The two functions share the path in w_file and must run in
' that order, and shared module values such as mResult carry the outcome.
Imports Apollo.ApolloAPI

Public Class PCFPRO_Fabrico_Print

    ''' <summary>
    ''' Temporary table path without extension, set by the print button and reopened by
    ''' xExtraiDados.
    ''' </summary>
    Dim w_file As String
    Private Sub PCFPRO_Fabrico_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sMapName.Text = "Lista de Estruturas"
        ' From starts filled with mTransformId, so a blank To later makes the report cover just
        ' that one structure.
        sFrom.Text = mTransformId
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        w_file = Dranovik1.mTempFolder & "F0000TRS"
        Call xCriaTempFile(w_file)
        Call xExtraiDados()
        ' mResult is set to "1" only when xExtraiDados runs to its end; a failed range check
        ' returns before assigning it.
        If mResult = "1" Then
            mReport = mPath8 & "CR_PCFTRS.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True ' Posso alterar a ordenaçao original
            ' Matches the STRU+TIPO index built on the temporary table.
            mSelectedSort = "STRU+TIPO"
            mRepName = Trim(sMapName.Text)
            Me.Cursor = Cursors.Default
            If Not System.IO.File.Exists(mReport) Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' All report settings are assigned before the preview opens; the form is disposed when
            ' it closes (under Mono a ShowDialog that follows a modal form's Dispose returns at once).
            Dim Preview As New CRPrint
            Preview.ShowDialog()
            Preview.Dispose()
            Me.Dispose()
        End If
    End Sub

    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        Me.Dispose()
    End Sub

    Function xCriaTempFile(ByRef w_file As String)

        ' Removing the old DBF and CDX makes each print start from an empty table.
        IO.File.Delete(w_file & ".DBF")
        Dim w_file2 As String = w_file & ".CDX"
        IO.File.Delete(w_file2)


        ' Must equal the number of sx_CreateField calls below, eleven.
        Dim wFields As Short = 11
        Dim w_create = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, wFields)

        Dim i = sx_CreateField("STRU", "C", 8, 0)
        i = sx_CreateField("DESCR", "C", 40, 0)
        i = sx_CreateField("ORIGEM", "C", 8, 0)
        i = sx_CreateField("OPER", "C", 4, 0)
        i = sx_CreateField("DATA", "D", 8, 0)
        i = sx_CreateField("TIPO", "C", 8, 0)
        i = sx_CreateField("PROD", "C", 12, 0)
        i = sx_CreateField("PROD_NM", "C", 35, 0)
        i = sx_CreateField("QUANT", "N", 10, 2)
        ' UNIT takes mDec decimal places, and the DEC column stores that same count on every row.
        i = sx_CreateField("UNIT", "N", 12, mDec)
        i = sx_CreateField("DEC", "N", 1, 0)


        i = sx_CreateExec()
        sx_Close()
        w_create = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Rows are grouped by structure, then by type text, so "Consumo" sorts before "Produz".
        i = sx_IndexTag(w_file2, "TmpCdx1", "STRU+TIPO", 0, 0, "")
        sx_Close()
        Return True
    End Function


    Function xExtraiDados()
        ' An empty From means scan from the first header; otherwise the trimmed value must be
        ' exactly 8 characters.
        If Len(Trim(sFrom.Text)) > 0 And Len(Trim(sFrom.Text)) <> 8 Then
            MsgBox("Desde tem de ter 8 caracteres", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        ' For example, From "AB000001" with To blank sets To to "AB000001", selecting one
        ' structure.
        If Len(Trim(sFrom.Text)) > 0 And Len(Trim(sTo.Text)) = 0 Then
            sTo.Text = sFrom.Text
            sTo.Refresh()
        End If

        If Len(Trim(sTo.Text)) > 0 And Len(Trim(sTo.Text)) <> 8 Then
            MsgBox("Até tem de ter 8 caracteres", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        If Len(Trim(sFrom.Text)) = 0 And Len(Trim(sTo.Text)) > 0 Then
            MsgBox("Falta preencher Desde Até correctamente", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        If Len(Trim(sFrom.Text)) > 0 And Len(Trim(sTo.Text)) > 0 Then
            ' Compared as strings character by character, matching the identifier index order.
            If sFrom.Text > sTo.Text Then
                MsgBox("Desde tem de ser menor ou igual ao Até", MsgBoxStyle.Exclamation)
                Exit Function
            End If
        End If

        Dim fTRS = XUSE(fPCFTRS, "SHARE")
        Dim t = sx_SetOrder(sx_TagArea("PCFTRS1"))

        Dim fTRI = XUSE(fPCFTRI, "SHARE")
        Dim t1 = sx_SetOrder(sx_TagArea("PCFTRI1"))

        Dim fTemp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Dim t2 = sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(fTRS)
        If Len(Trim(sFrom.Text)) = 0 Then
            sx_GoTop()
        Else
            sx_Seek(sFrom.Text)
        End If

        Dim w_cont = 0
        Dim w_contr = 0

        Do While sx_Eof() = 0
            w_cont += 1

            Dim w_ident = sx_GetString("T_IDENT")
            Dim w_descr = sx_GetString("T_DESCR")
            mOper = sx_GetString("T_OPER")
            Dim w_data = xx_GetDateString("T_DATE")

            sx_Select(fTRI)
            sx_Seek(w_ident)
            ' The loop stops at the first item line with another identifier or at end of file, so
            ' a header without items writes no rows.
            Do While w_ident = sx_GetString("I_IDENT") And sx_Eof() = 0
                mType = sx_GetString("I_TYPE")
                Dim w_prod = sx_GetString("I_PRODUCT")
                Dim w_prod_nm = sx_GetString("I_PROD_NM")
                mQuant = sx_GetDouble("I_QUANT")
                mUnit = sx_GetDouble("I_UNIT")
                w_contr += 1

                sx_Select(fTemp)
                sx_AppendBlank()
                sx_PutString("STRU", w_ident)
                sx_PutString("DESCR", w_descr)
                sx_PutString("OPER", mOper)
                sx_PutDateString("DATA", w_data)
                ' Type "I" becomes "Consumo"; any other value, including blank, becomes "Produz".
                If mType = "I" Then sx_PutString("TIPO", "Consumo")
                If mType <> "I" Then sx_PutString("TIPO", "Produz")
                sx_PutString("PROD", w_prod)
                sx_PutString("PROD_NM", w_prod_nm)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT", mUnit)
                sx_PutDouble("DEC", mDec)

                sx_Select(fTRI)
                sx_Skip(1)
            Loop

            sx_Select(fTRS)
            sx_Skip(1)
            If Not sx_Eof() = 0 Then Exit Do
            If Len(Trim(sTo.Text)) > 0 Then
                ' Past To, the code moves to the bottom and skips once to force end of file, which
                ' ends the outer loop.
                If sx_GetString("T_IDENT") > sTo.Text Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        ' Closes every work area, including the temporary table, before the preview opens.
        sx_CloseAll()

        mResult = "1"
        Return True

    End Function

End Class
