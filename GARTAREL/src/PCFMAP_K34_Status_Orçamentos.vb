' Builds a filtered list of budgets (orçamentos) by status and hands it to a report viewer. On
' load the form fills client and vendor combos with codes, ticks all five status boxes and
' defaults the date range to the current month up to today. Each combo can widen to list names
' instead; collapsing it, entering the vendor box or focusing Print turns a chosen name back into
' its code. Print builds an xBase filter and recreates a temporary table. It then copies matching
' budget rows into that table and sets the shared report globals before opening CRPrint.
Imports System.Data.OleDb
Imports System.IO
Imports Apollo.ApolloAPI
Public Class PCFMAP_K34_Status_Orçamentos
    ''' <summary>
    ''' Narrow and wide combo widths: the code compares against these to tell whether a combo is
    ''' listing codes (mWid1) or names (mWid2).
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312

    ''' <summary>
    ''' Vertical positions of the client (mTop1) and vendor (mTop2) toggle buttons; mLef and mRig
    ''' are their horizontal positions in narrow and wide mode.
    ''' </summary>
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104

    Dim mLef As Integer = 208
    Dim mRig As Integer = 412

    Dim w_file As String

    Private Sub PCFMAP_K34_Status_Orçamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Preenche Cliente
        sCliCode.Items.Clear()
        xUse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Call sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            Call sx_Skip(1)
        End While
        Call sx_Close()
        ' Preenche Vendedor
        sVendCode.Items.Clear()
        xUse(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Call sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            Call sx_Skip(1)
        End While
        Call sx_Close()
        ' Incializa
        SitA.Checked = True
        SitB.Checked = True
        SitC.Checked = True
        SitD.Checked = True
        SitX.Checked = True
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        ' Builds the first day of the current month as text, e.g. month 3 gives "1 /3/" followed
        ' by the year.
        sDateFrom.Text = "1 /" & Month(Today) & "/" & Year(Today)
        sDateTo.Text = Today()
    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' Preenche Cliente
        sCliCode.Items.Clear()
        xUse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Call sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            Call sx_Skip(1)
        End While
        Call sx_Close()
        ' Preenche Vendedor
        sVendCode.Items.Clear()
        xUse(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        Call sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            Call sx_Skip(1)
        End While
        Call sx_Close()
        ' Dimensões
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        ' Filtros
        mPrtFilter = ""
        ' Report Name
        mRepName = "Lista de Orçamentos"
        ' Client filter
        If sCliCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter & " .and. "
            End If
            mPrtFilter = mPrtFilter & "K_CLIENT = '" & Mid(sCliCode.Text, 1, 8) & "'"
        End If
        ' Vendedor filter
        If sVendCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter & " .and. "
            End If
            mPrtFilter = mPrtFilter & "K_VEND = '" & Mid(sVendCode.Text, 1, 4) & "'"
        End If
        ' Usa ficheiro temporário
        w_file = mTempFolder & "T0000K32"
        xCriaTempFile(w_file)
        xExtraiDados()
        ' Ordem
        mSelectedSort = "SIT"
        ' Report File
        mReport = mPath8 & "CR_PCFK34.rpt"
        mSubRep = ""
        ' Zera Filter
        mPrtFilter = ""
        ' Seq Change
        mChangeSeq = True
        '
        Me.Cursor = Cursors.Default
        '
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
        Else
            ' The viewer is modal; after it closes the form disposes itself.
            Dim viewer As New CRPrint
            viewer.ShowDialog()
            viewer.Dispose()
            MyBase.Dispose()
            Exit Sub
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
    Function xPosCli()
        'Position Control
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim wCli As String = sCliCode.Text
        ' Get Cli Code
        xUse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name is padded or cut to exactly 35 characters before seeking on order NORVALIA2.
        sx_Seek(Mid(wCli & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)
        Dim wVend As String = Trim(sVendCode.Text)
        xUse(fPCFVEN, "SHARE")
        ' Quotes the name with double quotes when it contains an apostrophe, so a name like O'Neil
        ' becomes A_NAME = "O'Neil" and stays a valid expression. When no vendor matches, the
        ' combo is blanked.
        Dim wQ As String = If(InStr(wVend, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & wQ & wVend & wQ, 0, 0) Then
            wVend = sx_GetString("A_CODE")
        Else
            wVend = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = wVend
        sVendCode.Refresh()
    End Function
    ''' <summary>
    ''' The ByRef parameter hides the form field of the same name; callers pass the form's w_file.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        'Os ficheiros TMP
        File.Delete(w_file & ".DBF")
        Dim cChave As String
        cChave = w_file & ".CDX"
        File.Delete(cChave)
        Dim nRet As Object = Nothing
        Dim nOption As Integer = 17
        nRet = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, nOption)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)              ' Cliente
        sx_CreateField("NUMERO", "C", 8, 0)             ' Numero do Orçamento
        sx_CreateField("DATA", "D", 8, 0)               ' Data do Orçamento
        sx_CreateField("MES_ORC", "C", 7, 0)            ' Mês do Orçamento
        sx_CreateField("SIT", "C", 1, 0)                ' Situação
        sx_CreateField("SIT_DT", "D", 8, 0)             ' Data da Situação
        sx_CreateField("MES_SIT", "C", 7, 0)            ' Mês da Situação
        sx_CreateField("VEND", "C", 4, 0)               ' Vendedor
        sx_CreateField("LIQ", "N", 12, 2)               ' Total Liquido
        sx_CreateField("IVA", "N", 12, 2)               ' Imposto
        sx_CreateField("PEDIDO", "D", 8, 0)             ' Data do Pedido
        sx_CreateField("ML_DATE", "D", 8, 0)
        sx_CreateField("ML_HOUR", "C", 8, 0)
        sx_CreateField("ML_OPER", "C", 4, 0)
        sx_CreateField("ML_ADDR", "C", 40, 0)
        sx_CreateField("OBS", "C", 50, 0)
        ' Create .dbf
        sx_CreateExec()
        Call sx_Close()
        ' Abre o ficheiro de CRIT
        nRet = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' Cria indices
        nRet = sx_IndexTag(cChave, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        Call sx_Close()
    End Function

    ''' <summary>
    ''' Needs mPrtFilter set and the temporary table built by xCriaTempFile. Two work areas are open
    ''' at once: wArea1 is the queried budget table and wArea2 the temporary output. Each pass reads
    ''' from area 1, may append to area 2, then reselects area 1 before skipping.
    ''' </summary>
    Function xExtraiDados()
        Dim nRet As Object = Nothing
        Dim wCnt As Object
        Dim wArea1, wArea2 As Object
        ' Abre o ficheiro de ORÇAMENTOS
        wArea1 = xUse(fPCFORC, "SHARE")
        ' Query
        nRet = sx_Query(mPrtFilter)
        wCnt = sx_RecCount()
        ' Abre o ficheiro TEMP
        wArea2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ' Ordem
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Primeira Area (Original)
        sx_Select(wArea1)
        Call sx_GoTop()
        ' Report Progress
        Dim wPos As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar advances once per 50 records. With 1234 queried records the maximum becomes 25,
        ' and the value reaches 24 at record 1200 before being forced to the maximum after the
        ' loop.
        UltraProgressBar1.Maximum = wCnt / 50
        While sx_Eof() = 0
            wPos = wPos + 1
            If (wPos Mod 50) = 0 Then
                UltraProgressBar1.Value = wPos / 50
                UltraProgressBar1.Refresh()
            End If
            ' Get Orçamentos
            Dim wK_CLIENT As Object = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            mNumber = sx_GetString("K_ORCAM")
            mStatus = sx_GetString("K_STATUS")
            mVend = sx_GetString("K_VEND")
            mLiq = sx_GetDouble("K_TOTLIQ")
            Dim wIva As Object = sx_GetDouble("K_IVA")
            ' LIQ is stored as K_TOTLIQ minus K_IVA; for example 123.00 and 23.00 give 100.00.
            Dim wTot As Object = mLiq - wIva
            Dim wDate1 As Object
            ' A date field whose first character is a space is treated as empty and becomes
            ' xNodate; such dates are left unwritten in the output row.
            If Mid(sx_GetString("K_ORC_DT"), 1, 1) = Space(1) Then
                wDate1 = xNodate
            Else
                wDate1 = xx_GetDateString("K_ORC_DT")
            End If
            Dim wDate2 As Object
            If Mid(sx_GetString("K_PEDE_DT"), 1, 1) = Space(1) Then
                wDate2 = xNodate
            Else
                wDate2 = xx_GetDateString("K_PEDE_DT")
            End If
            Dim wDate3 As Object
            If Mid(sx_GetString("K_STAT_DT"), 1, 1) = Space(1) Then
                wDate3 = xNodate
            Else
                wDate3 = xx_GetDateString("K_STAT_DT")
            End If
            Dim wDate4 As Object
            If Mid(sx_GetString("K_ML_DATE"), 1, 1) = Space(1) Then
                wDate4 = xNodate
            Else
                wDate4 = xx_GetDateString("K_ML_DATE")
            End If
            Dim wTime4 As Object = sx_GetString("K_ML_HOUR")
            Dim wOper4 As Object = sx_GetString("K_ML_OPER")
            Dim wAddr4 As Object = sx_GetString("K_ML_MAIL")
            Dim wComm As Object = sx_GetString("K_COMM_7")
            ' Processa a Informação
            Dim wKey As Object = "s"
            ' A row is dropped when its budget date falls outside the picker range or its status
            ' box is unticked. Statuses other than A, B, C, D and X are never dropped by the
            ' status tests.
            If wDate1 < sDateFrom.Value Or wDate1 > sDateTo.Value Then
                wKey = "n"
            End If
            If mStatus = "A" And SitA.Checked = False Then
                wKey = "n"
            End If
            If mStatus = "B" And SitB.Checked = False Then
                wKey = "n"
            End If
            If mStatus = "C" And SitC.Checked = False Then
                wKey = "n"
            End If
            If mStatus = "D" And SitD.Checked = False Then
                wKey = "n"
            End If
            If mStatus = "X" And SitX.Checked = False Then
                wKey = "n"
            End If
            If wKey = "s" Then
                ' Escreve
                Call sx_Select(wArea2)
                sx_AppendBlank()
                sx_PutString("CLIENTE", wK_CLIENT)
                sx_PutString("NOME", mCliName)
                sx_PutString("NUMERO", mNumber)
                If wDate1 <> xNodate Then
                    sx_PutDateString("DATA", wDate1)
                End If
                ' Takes characters 7-10 as year and 4-5 as month, so a dd/mm/yyyy string yields a
                ' seven-character yyyy/mm value that fits MES_ORC. MES_SIT below is built the same
                ' way from wDate3.
                Dim wMes1 As Object = Mid(wDate1, 7, 4) & "/" & Mid(wDate1, 4, 2)
                sx_PutString("MES_ORC", wMes1)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutDouble("LIQ", wTot)
                sx_PutDouble("IVA", wIva)
                If wDate2 <> xNodate Then
                    sx_PutDateString("PEDIDO", wDate2)
                End If
                If wDate4 <> xNodate Then
                    sx_PutDateString("ML_DATE", wDate4)
                End If
                If wDate3 <> xNodate Then
                    sx_PutDateString("SIT_DT", wDate3)
                End If
                Dim wMes3 As Object = Mid(wDate3, 7, 4) & "/" & Mid(wDate3, 4, 2)
                sx_PutString("MES_SIT", wMes3)
                sx_PutString("ML_HOUR", wTime4)
                sx_PutString("ML_OPER", wOper4)
                sx_PutString("ML_ADDR", wAddr4)
                sx_PutString("OBS", wComm)
            End If
            ' Select DBF
            Call sx_Select(wArea1)
            sx_Skip(1)
        End While
        'Release All
        Call sx_CloseAll()
        'Progress Bar
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    Private Sub VendControl_Click(sender As System.Object, e As System.EventArgs) Handles VendControl.Click
        ' The first click widens the combo to show vendor names; the next click resolves the
        ' chosen name to its code through xPosVend, which also restores the narrow width.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            Call xPosVend()
        End If
        sVendCode.Items.Clear()
        xUse(fPCFVEN, "SHARE")
        ' The list is rebuilt to match the new width: codes in PCFVEN1 order when narrow, or names
        ' in the table's current order when wide.
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                Call sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                Call sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub CliControl_Click(sender As System.Object, e As System.EventArgs) Handles CliControl.Click
        ' Same toggle for clients; collapsing resolves the name with xPosCli and moves focus on to
        ' the vendor combo.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            Call xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()
        xUse(fNORVALIA, "SHARE")
        ' Narrow mode lists codes in NORVALIA1 order; wide mode lists names in NORVALIA2 order,
        ' the same order xPosCli seeks on.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                Call sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                Call sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    Private Sub sVendCode_Enter(sender As Object, e As System.EventArgs) Handles sVendCode.Enter
        ' Leaving a widened client combo for the vendor combo converts the client name back to its
        ' code.
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
    End Sub

    Private Sub btnPrint_GotFocus(sender As Object, e As System.EventArgs) Handles btnPrint.GotFocus
        ' Resolves any combo still in name mode before printing, because the filter built in
        ' btnPrint_Click uses the combo text as a code.
        If sCliCode.Width = mWid2 Then
            Call xPosCli()
        End If
        If sVendCode.Width = mWid2 Then
            Call xPosVend()
        End If
    End Sub

    Private Sub PCFMAP_K34_Status_Orçamentos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form by disposing it, the same as Cancel.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
End Class
