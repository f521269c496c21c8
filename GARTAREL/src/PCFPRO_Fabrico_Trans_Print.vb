' Builds a temporary DBF table of transformation movements for a range of transformation numbers
' and then opens a report preview over it. The Print button drives the sequence: xCriaTempFile
' recreates the empty indexed table at w_file, xExtraiDados fills it, and the preview runs only if
' the result flag is "1". The report takes its settings from Dranovik1 rather than from this form.
' The w_file field carries the table path from the creation step to the extraction step, so
' xCriaTempFile must run first.
Imports Apollo.ApolloAPI
Imports VB = Microsoft.VisualBasic

Public Class PCFPRO_Fabrico_Trans_Print

    Private w_file As String


    Private Sub PCFPRO_Fabrico_Trans_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sMapName.Text = "Lista de Transformações"

        ' Prefills From with the current transformation id when it is not blank.
        If Len(Trim(Dranovik1.mTransformId)) > 0 Then
            sFrom.Text = Dranovik1.mTransformId
        End If

    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' The path has no extension; xCriaTempFile adds ".DBF" and ".CDX" to it.
        w_file = Dranovik1.mTempFolder & "F0000TRS"
        xCriaTempFile(w_file)
        xExtraiDados()

        If Dranovik1.mResult = "1" Then

            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFTRS.rpt"
            Dranovik1.mSubRep = ""
            Dranovik1.mPrtFilter = ""
            Dranovik1.mChangeSeq = True
            ' This sort matches the STRU+TIPO index expression built in xCriaTempFile.
            Dranovik1.mSelectedSort = "STRU+TIPO"
            Dranovik1.mRepName = Trim(sMapName.Text)

            Me.Cursor = Cursors.Default

            If Not IO.File.Exists(Dranovik1.mReport) Then
                MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' The report reads its settings from Dranovik1; this form is closed when the preview
            ' closes (under Mono a ShowDialog that follows a modal form's Dispose returns at once).

            Dim prt As New CRPrint

            prt = New CRPrint()

            prt.ShowDialog()
            prt.Dispose()
            Me.Dispose()

        End If

    End Sub
    Private Sub btnDesiste_Click(sender As Object, e As EventArgs) Handles btnDesiste.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes any old table and index, defines the fields in order, creates the table, then
    ''' reopens it exclusively to build tag TmpCdx1. numLayers is 11, the same as the number of
    ''' fields.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String
        w_cdx = w_file & ".CDX"
        IO.File.Delete(w_cdx)

        Dim numLayers As Integer = 11
        Dim w_err

        w_err = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, numLayers)

        sx_CreateField("STRU", "C", 8, 0)
        sx_CreateField("DESCR", "C", 40, 0)
        sx_CreateField("ORIGEM", "C", 8, 0)
        sx_CreateField("OPER", "C", 4, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("TIPO", "C", 12, 0)
        sx_CreateField("PROD", "C", 12, 0)
        sx_CreateField("PROD_NM", "C", 35, 0)
        sx_CreateField("QUANT", "N", 10, 2)
        ' UNIT takes mDec decimals, and DEC stores the same mDec on every row.
        sx_CreateField("UNIT", "N", 12, mDec)
        sx_CreateField("DEC", "N", 1, 0)

        sx_CreateExec()
        sx_Close()

        w_err = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' The key joins the 8-character number and the 12-character type label, so rows sort by
        ' transformation, then by label.
        w_err = sx_IndexTag(w_cdx, "TmpCdx1", "STRU+TIPO", False, 0, "")

        sx_Close()

        Return (True)

    End Function

    Function xExtraiDados()

        ' mResult turns "1" only at the end, so a range refused below prints nothing.
        mResult = "0"
        ' From must be blank or exactly 8 characters. If To is blank it takes From's value, so a
        ' From of "TR000005" alone gives a To of "TR000005".
        If Len(Trim(sFrom.Text)) > 0 And Len(Trim(sFrom.Text)) <> 8 Then
            MsgBox("Desde tem de ter 8 caracteres", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        If Len(Trim(sFrom.Text)) > 0 And Len(Trim(sTo.Text)) = 0 Then
            sTo.Text = sFrom.Text
            sTo.Refresh()
        End If

        If Len(Trim(sTo.Text)) > 0 And Len(Trim(sTo.Text)) <> 8 Then
            MsgBox("Até tem de ter 8 caracteres", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        ' A To with no From is refused.
        If Len(Trim(sFrom.Text)) = 0 And Len(Trim(sTo.Text)) > 0 Then
            MsgBox("Falta preencher Desde Até correctamente", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        If Len(Trim(sFrom.Text)) > 0 And Len(Trim(sTo.Text)) > 0 Then
            ' This is a plain string comparison, so it orders the numbers character by character.
            If sFrom.Text > sTo.Text Then
                MsgBox("Desde tem de ser menor ou igual ao Até", MsgBoxStyle.Exclamation)
                Exit Function
            End If
        End If

        ' Opens the headers and movement lines as shared. The order set on each table governs the
        ' seeks made below.
        Dim w_fTRA = DranovikX.XUSE(fPCFTRA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTRA1"))

        Dim w_fMOV = DranovikX.XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVA"))

        '---
        Dim w_ntmp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_SetOrder(sx_TagArea("TmpCdx1"))
        '---

        sx_Select(w_fTRA)

        ' A blank From starts at the first header. Otherwise the seek positions the cursor on
        ' From.
        If Len(Trim(sFrom.Text)) = 0 Then
            sx_GoTop()
        Else
            sx_Seek(sFrom.Text)
        End If

        Dim w_count As Object = 0
        Dim w_count2 As Object = 0

        ' Each header that has movement lines adds one temporary row per line. A header with no
        ' lines adds nothing.
        While sx_Eof() = False

            w_count += 1

            mNumber = sx_GetString("T_NUMBER")
            Dim mDescr As Object = sx_GetString("T_DESCR")
            Dim mOrigem As Object = sx_GetString("T_ORIGEM")

            mOper = sx_GetString("T_OPER")

            Dim mData = xx_GetDateString("T_DATE")

            sx_Select(w_fMOV)
            sx_Seek(mNumber)

            ' The inner loop ends at the first line whose number differs from the header's number,
            ' or at end of file.
            While sx_GetString("A_NUMBER") = mNumber And sx_Eof() = False
                mType = sx_GetString("A_TYPE")

                Dim mProd As Object = sx_GetString("A_PRODUCT")
                Dim mProdNm As Object = sx_GetString("A_DESC_1")
                mQuant = sx_GetDouble("A_QUANT")
                mUnit = sx_GetDouble("A_UNIT")

                w_count2 += 1

                '----------
                sx_Select(w_ntmp)
                sx_AppendBlank()

                sx_PutString("STRU", mNumber)
                sx_PutString("ORIGEM", mOrigem)
                sx_PutString("DESCR", mDescr)
                sx_PutString("OPER", mOper)
                sx_PutDateString("DATA", mData)


                ' Type "3" becomes an outgoing label and "0" becomes an incoming label. Any other
                ' code is copied unchanged.
                If mType = "3" Then
                    sx_PutString("TIPO", "- SAIDA")
                Else
                    If mType = "0" Then
                        sx_PutString("TIPO", "+ Entrada")
                    Else
                        sx_PutString("TIPO", mType)
                    End If

                End If


                sx_PutString("PROD", mProd)
                sx_PutString("PROD_NM", mProdNm)
                sx_PutDouble("QUANT", mQuant)
                sx_PutDouble("UNIT", mUnit)
                sx_PutDouble("DEC", mDec)
                '------------

                sx_Select(w_fMOV)

                sx_Skip(1)

            End While

            sx_Select(w_fTRA)

            sx_Skip(1)

            ' If the next header is past To, GoBottom followed by Skip(1) moves to end of file,
            ' and the outer loop stops. For example, with a To of "TR000010", a next header of
            ' "TR000011" ends the loop.
            If sx_Eof() = False Then
                If Len(Trim(sTo.Text)) > 0 Then
                    If sx_GetString("T_NUMBER") > sTo.Text Then
                        sx_GoBottom()
                        sx_Skip(1)
                    End If
                End If
            End If
        End While

        ' Closes every area, including the temporary table, before the report opens it.
        sx_CloseAll()

        ' This line is reached only after the whole range has been copied.
        mResult = "1"

        Return (True)

    End Function

End Class
