' Turns the client's selected request rows into a delivery note, a warehouse order and, for Bob
' and Pec, cut records. The selected rows are those with status "x" in the Bob, Pec or Other table
' that mSubFunction1 picks. The OK handler checks the client's balance against its credit limit
' and asks for a password when the limit is exceeded, then runs xValida, xGeraGR, xTransfer_Itens
' and xClear_Items in turn, and can then print the order and labels. xGeraGR writes the note and
' stamps its number and line on each selected row; xTransfer_Itens copies those stamped rows into
' the order table under a new order number, and xClear_Items removes them. The steps pass state
' through shared variables such as mGRNum, mPedNum, mCliCode, mLocalX and mErros, and through the
' flags on the rows.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Microsoft.VisualBasic
Imports Apollo.ApolloAPI

Public Class PCFL82_Processa_Pedido

    ''' <summary>
    ''' Path of the temporary print table, without its extension. The OK handler sets it, and both
    ''' xCriaTempFile (through its parameter) and xExtraiDados use it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set True by xValida, or by xGeraGR when the client is missing. The OK handler reads it after
    ''' each of those calls and stops before anything further is written.
    ''' </summary>
    Dim mErros As Boolean
    ''' <summary>
    ''' Counts the lines xGeraGR adds to the delivery note; xActualizaBobCor reads it afterwards to
    ''' detect an empty note.
    ''' </summary>
    Dim mCounter As Integer

    ''' <summary>
    ''' Fills the priority list with three texts that xTransfer_Itens later compares word for word,
    ''' and selects the middle one by default. It also finds the name of the delivery location in
    ''' mLocalX. Code "00" means the client's own address, so no name is looked up. Any other code
    ''' is searched in the alternate address table under client code plus location code, and a
    ''' missing entry gives an empty name.
    ''' </summary>
    Private Sub PCFL82_Processa_Pedido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sNivel.Items.Clear()
        sNivel.Items.Add("Prioridade Alta")
        sNivel.Items.Add("Prioridade Média")
        sNivel.Items.Add("Prioridade Baixa")
        sNivel.Text = "Prioridade Média"
        Me.StartPosition = FormStartPosition.CenterScreen

        sPrint.Checked = True
        ' Index 0 is stored as "T" on each order row; for one specific contributor it also sets
        ' the transport on the note. Any other index stores "L".
        sTransp.CheckedIndex = 0

        If mLocalX = "00" Then
            mLocNmX = ""
        Else
            ' The table is opened shared and closed again straight away, so nothing stays open
            ' while the form waits for the user.
            XUSE(fPCFALT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFALT1"))
            sx_Seek(mCliCode & mLocalX)
            If sx_Eof() = 0 Then
                mLocNmX = sx_GetString("A_LOC_NM")
            Else
                mLocNmX = ""
            End If
            sx_Close()
            MsgBox("Local: " & mCliCode & "+" & mLocalX & "=" & Trim(mLocNmX))
        End If

        ' The third observation box carries the location name into the note's third comment and
        ' into each order row's notes.
        sObs3.Text = mLocNmX

    End Sub

    ''' <summary>
    ''' Closes the form without writing to any table.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Loads the client's standard and second credit limits and their extra plafonds. A client
        ' that is not found gets zero for all four, so any positive balance then exceeds the
        ' limit.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mPlafond2 = sx_GetDouble("C_PLAFOND2")
            mPlafInt2 = sx_GetDouble("C_PLAF_IN2")
        Else
            mPlafond = 0 : mPlafInt = 0
            mPlafond2 = 0 : mPlafInt2 = 0
        End If
        sx_Close()

        xBalance(mCliCode)

        ' The value returned by xEncOpen is added into the balance total below, together with the
        ' value of the selected rows.
        Dim mEnc As Object = xEncOpen("no", mCliCode)

        mTotTransf = 0
        ' Sums the selected rows' value with VAT into mTotTransf, so the check also covers what
        ' this order is about to add.
        xCalcTransf()

        ' One specific contributor number is measured against the second balance and limit and
        ' must also pass the overdue-invoice test. Every other client uses the standard balance
        ' and limit.
        If Trim(mContrib) = "502884347" Then

            mBalTotal = Round(mBalance2 + mEnc + mTotTransf, 2)

            ' A False result ends processing here, before any password is asked for.
            If xTestFaturasMuitoAtrasadas(mCliCode, "Pedido") = False Then
                Exit Sub
            End If

            If mPlafInt2 = 0 Then
                Dim oPerc As Object = 15

                ' With no extra plafond, a 15 percent margin is allowed over the second limit. A
                ' limit of 10000 gives 10000 × (15 + 100) / 100 = 11500, so a balance total of
                ' 12000 asks for the password and 11400 does not.
                Dim yyPerc As Object = (oPerc + 100) / 100
                mLimite = mPlafond2 * yyPerc

                If mBalTotal > mLimite Then
                    mVal1 = mBalTotal : mVal2 = mLimite
                    mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito 2 standard em mais de " & CStr(oPerc) & "%"
                    mAutorizado = False

                    ' mVal1, mVal2 and mMsg carry the balance, the limit and the reason into the
                    ' dialog. Because mAutorizado is reset to False just before it opens,
                    ' processing goes on only if the flag is True once the dialog closes.
                    Dim yyPass As New PCFSYS_Pede_Password
                    yyPass.ShowDialog()

                    If mAutorizado = False Then
                        Exit Sub
                    Else
                        mAlreadyAsked = True
                    End If
                End If
            Else
                ' With an extra plafond the two amounts are added and no margin applies: 10000
                ' plus 2000 gives a limit of 12000.
                mLimite = mPlafond2 + mPlafInt2

                If mBalTotal > mLimite Then
                    mVal1 = mBalTotal : mVal2 = mLimite
                    mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito 2 standard mais o Plafond Extra"
                    mAutorizado = False

                    Dim yyPass As New PCFSYS_Pede_Password
                    yyPass.ShowDialog()

                    If mAutorizado = False Then
                        Exit Sub
                    Else
                        mAlreadyAsked = True
                    End If
                End If
            End If

        Else

            ' The same two cases as above, checked against the standard limit and the standard
            ' balance.
            mBalTotal = Round(mBalance + mEnc + mTotTransf, 2)

            If mPlafInt = 0 Then
                mLimite = mPlafond
                If mBalTotal > mLimite Then
                    mVal1 = mBalTotal : mVal2 = mLimite
                    mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard"
                    mAutorizado = False

                    Dim yyPass As New PCFSYS_Pede_Password
                    yyPass.ShowDialog()

                    If mAutorizado = False Then
                        Exit Sub
                    Else
                        mAlreadyAsked = True
                    End If
                End If
            Else
                mLimite = mPlafond + mPlafInt
                If mBalTotal > mLimite Then
                    mVal1 = mBalTotal : mVal2 = mLimite
                    mMsg = "O Cliente " & Trim(mCliCode) & " excedeu o Limite de Crédito standard mais o Plafond Extra"
                    mAutorizado = False

                    Dim yyPass As New PCFSYS_Pede_Password
                    yyPass.ShowDialog()

                    If mAutorizado = False Then
                        Exit Sub
                    Else
                        mAlreadyAsked = True
                    End If
                End If
            End If

        End If

        ' Validation runs after the credit check and before anything is written. On any error OK
        ' is disabled, so the selection cannot be sent again from this form.
        mErros = False : xValida()

        If mErros = True Then
            MsgBox("Erros - Não pode processar este pedido.", MsgBoxStyle.Critical)
            Me.btnOK.Enabled = False
            Exit Sub
        End If

        ' The order of these calls matters. xGeraGR stamps P_GRNUM and P_GRLIN on the selected
        ' rows, and xTransfer_Itens reads those values. xClear_Items deletes the selected rows, so
        ' it has to run last. A client missing from the client file makes no delivery note, and
        ' then nothing is transferred or deleted.
        xGeraGR()
        ' xGeraGR sets mErros only when the client record is missing, and in that case it has
        ' written no note, stock or order line.
        If mErros = True Then Exit Sub
        xTransfer_Itens()
        xClear_Items()
        MsgBox("Concluiu transferência para Pedidos ao Armazém", MsgBoxStyle.OkOnly)

        ' The printed order is built from the order rows written under mPedNum, so printing has to
        ' come after xTransfer_Itens.
        If sPrint.Checked = True Then
            '-------------------------------------------------------
            '           Imprime Dados
            '-------------------------------------------------------
            mNivel = "2"
            ' mNivel starts at "2", but xExtraiDados overwrites it with the priority stored on the
            ' last row it copies, and that value picks the title.
            w_file = mTempFolder & "T0000L34"
            xCriaTempFile(w_file)
            xExtraiDados()
            '------------------------------------------
            mReport = mPath8 & "CR_PCFL34PA.rpt" : mPrtFilter = "" : mSubRep = "" : mChangeSeq = False
            If mNivel = "1" Then
                mRepName = "Pedido " & mPedNum & " (Prioridade Alta)"
            ElseIf mNivel = "2" Then
                mRepName = "Pedido " & mPedNum & " (Prioridade Normal)"
            ElseIf mNivel = "3" Then
                mRepName = "Pedido " & mPedNum & " (Prioridade Baixa)"
            Else
                MsgBox("mNivel inválido")
            End If
            Dim yyForm1 As New CRPrint
            yyForm1.ShowDialog()
            yyForm1.Dispose()
        End If

        If sPrintEti.Checked = True Then
            ' The label report is filtered by the delivery note number that this run left in
            ' mGRNum.
            mReport = mPath8 & "CR_PCFL73G.rpt" : mPrtFilter = "{pcfmov.A_NUMBER}='" & mGRNum & "'" : mSubRep = "" : mChangeSeq = False
            mRepName = "Etiquetas"
            Me.Cursor = Cursors.WaitCursor
            Dim yyForm1 As New CRPrint
            yyForm1.ShowDialog()
            yyForm1.Dispose()
        End If

        ' The form is disposed only after processing and any printing have finished.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Copies each selected row into the warehouse order table under one new order number. It adds
    ''' the chosen priority and transport, the supplier reference and a zone. P_GRNUM and P_GRLIN
    ''' are copied as they stand, so xGeraGR must already have stamped them on the rows.
    ''' </summary>
    Function xTransfer_Itens()
        Dim w_ok As Object = 1
        ' Takes the next order number from the configuration table, with the record locked during
        ' the update. It repeats until the number is not yet in the order table, and each try
        ' commits its increment, so a number that is skipped stays used.
        Do While w_ok = 1
            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            sx_Rlock(sx_RecNo)
            mPedNum = sx_GetString("R_PARMNUM")
            Dim w_ultimo As Double = CDbl(Mid(mPedNum, 4, 5))
            ' Increments the five digits after the three-character prefix and keeps the leading
            ' zeros. For example, "ABC00041" gives 100001 + 41 = 100042, whose last five digits
            ' make "ABC00042".
            mPedNum = Mid(mPedNum, 1, 3) & Mid(CStr(100001# + w_ultimo), 2, 5)
            sx_PutString("R_PARMNUM", mPedNum)
            sx_Commit()
            sx_Close()
            mPed = XUSE(fPCFPED, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPED1"))
            sx_Seek(mPedNum)
            ' An end-of-file result of -1 means the seek found no order with this number, which
            ' ends the loop.
            If sx_Eof() = -1 Then
                w_ok = 0
            End If
            sx_Close()
        Loop

        ' mSubFunction1 picks which of the three request tables holds the selection; every routine
        ' here makes the same choice.
        If mSubFunction1 = "Bob" Then
            mPse = XUSE(fPCFPSB, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Pec" Then
            mPse = XUSE(fPCFPSP, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Other" Then
            mPse = XUSE(fPCFPSO, "EXCLUSIVE")
        End If
        mPed = XUSE(fPCFPED, "EXCLUSIVE")

        Dim mPro As Object : Dim mCli As Object
        Dim w_ref As Object : Dim w_desc As Object
        Dim w_locsuge As Object
        Dim w_bobsuge As Object
        Dim w_grlin As Object
        Dim w_enccli As Object
        Dim w_bobcli As Object
        Dim w_of As Object
        Dim w_zona As Object
        Dim w_notas1 As Object

        mPro = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' The work area is switched back to the request table at the end of each pass, because the
        ' product lookup and the append leave a different area current.
        sx_Select(mPse)
        sx_GoTop()
        Do While Not sx_Eof()
            '-----------------------------------------------------------------------------------
            '       Só processa se estiver com o status activo
            '-----------------------------------------------------------------------------------
            If sx_GetString("P_PED_STA") = "x" Then
                '------------------------
                mCli = sx_GetString("P_CLIENT")
                ' Client, order, product and location values are read again from each row, so each
                ' row keeps its own values even though the shared variables are reused.
                mCliName = sx_GetString("P_CLINAME")
                '------------------------
                mNumber = sx_GetString("P_ENCNUM")
                Dim w_linnc As Object = sx_GetString("P_ENCLIN")
                '------------------------
                mProduct = sx_GetString("P_PRODUCT")
                Dim w_barras As Object = sx_GetString("P_BARRAS")
                w_desc = sx_GetString("P_DESC")
                Dim w_embala As Object = sx_GetString("P_EMBALA")
                '------------------------
                mQuant = sx_GetDouble("P_QTY_PED")
                '------------------------
                mLocalX = sx_GetString("P_LOCAL")
                '------------------------
                w_bobsuge = sx_GetString("P_BOB_SUGE")
                w_locsuge = sx_GetString("P_LOC_SUGE")
                '------------------------
                mVend = sx_GetString("P_VEND")
                '------------------------
                w_notas1 = sx_GetString("P_NOTAS1")
                w_enccli = sx_GetString("P_ENCCLI")
                ' A value of "C" makes the order row's destination field read "CLIENTE".
                w_bobcli = sx_GetString("P_BOBCLI")
                '------------------------
                'DIRECT
                mGRNum = sx_GetString("P_GRNUM")
                ' This is the note number and line that xGeraGR stamped earlier in the same run.
                w_grlin = sx_GetString("P_GRLIN")
                w_of = sx_GetString("P_OF")
                '------------------------------------------------------------------------------------------------------
                sx_Select(mPro)
                ' A product missing from the product table leaves the supplier reference blank.
                sx_Seek(mProduct)
                If sx_Eof() = 0 Then
                    w_ref = sx_GetString("P_REF")
                Else
                    w_ref = ""
                End If
                '----------------------------------
                w_notas1 = Trim(sObs1.Text) & " " & Trim(sObs2.Text) & " " & Trim(sObs3.Text)
                '----------------------------------
                w_zona = xFindZona(w_locsuge)
                '----------------------------------
                sx_Select(mPed)
                ' The notes written to the order row are the three observation boxes joined by
                ' single spaces, not the notes read from the request row.
                sx_AppendBlank()

                ' The priority text maps to "1" for high, "3" for low and "2" for anything else,
                ' including the default middle entry.
                If sNivel.Text = "Prioridade Alta" Then
                    sx_PutString("P_NIVEL", "1")
                ElseIf sNivel.Text = "Prioridade Baixa" Then
                    sx_PutString("P_NIVEL", "3")
                Else
                    sx_PutString("P_NIVEL", "2")
                End If

                If sTransp.CheckedIndex = 0 Then
                    sx_PutString("P_TRANSP", "T")
                Else
                    sx_PutString("P_TRANSP", "L")
                End If

                If w_bobcli = "C" Then
                    sx_PutString("P_BOB_DEST", "CLIENTE")
                End If

                sx_PutString("P_PED_NUM", mPedNum)
                ' Each new order row gets status "A". The request rows keep "x" until xClear_Items
                ' removes them.
                sx_PutString("P_PED_STA", "A")
                sx_PutString("P_PED_OP", mOper)
                sx_PutDateString("P_PED_DT", Today)
                sx_PutString("P_PED_HR", TimeString)

                sx_PutString("P_ENCNUM", mNumber)
                sx_PutString("P_ENCLIN", w_linnc)

                sx_PutString("P_GRNUM", mGRNum)
                sx_PutString("P_GRLIN", w_grlin)
                sx_PutString("P_CLIENT", mCli)
                sx_PutString("P_CLINAME", mCliName)
                sx_PutString("P_PRODUCT", mProduct)
                sx_PutString("P_REFFORN", w_ref)
                sx_PutString("P_DESC", w_desc)
                sx_PutString("P_EMBALA", w_embala)
                sx_PutString("P_LOCAL", mLocalX)
                ' mLocNmX holds the name found when the form loaded, or the one xGeraGR refreshed
                ' from the alternate address table.
                sx_PutString("P_LOC_NM", mLocNmX)
                sx_PutString("P_BOB_SUGE", w_bobsuge)
                sx_PutString("P_LOC_SUGE", w_locsuge)
                sx_PutString("P_ZONA", w_zona)
                sx_PutDouble("P_QTY_PED", mQuant)
                sx_PutString("P_ENCCLI", w_enccli)
                sx_PutString("P_NOTAS1", w_notas1)
                sx_PutString("P_OF", w_of)
                sx_Commit()

            End If

            sx_Select(mPse)
            sx_Skip(1)
        Loop

        ' Closes every open area, including the request and order tables opened exclusive above.
        sx_CloseAll()

    End Function


    ''' <summary>
    ''' Removes the rows with status "x" from the request table chosen by mSubFunction1; rows with
    ''' any other status stay.
    ''' </summary>
    Function xClear_Items()
        '---------------
        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Other" Then
            XUSE(fPCFPSO, "EXCLUSIVE")
        End If
        '---------------
        sx_GoTop()
        Do While Not sx_Eof()
            If sx_GetString("P_PED_STA") = "x" Then
                sx_Delete()
            End If
            sx_Skip(1)
        Loop
        ' The rows are only marked as deleted in the loop; packing, done on the table opened
        ' exclusive, removes them from the file.
        sx_Pack()
        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Creates the delivery note. It writes a header from the client record and delivery location,
    ''' then one line per selected row, and for each line updates stock, the order line and the
    ''' request row. It then recalculates every order it touched and the note itself, and for Bob
    ''' and Pec it records the cuts. A missing client stops it before anything is written and sets
    ''' mErros.
    ''' </summary>
    Private Function xGeraGR()

        Dim mCli As Object, w_cli As Object
        Dim mName As Object
        Dim mAddr1 As Object, mAddr2 As Object
        Dim mCity As Object
        Dim mPostal As Object, mPtlNm As Object
        Dim mCountry As Object
        Dim mSin As Object
        Dim mStatus As Object
        Dim w_vend As Object
        Dim mDays As Object
        Dim mPlafond As Object
        Dim mPlafMoe As Object
        Dim mPlafInt As Object
        Dim mMethod As Object
        Dim mCCNum As Object
        Dim mDown As Object
        Dim w_condit As Object, w_ref As Object, w_dept As Object, w_dcarg_hr As Object
        Dim mLAddr_1 As Object, mLAddr_2 As Object
        Dim mLCity As Object
        Dim mLPostal As Object, mLPtlNm As Object
        Dim mLCountry As Object

        ' The client's address, payment, discount and day fields feed the header. Payment method
        ' "C" becomes "CHEQUE", "L" becomes "LETRA" and any other value becomes an empty text.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Eof() = 0 Then
            mName = sx_GetString("C_NAME")
            mAddr1 = sx_GetString("C_ADDR_1")
            mAddr2 = sx_GetString("C_ADDR_2")
            mCity = sx_GetString("C_CITY")
            mPostal = sx_GetString("C_POSTAL")
            mPtlNm = sx_GetString("C_PTL_NM")
            mCountry = sx_GetString("C_COUNTRY")
            mSin = sx_GetString("C_SIN")
            mStatus = sx_GetString("C_STATUS")
            w_vend = sx_GetString("C_VEND")
            mDays = sx_GetDouble("C_DAYS_PP")
            mPlafond = sx_GetDouble("C_PLAFOND")
            mPlafMoe = sx_GetString("C_PLAF_MOE")
            mPlafInt = sx_GetDouble("C_PLAF_INT")
            mMethod = sx_GetString("C_METHOD")
            If mMethod = "C" Then
                mCCNum = "CHEQUE"
            ElseIf mMethod = "L" Then
                mCCNum = "LETRA"
            Else
                mCCNum = ""
            End If
            mDown = sx_GetDouble("C_DOWN")
            sx_Close()
        Else
            MsgBox("Erro: Cliente " & mCliCode & " não existe", MsgBoxStyle.Critical, mSystemName)
            sx_Close()
            Me.btnOK.Enabled = False
            mErros = True
            Exit Function
        End If

        ' The loading and unloading places come from the first record of the configuration table.
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()
        Dim w_carg As Object = sx_GetString("R_CARG")
        Dim w_descarg As Object = sx_GetString("R_DCARG")
        Dim w_transp As Object = sx_GetString("R_TRANSP")
        sx_Close()

        ' The note's temporary number comes from a second configuration table, whose first record
        ' is locked while it is read and rewritten.
        XUSE(fPCFCNF2, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo)
        Dim w_temp As String = sx_GetString("R_TEMPNUM")
        ' A blank counter is seeded as "ZZ000000", so the first note becomes "ZZ000001". The
        ' digits from position 4 give 0, 100001 + 0 becomes "00001" once the leading "1" is
        ' dropped, and that is appended to the first three characters "ZZ0".
        If Len(Trim(w_temp)) = 0 Then
            sx_PutString("R_TEMPNUM", "ZZ000000")
            w_temp = "ZZ000000"
        End If
        Dim w_tempnum As Integer = CInt(Mid(w_temp, 4, 5))
        Dim w_new As Object = Mid(w_temp, 1, 3) & Mid(CStr(100001 + w_tempnum), 2, 5)
        sx_PutString("R_TEMPNUM", w_new)
        mGRNum = w_new
        sx_Close()

        Dim mAlt As Object = XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))

        ' Location "00" delivers to the client's own address. Any other code uses the alternate
        ' address, and falls back to the client's address when that code is not on file.
        If mLocalX = "00" Then
            '--------------------------------------------------
            '   Se local for 00 - utiliza as moradas
            '--------------------------------------------------
            mLAddr_1 = mAddr1
            mLAddr_2 = mAddr2
            mLCity = mCity
            mLPostal = mPostal
            mLPtlNm = mPtlNm
            mLCountry = mCountry
        Else
            sx_Select(mAlt)
            sx_Seek(mCliCode & mLocalX)
            If sx_Eof() = 0 Then
                mLocNmX = sx_GetString("A_LOC_NM")
                mLAddr_1 = sx_GetString("A_ADDR_1")
                mLAddr_2 = sx_GetString("A_ADDR_2")
                mLCity = sx_GetString("A_CITY")
                mLPostal = sx_GetString("A_POSTAL")
                mLPtlNm = sx_GetString("A_PTL_NM")
                mLCountry = sx_GetString("A_COUNTRY")
            Else
                mLAddr_1 = mAddr1
                mLAddr_2 = mAddr2
                mLCity = mCity
                mLPostal = mPostal
                mLPtlNm = mPtlNm
                mLCountry = mCountry
            End If
        End If

        sx_Close()

        XUSE(fPCFFCT, "RW")

        sx_AppendBlank()
        sx_PutString("F_TYPE", "G")
        sx_PutString("F_CLIENT", mCliCode)
        sx_PutString("F_NUMBER", mGRNum)
        sx_PutString("F_NAME", mName)
        sx_PutString("F_ADDR_1", mAddr1)
        sx_PutString("F_ADDR_2", mAddr2)
        sx_PutString("F_CITY", mCity)
        sx_PutString("F_POSTAL", mPostal)
        sx_PutString("F_PTL_NM", mPtlNm)
        sx_PutString("F_COUNTRY", mCountry)
        sx_PutString("F_SIN", mSin)
        ' Century display is switched on before the date fields are written.
        sx_SetCentury(-1)

        sx_PutDateString("F_INV_DT", Today.ToShortDateString)

        sx_PutString("F_CONDIT", w_condit)
        sx_PutString("F_METHOD", mMethod)
        sx_PutString("F_CC_NUM", mCCNum)
        sx_PutString("F_STATUS", "A")

        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)

        sx_PutDouble("F_DOWN", mDown)
        If mDown <> 0 Then
            sx_PutString("F_DOWN_TP", "2")
            sx_PutString("F_DOWN_X", "DESCONTO PP")
        End If
        sx_PutString("F_REF", w_ref)
        sx_PutString("F_COMM_1", sObs1.Text)
        sx_PutString("F_COMM_2", sObs2.Text)
        sx_PutString("F_COMM_3", sObs3.Text)
        sx_PutString("F_VEND", w_vend)
        sx_PutString("F_DEPT", w_dept)
        sx_PutDouble("F_DAYS_PP", mDays)
        sx_PutString("F_CARG", w_carg)

        sx_PutDateString("F_CARG_DT", Today.ToShortDateString)

        sx_PutString("F_CARG_HR", Now.ToLongTimeString)
        sx_PutString("F_DCARG", w_descarg)

        ' The unloading date is set to the day after today.
        sx_PutDateString("F_DCARG_DT", DateAdd(DateInterval.Day, 1, Today).ToShortDateString)

        sx_PutString("F_DCARG_HR", w_dcarg_hr)
        ' A fixed transport value is written only for the contributor that the credit check also
        ' treats separately, and only when transport index 0 is chosen.
        If Trim(mContrib) = "502884347" And sTransp.CheckedIndex = 0 Then
            sx_PutString("F_TRANSP", "14-29-XM")
        End If

        sx_PutString("F_MOEDA", "EUR")
        sx_PutDouble("F_CAMBIO", 1)
        sx_PutString("F_TAXA", "C")
        sx_PutDouble("F_ROUND", 2)
        sx_PutString("F_CLASS", "M")
        sx_PutString("F_STOCK_TP", "S")
        sx_PutDateString("F_DATE", Today.ToShortDateString)
        sx_PutString("F_TIME", Now.ToLongTimeString)
        sx_PutString("F_TERMID", "LW")
        sx_PutString("F_OPER", mOper)
        sx_PutString("F_LOCAL", mLocalX)
        sx_PutString("F_LADDR_1", mLAddr_1)
        sx_PutString("F_LADDR_2", mLAddr_2)
        sx_PutString("F_LCITY", mLCity)
        sx_PutString("F_LPOSTAL", mLPostal)
        sx_PutString("F_LPTL_NM", mLPtlNm)
        sx_PutString("F_LCOUNTRY", mLCountry)
        ' The record number of the new header is kept in mFctRec.
        mFctRec = sx_RecNo()
        sx_Commit()
        sx_Close()
        xLog("GERA", "GUIA REMESSA", mGRNum, mCliCode, "", "", "Processa Pedido Windows")
        '----------------------------------------------------------------------------------------
        '   Actualiza Items
        '----------------------------------------------------------------------------------------
        If mSubFunction1 = "Bob" Then
            ' All the tables the lines need are opened together and reached through their handles
            ' while the request table is walked.
            mPse = XUSE(fPCFPSB, "RW")
        ElseIf mSubFunction1 = "Pec" Then
            mPse = XUSE(fPCFPSP, "RW")
        ElseIf mSubFunction1 = "Other" Then
            mPse = XUSE(fPCFPSO, "RW")
        End If
        mMov = XUSE(fPCFMOV, "RW")
        Dim mPro As Object = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        mIcl = XUSE(fPCFICL, "RW")
        sx_SetOrder(sx_TagArea("PCFICL5"))

        sx_Select(mPse)
        sx_GoTop()
        mCounter = 0 'Vou contar items para mais tarde confirmar se foi criada uma GR com items!
        Dim mEncs As New List(Of String) ' the orders of the processed rows, recalculated at the end
        Do While Not sx_Eof()
            If sx_GetString("P_PED_STA") = "x" Then
                mProduct = sx_GetString("P_PRODUCT")
                Dim w_desc As Object = sx_GetString("P_DESC")
                Dim w_bobsuge As Object = sx_GetString("P_BOB_SUGE")
                Dim w_locsuge As Object = sx_GetString("P_LOC_SUGE")
                mVend = sx_GetString("P_VEND")
                mQuant = sx_GetDouble("P_QTY_PED")
                mNumber = sx_GetString("P_ENCNUM")
                If Not mEncs.Contains(mNumber) Then mEncs.Add(mNumber)
                Dim w_enclin As Object = sx_GetString("P_ENCLIN")
                Dim w_embala As Object = sx_GetString("P_EMBALA")
                mUnit = sx_GetDouble("P_UNIT")
                mDesct1 = sx_GetDouble("P_DESCT1")
                mDesct2 = sx_GetDouble("P_DESCT2")
                mDesct3 = sx_GetDouble("P_DESCT3")
                mDesct4 = sx_GetDouble("P_DESCT4")
                Dim w_iva As Object = sx_GetDouble("P_IVA")
                Dim w_un As Object = sx_GetString("P_UN")
                Dim w_km As Object = sx_GetString("P_KM")
                Dim w_enccli As Object = sx_GetString("P_ENCCLI")
                Dim w_of As Object = sx_GetString("P_OF")

                ' Finds the last used line number of this note on the movement tag, seeking type
                ' "2" plus the note number. A note with no lines starts at "002"; after that the
                ' number grows by two, so "004" gives 4 + 1002 = 1006, written as "006".
                Dim w_last As Object = Space(3)

                sx_Select(mMov)
                sx_SetOrder(sx_TagArea("PCFMOVB"))
                sx_Seek("2" & mGRNum)
                Do While sx_GetString("A_NUMBER") = mGRNum And Not sx_Eof()
                    If sx_GetString("A_LINHA") <> Space(3) Then
                        w_last = sx_GetString("A_LINHA")
                    End If
                    sx_Skip(1)
                Loop
                If w_last = Space(3) Then
                    w_last = "002"
                Else
                    w_last = Mid(CStr(CInt(w_last) + 1002), 2, 3)
                End If

                sx_Select(mMov)
                sx_AppendBlank()
                sx_PutString("A_TYPE", "2")
                sx_PutString("A_DOC_TP", "G")
                sx_PutString("A_CLIENT", mCliCode)
                sx_PutString("A_NUMBER", mGRNum)
                sx_PutString("A_LINHA", w_last)
                sx_PutString("A_PRODUCT", mProduct)
                sx_PutString("A_UN", w_un)
                sx_PutString("A_KM", w_km)
                sx_PutString("A_DESC_1", w_desc)
                sx_PutString("A_DESC_4", w_of)
                ' For packaging "BOB" or "PEC" the suggested bobine gets the prefix "BOB/";
                ' xActualizaBobCor later skips those four characters.
                If w_embala = "BOB" Then
                    sx_PutString("A_DESC_2", "BOB/" & w_bobsuge)
                ElseIf w_embala = "PEC" Then
                    sx_PutString("A_DESC_2", "BOB/" & w_bobsuge)
                Else
                    sx_PutString("A_DESC_2", w_bobsuge)
                End If
                sx_PutString("A_DESC_3", w_locsuge)
                sx_PutString("A_VEND", mVend)
                sx_PutDateString("A_DATE", Today.ToShortDateString)

                sx_PutDateString("A_DATE_DOC", Today.ToShortDateString)

                sx_PutDouble("A_QUANT", mQuant)
                sx_PutDouble("A_UNIT", mUnit)
                sx_PutDouble("A_DESCT", mDesct1)
                sx_PutDouble("A_DESCT2", mDesct2)
                sx_PutDouble("A_DESCT3", mDesct3)
                sx_PutDouble("A_DESCT4", mDesct4)
                ' From the date in mIva7Changed onward, any nonzero VAT rate is replaced by 23; a
                ' zero rate is kept.
                If w_iva <> 0 Then
                    If Today >= mIva7Changed Then
                        w_iva = 23
                    End If
                End If
                sx_PutDouble("A_IVA", w_iva)
                sx_PutString("A_IVA_TP", "+")
                sx_PutString("A_STATUS", "A")
                sx_PutString("A_CONDIT", w_condit)
                sx_PutString("A_MOEDA", "EUR")
                sx_PutDouble("A_CAMBIO", 1)
                sx_PutString("A_TAXA", "C")
                sx_PutDouble("A_ROUND", mDec)
                sx_PutString("A_STOCK_TP", "S")
                sx_PutString("A_CONTRIB", mSin)
                sx_PutString("A_ENCNUM", mNumber)
                sx_PutString("A_ENCLIN", w_enclin)
                sx_PutString("A_CLIENC", w_enccli)
                sx_PutString("A_BOBINE", w_bobsuge)
                sx_PutString("A_GRUPO", "M")
                sx_PutString("A_LOC", "A")
                sx_PutString("A_UOPER", mOper)
                sx_PutString("A_UTERM", mTermId)
                sx_PutDateString("A_UDATE", Now.ToShortDateString)
                sx_PutString("A_UTIME", Now.ToShortTimeString)
                sx_PutString("A_UPROG", "W/L82")
                sx_Commit()
                '
                xLog("ADICIONOU", "ITEM GUIA REMESSA", mGRNum, mCliCode, mProduct, Str(mQuant), "Processa Pedido Windows")
                '
                Dim mGrupo As Object, mEPMC As Object, mCabo As Object, mWeight As Object, mWeight2 As Object
                ' Locks the product and moves its stock. For 5 units with P_EPMC at 2.40,
                ' P_STK_QUA drops by 5, P_STK_OUT rises by 5 and P_STK_ACT drops by 5 × 2.40 = 12.
                sx_Select(mPro)
                sx_Seek(mProduct)
                If sx_Eof() = 0 Then
                    sx_Rlock(sx_RecNo)
                    mGrupo = sx_GetString("P_GRUPO")
                    mEPMC = sx_GetDouble("P_EPMC")
                    mCabo = sx_GetString("P_CABO")
                    mWeight = sx_GetDouble("P_WEIGHT")
                    mWeight2 = sx_GetDouble("P_WEIGHT2")
                    Dim mQtCh As Object = sx_GetDouble("P_STK_QUA") - mQuant
                    Dim mStkOut As Object = sx_GetDouble("P_STK_OUT") + mQuant
                    Dim mSACh As Object = sx_GetDouble("P_STK_ACT") - mQuant * mEPMC
                    sx_PutDouble("P_STK_QUA", mQtCh)
                    sx_PutDouble("P_STK_OUT", mStkOut)
                    sx_PutDouble("P_STK_ACT", mSACh)
                    sx_Commit()
                Else
                    ' A missing product leaves cost zero, cable flag "N" and a blank group on the
                    ' note line.
                    mEPMC = 0 : mCabo = "N" : mGrupo = " "
                End If

                ' The movement record just appended is still the current one in its area, so these
                ' fields complete that same line.
                sx_Select(mMov)
                sx_PutDouble("A_CUSTOS", mEPMC)
                sx_PutString("A_CABO", mCabo)
                sx_PutDouble("A_PESO", mWeight)
                sx_PutDouble("A_PESO2", mWeight2)
                sx_PutString("A_GRUPO_P", mGrupo)
                sx_Commit()
                sx_Select(mIcl)
                ' The order line key is the order number, then the product padded or cut to 16
                ' characters, then the order line number.
                Dim mKeyIcl As Object = mNumber & Mid(mProduct & Space(16), 1, 16) & w_enclin
                sx_Seek(mKeyIcl)
                If sx_Eof() = 0 Then
                    Dim mEnt As Object = sx_GetDouble("I_ENTREGUE")
                    Dim mFalta As Object = sx_GetDouble("I_FALTA")
                    ' Delivered rises and missing falls by the quantity sent. Once missing reaches
                    ' zero or less, the order line is closed with status "C"; for example, 10
                    ' missing and 10 sent gives 0, and the line closes.
                    sx_PutDouble("I_ENTREGUE", mEnt + mQuant)
                    sx_PutDouble("I_FALTA", mFalta - mQuant)
                    sx_PutString("I_DOC", mGRNum)
                    sx_PutString("I_DOCLIN", w_last)
                    sx_PutDateString("I_DOC_DT", Today.ToShortDateString)
                    mFalta = sx_GetDouble("I_FALTA")
                    If mFalta <= 0 Then
                        sx_PutString("I_STATUS", "C")
                    End If
                    sx_Commit()
                Else
                    ' A missing order line is logged and shown, but the note line and the stock
                    ' change already written stay as they are.
                    Dim w_error As Object = "Não encontra " & mNumber & "/" & w_enclin
                    xLog("ACTUALIZA", "ITEM ENCOMENDA", mGRNum, mCliCode, mProduct, "", w_error)
                    MsgBox("Não encontra a linha da encomenda " & mKeyIcl, MsgBoxStyle.Critical)
                End If

                ' Stamping the note number and line on the request row is what lets
                ' xTransfer_Itens copy them into the order.
                sx_Select(mPse)
                '----------------------------------------------------------------------------------------------
                sx_Rlock(sx_RecNo)
                sx_PutString("P_GRNUM", mGRNum)
                sx_PutString("P_GRLIN", w_last)
                sx_Commit()
                '--------------------------------
                mCounter = mCounter + 1
            End If
            sx_Select(mPse)
            sx_Skip(1)
        Loop

        sx_CloseAll()
        ' A count of zero means the header was written but no selected row produced a line.
        If mCounter = 0 Then
            MsgBox("Foi criada uma GR sem items! Pode ter ocorrido um erro de escrita. Por favor verifique.", MsgBoxStyle.Exclamation)
        End If

        ' The rows may belong to several orders, so each of them is recalculated.
        For Each mEnc In mEncs : xCalcEncCli(mEnc) : Next
        ' The note itself is recalculated once all its lines exist.
        xCalcDocCli(mGRNum)

        ' Cut records are made only for Bob and Pec selections.
        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            xActualizaBobCor(mGRNum)
        End If

    End Function

    ''' <summary>
    ''' Records one cut for each line of the given note. For each line it draws a new cut number,
    ''' appends a cut record, refreshes the bobine named on the line, and writes the cut number back
    ''' on the line. At the end it checks the counts and calls xLimpaVirtuais.
    ''' </summary>
    Function xActualizaBobCor(ByVal mGRNum)

        Dim w_count As Object = 0
        mMov = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))
        sx_GoTop()
        mBob = XUSE(fPCFBOB, "RW")
        sx_SetOrder(sx_TagArea("PCFBOB1"))
        mCor = XUSE(fPCFCOR, "RW")
        sx_SetOrder(sx_TagArea("PCFCOR2"))
        mIcl = XUSE(fPCFICL, "RW")
        sx_SetOrder(sx_TagArea("PCFICL1"))

        sx_Select(mMov)
        sx_Seek("2" & mGRNum)
        ' Walks the note's movement lines in tag PCFMOV2 order until the type, the number or the
        ' end of file changes.
        Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mGRNum And sx_Eof() = 0
            mCliCode = sx_GetString("A_CLIENT")
            Dim w_linha As Object = sx_GetString("A_LINHA")
            mProduct = sx_GetString("A_PRODUCT")
            Dim w_desc1 As Object = sx_GetString("A_DESC_1")
            ' Skips the four-character "BOB/" prefix that xGeraGR wrote in the second description
            ' and keeps up to 20 characters of the bobine code.
            Dim w_bobine As Object = Mid(sx_GetString("A_DESC_2"), 5, 20)
            Dim w_local As Object = sx_GetString("A_DESC_3")
            mVend = sx_GetString("A_VEND")
            Dim w_data As Object = xx_GetDateString("A_DATE")
            mQuant = sx_GetDouble("A_QUANT")
            mUnit = sx_GetDouble("A_UNIT")
            mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            Dim w_encnum As Object = sx_GetString("A_ENCNUM")
            ' The line's record number is saved because the configuration, cut and bobine work
            ' moves the position elsewhere.
            Dim tt As Object = sx_RecNo()
            '--------------------
            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            sx_Rlock(sx_RecNo)
            Dim w_cor As Object = sx_GetString("R_CORNUM")
            ' Increments the eight-digit cut counter and keeps the leading zeros: "00000123" plus
            ' 100000001 gives 100000124, whose last eight digits are "00000124".
            Dim w_val As Double = Mid(w_cor, 1, 8)
            w_cor = Mid(CStr(100000001 + w_val), 2, 8)
            sx_PutString("R_CORNUM", w_cor)
            sx_Commit()
            sx_Close()

            sx_Select(mCor)
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("C_PRODUCT", mProduct)
            sx_PutString("C_BOBINE", w_bobine)
            sx_PutString("C_TYPE", "-")
            sx_PutDateString("C_DATE", Today.ToShortDateString)
            sx_PutString("C_TIME", Now.ToLongTimeString)
            sx_PutString("C_VEND", mVend)
            sx_PutString("C_CLIENT", mCliCode)
            ' The note number is stored in the cut's C_ENCNUM field and the note line in C_LINHA.
            sx_PutString("C_ENCNUM", mGRNum)
            sx_PutString("C_LINHA", w_linha)
            sx_PutDouble("C_QUANT", mQuant)
            sx_PutString("C_CORNUM", w_cor)
            sx_PutDateString("C_UDATE", Today.ToShortDateString)
            sx_PutString("C_UTIME", Now.ToLongTimeString)
            sx_PutString("C_UOPER", mOper)
            sx_PutString("C_UTERM", "LW")
            sx_Commit()

            sx_Select(mBob)
            sx_SetOrder(sx_TagArea("PCFBOB1"))
            ' Bobines are found by bobine code followed by product code.
            sx_Seek(w_bobine & mProduct)
            If sx_Eof() = 0 Then
                ' mQtyActual is set to zero before xCalcBob and read after it. When it is zero or
                ' less and the bobine code has no "*", xKill is called for that bobine.
                mQtyActual = 0
                xCalcBob(w_bobine, mProduct)
                If mQtyActual <= 0 And InStr(w_bobine, "*") = 0 Then xKill(w_bobine)
            Else
                MsgBox("ERRO: Não encontra Bobine " & w_bobine & mProduct, MsgBoxStyle.Critical)
            End If

            sx_Select(mMov)
            sx_SetOrder(sx_TagArea("PCFMOV2"))
            ' Returns to the saved line before writing the cut number and skipping on, since the
            ' bobine step may have moved the position.
            sx_Go(tt)
            sx_Rlock(sx_RecNo)
            sx_PutString("A_CORNUM", w_cor)
            sx_Commit()

            w_count = w_count + 1

            sx_Skip(1)

        Loop
        sx_CloseAll()

        ' mCounter comes from xGeraGR. Only when it is zero is an empty note reported and logged;
        ' in that case a different count of cuts made here is reported as well.
        If mCounter = 0 Then
            MsgBox("ATENÇÃO: Guia de Remessa vazia. Possível problema com os Indíces do PCFMOV", MsgBoxStyle.Critical)
            xLog("GERA", "GR PEDIDO ARMAZÉM", mGRNum, mCliCode, "", "GR VAZIA", "")
            If w_count <> mCounter Then
                MsgBox("ATENÇÃO: Nº de Cortes e Nº de Itens da GR não correspondem!", MsgBoxStyle.Critical)
                xLog("GERA", "GR PEDIDO ARMAZÉM", mGRNum, "", "", "FALTAM CORTES", "")
            End If
        End If

        xLimpaVirtuais()

    End Function

    ''' <summary>
    ''' Rebuilds the temporary print table. It deletes the old table and its index and creates the
    ''' fields in FoxPro format. It then reopens the table exclusive and builds one index tag.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        '-------------------------------------------
        '   Elimina Tabela Temporária
        '-------------------------------------------
        System.IO.File.Delete(w_file & ".DBF")
        Dim w_CDX As String = w_file & ".CDX"
        System.IO.File.Delete(w_CDX)
        '-------------------------------------------
        Dim w_Ok As Object : Dim w_Fields As Integer = 40
        ' The field count of 40 passed here equals the number of fields defined below.
        w_Ok = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_Fields)

        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLINAME", "C", 35, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("LINHA", "C", 3, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("DESC2", "C", 40, 0)
        sx_CreateField("DESC3", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("MESPREV", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("FALTA", "N", 12, 0)
        sx_CreateField("STOCK", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        sx_CreateField("UN", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("TAXAIVA", "N", 2, 0)
        sx_CreateField("DESCT1", "N", 10, 2)
        sx_CreateField("DESCT2", "N", 10, 2)
        sx_CreateField("DESCT3", "N", 10, 2)
        sx_CreateField("DESCT4", "N", 10, 2)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("TOT", "N", 12, 2)
        '-------------------------------------
        sx_CreateField("BOBINE", "C", 20, 0)
        sx_CreateField("LOCAL", "C", 2, 0)
        sx_CreateField("LOC_NM", "C", 20, 0)
        sx_CreateField("LOC_SUGE", "C", 20, 0)
        sx_CreateField("OBS", "C", 50, 0)
        sx_CreateField("ENCCLI", "C", 20, 0)
        sx_CreateField("TRANSP", "C", 1, 0)
        sx_CreateField("BOBDEST", "C", 10, 0)
        sx_CreateField("OF", "C", 15, 0)
        sx_CreateExec()

        sx_Close()
        w_Ok = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS turns the date into yyyymmdd text, so the key sorts by client, then date, then
        ' product.
        w_Ok = sx_IndexTag(w_CDX, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0, 0, "")

        sx_Close()
    End Function

    ''' <summary>
    ''' Copies every order row of mPedNum into the temporary table for the printed order. It seeks
    ''' the number on the first tag and stops when P_PED_NUM changes, so it expects rows of one
    ''' order to sit together in that tag.
    ''' </summary>
    Function xExtraiDados()
        mPed = XUSE(fPCFPED, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPED1"))
        mTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(mPed)
        sx_Seek(mPedNum)
        Do While sx_GetString("P_PED_NUM") = mPedNum And sx_Eof() = 0
            Dim w_cli As Object
            mNumber = sx_GetString("P_ENCNUM")
            ' mNivel ends up holding the last row's priority, which the OK handler uses for the
            ' report title.
            mNivel = sx_GetString("P_NIVEL")
            w_cli = sx_GetString("P_CLIENT")
            mCliName = sx_GetString("P_CLINAME")
            mProduct = sx_GetString("P_PRODUCT")
            Dim w_desc As Object = sx_GetString("P_DESC")
            Dim w_embala As Object = sx_GetString("P_EMBALA")
            Dim w_bobsuge As Object = sx_GetString("P_BOB_SUGE")
            Dim w_locsuge As Object = sx_GetString("P_LOC_SUGE")
            mQuant = sx_GetDouble("P_QTY_PED")
            Dim w_data As Date
            ' A date whose text starts with a space is treated as empty and replaced by xNodate.
            If Mid(CStr(sx_GetString("P_PED_DT")), 1, 1) = Space(1) Then
                w_data = CDate(xNodate)
            Else
                w_data = xx_GetDateString("P_PED_DT")
            End If
            Dim w_enccli As Object = sx_GetString("P_ENCCLI")
            Dim w_transp As Object = sx_GetString("P_TRANSP")
            Dim w_bobdest As Object = sx_GetString("P_BOB_DEST")
            mLocalX = sx_GetString("P_LOCAL")
            mLocNmX = sx_GetString("P_LOC_NM")
            Dim w_of As Object = sx_GetString("P_OF")

            sx_Select(mTmp)
            sx_AppendBlank()
            '------------------------------------------------------------------------------------------
            sx_PutString("NUMERO", mNumber)
            sx_PutString("CLIENTE", w_cli)
            sx_PutString("CLINAME", mCliName)
            sx_PutString("PRODUTO", mProduct)
            sx_PutString("DESC", w_desc)
            sx_PutString("EMBALA", w_embala)
            ' The suggested bobine and location go into the second and third description fields of
            ' the print table.
            sx_PutString("DESC2", w_bobsuge)
            sx_PutString("DESC3", w_locsuge)
            sx_PutDateString("DATA", w_data.ToShortDateString)

            sx_PutDouble("QUANT", mQuant)
            sx_PutString("ENCCLI", w_enccli)
            sx_PutString("TRANSP", w_transp)
            sx_PutString("BOBDEST", w_bobdest)
            sx_PutString("LOCAL", mLocalX)
            sx_PutString("LOC_NM", mLocNmX)
            sx_PutString("OF", w_of)
            '------------------------------------------------------------------------------------------
            sx_Commit()

            sx_Select(mPed)
            sx_Skip(1)
        Loop

        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Totals the value with VAT of the selected rows into mTotTransf for the credit check. Tag 4
    ''' is positioned by a seek on "x". The loop stops at the first row whose status is no longer
    ''' "x" or at end of file, so it expects the tag to order rows by status first.
    ''' </summary>
    Function xCalcTransf()

        If mSubFunction1 = "Bob" Then
            mPse = XUSE(fPCFPSB, "RW")
            sx_SetOrder(sx_TagArea("PCFPSB4"))
        ElseIf mSubFunction1 = "Pec" Then
            mPse = XUSE(fPCFPSP, "RW")
            sx_SetOrder(sx_TagArea("PCFPSP4"))
        ElseIf mSubFunction1 = "Other" Then
            mPse = XUSE(fPCFPSO, "RW")
            sx_SetOrder(sx_TagArea("PCFPSO4"))
        End If

        mTotTransf = 0
        sx_Seek("x")
        Do While sx_GetString("P_PED_STA") = "x" And sx_Eof() = 0
            mQuant = sx_GetDouble("P_QTY_PED")
            mUnit = sx_GetDouble("P_UNIT")
            mDesct1 = sx_GetDouble("P_DESCT1")
            mDesct2 = sx_GetDouble("P_DESCT2")
            mDesct3 = sx_GetDouble("P_DESCT3")
            mDesct4 = sx_GetDouble("P_DESCT4")
            Dim w_iva As Object = sx_GetDouble("P_IVA")
            Dim w_ivatp As Object = sx_GetString("P_IVA_TP")

            ' After each call the item's value with VAT is read from mValComIva. The quantity, the
            ' unit price, four discounts and the VAT are passed in euros at rate 1.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, w_ivatp, w_iva, "EUR", 1)

            mTotTransf = mTotTransf + mValComIva

            sx_Select(mPse)
            sx_Skip(1)
        Loop
        sx_CloseAll()

    End Function

    ''' <summary>
    ''' Checks each selected row's product before anything is written. The product must be in the
    ''' product table. For Bob and Pec it must also have a supplier reference with a barcode entry
    ''' under that reference followed by "BOB" or, failing that, "ROL". Each failure shows a message
    ''' and sets mErros, and the loop goes on, so every problem is reported in one pass.
    ''' </summary>
    Function xValida()
        '---------------
        If mSubFunction1 = "Bob" Then
            mPse = XUSE(fPCFPSB, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Pec" Then
            mPse = XUSE(fPCFPSP, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Other" Then
            mPse = XUSE(fPCFPSO, "EXCLUSIVE")
        End If
        '---------------
        Dim mPro As Object = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        Dim mPsiBar As Object = XUSE(fPSIBAR, "SHARE")
        sx_SetOrder(sx_TagArea("PSIBAR2"))

        sx_Select(mPse)
        sx_GoTop()
        Do While Not sx_Eof()
            If sx_GetString("P_PED_STA") = "x" Then
                mProduct = sx_GetString("P_PRODUCT")
                '----------------------------------------------------------------------------------------
                sx_Select(mPro)
                sx_Seek(mProduct)
                If sx_Eof() = -1 Then
                    MsgBox("Produto " & mProduct & " não existe no ficheiro de Produtos", MsgBoxStyle.Exclamation)
                    mErros = True
                Else
                    ' Other selections skip the reference and barcode checks.
                    If mSubFunction1 <> "Other" Then
                        Dim xRef As Object = sx_GetString("P_REF")
                        If Trim(xRef) = "" Then
                            MsgBox("Falta referência de fornecedor na ficha do " & mProduct, MsgBoxStyle.Exclamation)
                            mErros = True
                        Else
                            '------------------------------------------ 
                            sx_Select(mPsiBar)
                            sx_Seek(Trim(xRef) & "BOB")
                            If sx_Eof() = -1 Then
                                sx_Seek(Trim(xRef) & "ROL")
                                ' Reached only when the "BOB" entry is missing; a result other
                                ' than 0 means the "ROL" entry is missing too.
                                If sx_Eof() <> 0 Then
                                    MsgBox("Não existe código de barras para a referência " & xRef, MsgBoxStyle.Exclamation)
                                    mErros = True
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            sx_Select(mPse)
            sx_Skip(1)
        Loop

        sx_CloseAll()

    End Function

End Class
