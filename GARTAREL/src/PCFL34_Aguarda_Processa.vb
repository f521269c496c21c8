' Lists open customer-order lines that stock can cover, and either prints them or copies them into
' a request table. Both buttons rebuild a temporary DBF with xCriaTempFile and fill it in
' xExtraiDados, which scans order lines through a filtered temporary index and checks product or
' bobine stock. The print button then hands off to the CRPrint form, while the OK button passes
' the rows to xLoad_PCFPED. Inside the bobine scan, xActCortes rewrites each bobine's cut total
' before its stock is counted. The client and vendor boxes switch between code lists and name
' lists, and a chosen name is turned back into a code before extraction reads the box.
Imports Apollo.ApolloAPI

Public Class PCFL34_Aguarda_Processa

    ''' <summary>
    ''' mWid1 and mWid2 are the two widths of the client and vendor boxes. The narrow width means
    ''' the box lists codes and the wide width means it lists names, and the handlers test the width
    ''' to know which mode is active.
    ''' </summary>
    Private mWid1 As Integer = 104
    Private mWid2 As Integer = 312
    ''' <summary>
    ''' mTop1 is the row of the client ? button and mTop2 the row of the vendor one. mLef and mRig
    ''' are the button's x position beside a narrow box and beside a wide box.
    ''' </summary>
    Private mTop1 As Integer = 80
    Private mTop2 As Integer = 104
    Private mLef As Integer = 208
    Private mRig As Integer = 412
    ''' <summary>
    ''' Base path of the temporary table, without extension. Both buttons set it, and xExtraiDados
    ''' and xLoad_PCFPED read it afterwards.
    ''' </summary>
    Private w_file As String
    Private mNovos As Double
    Private mIvaTp As String
    ''' <summary>
    ''' Bobine code of the PCFBOB record being counted. It is set just before each xActCortes call,
    ''' which reads it.
    ''' </summary>
    Private mBobine As String
    ''' <summary>
    ''' Work-area handles returned by XUSE for the bobine and cut tables. They are kept at class
    ''' level so xActCortes can switch to them while xExtraiDados has its own areas open.
    ''' </summary>
    Private Bob, Cor As Double

    ''' <summary>
    ''' Both lists start as code lists, matching the narrow width set below, and the radio choices
    ''' and limit date get their defaults. The ? buttons later switch the lists to names.
    ''' </summary>
    Private Sub PCFL34_Aguarda_Processa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xSetToolTips()
        '
        sCliCode.Items.Clear()
        XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()
        '
        sVendCode.Items.Clear()
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()
        '
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        sEmbala.CheckedIndex = 0
        sMapType.CheckedIndex = 0
        sLimite.Value = Today()
        '
        If mSubFunction = "Extract" Then
            btnOK.Visible = True
            btnPrint.Visible = False
            GroupBox1.Visible = False
            GroupBox2.Visible = False
        Else
            btnOK.Visible = False
            btnPrint.Visible = True
            GroupBox1.Visible = True
            GroupBox2.Visible = True
        End If
        '
        If mFunction = "Print" Then
            UltraLabel1.Text = "Imprime Encomendas que Podem ser Entregues"
        ElseIf mSubFunction1 = "Bob" Then
            UltraLabel1.Text = "Extrai Encomendas em Bobine"
        ElseIf mSubFunction1 = "Pec" Then
            UltraLabel1.Text = "Extrai Encomendas em Peças"
        ElseIf mSubFunction1 = "Other" Then
            UltraLabel1.Text = "Extrai Encomendas sem embalagem especifica"
        End If
    End Sub

    ''' <summary>
    ''' Turns the client box from name mode back to code mode. It puts the ? button back beside a
    ''' narrow box and replaces the chosen name with its client code from NORVALIA.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        '
        Dim mSaveKey As String = sCliCode.Text
        XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name key is padded or cut to 35 characters for the NORVALIA2 seek, and the client code
        ' found replaces the typed name.
        sx_Seek(Mid(mSaveKey + Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function

    ''' <summary>
    ''' Vendor counterpart of xPosCli. It looks up the vendor whose A_NAME equals the trimmed box
    ''' text, writes that vendor's A_CODE back and narrows the box.
    ''' </summary>
    Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)
        '
        Dim mDesc As String
        Dim mCode As String = Trim(sVendCode.Text)
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        ' Each quote closes the literal and is added back as CHR(39), so a name holding one still
        ' matches. When no name matches, the field is cleared.
        If sx_Locate("A_NAME = '" & Replace(mCode, "'", "'+CHR(39)+'") & "'", 0, 0) Then
            mDesc = sx_GetString("A_CODE")
        Else
            mDesc = ""
        End If
        sx_Close()
        '
        sVendCode.Width = mWid1
        sVendCode.Text = mDesc
        sVendCode.Refresh()
    End Function

    ''' <summary>
    ''' Recreates the temporary table from scratch on each run, so no rows from an earlier
    ''' extraction remain, and gives it the TmpCdx1 tag.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_file1 As String
        Dim w_size As Integer
        '
        System.IO.File.Delete(w_file + ".DBF")
        w_file1 = w_file + ".CDX"
        System.IO.File.Delete(w_file1)
        '
        w_size = 37
        sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, w_size)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLINAME", "C", 35, 0)
        sx_CreateField("CLISTAT", "C", 1, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("LINHA", "C", 3, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("DESC2", "C", 40, 0)
        sx_CreateField("DESC3", "C", 40, 0)
        sx_CreateField("ENCCLI", "C", 20, 0)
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
        sx_CreateField("BOBINE", "C", 20, 0)
        sx_CreateField("LOC_SUGE", "C", 20, 0)
        sx_CreateField("OBS", "C", 50, 0)
        sx_CreateField("LOCAL", "C", 3, 0)
        sx_CreateExec()
        sx_Close()
        '
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(w_file1, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0, 0, "")
        sx_Close()
    End Function

    ''' <summary>
    ''' The ? button toggles the mode. From codes it widens the box and moves the button right; from
    ''' names, xPosVend resolves the typed name to a code and narrows the box. The list is then
    ''' refilled to match the width as it now stands.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If
        '
        sVendCode.Items.Clear()
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        ' The width is read again after the toggle, so a narrow box gets codes in PCFVEN1 order
        ' and a wide box gets names.
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Same toggle for clients. After a name is resolved to a code, focus moves on to the vendor
    ''' box.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If
        '
        sCliCode.Items.Clear()
        XUSE(Dranovik1.fNORVALIA, "SHARE")
        ' Codes are listed in NORVALIA1 order and names in NORVALIA2 order, the same name order
        ' xPosCli seeks in.
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()
    End Sub


    ''' <summary>
    ''' Print path: builds the temporary table, then opens the report chosen by map type through
    ''' CRPrint, and closes this form when that dialog ends.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor
        '
        mPrtFilter = "I_STATUS = 'A'"
        If sCliCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter + " .and. "
            End If
            mPrtFilter = mPrtFilter + "I_CLIENT = '" + Replace(Mid(sCliCode.Text, 1, 8), "'", "") + "'"
        End If
        If sVendCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter + " .and. "
            End If
            mPrtFilter = mPrtFilter + "I_VEND = '" + Replace(Mid(sVendCode.Text, 1, 4), "'", "") + "'"
        End If
        '
        w_file = mTempFolder + "T0000L34"
        xCriaTempFile(w_file)
        xExtraiDados()
        '
        mSelectedSort = "CLIENTE"
        If sMapType.CheckedIndex = 0 Then
            mRepName = "Encomendas Aguardando Processamento"
            mReport = mPath8 + "CR_PCFL34.rpt"
            mChangeSeq = True
        Else
            mRepName = "Pedidos ao Armazém"
            mReport = mPath8 + "CR_PCFL34PA.rpt"
            mChangeSeq = False
        End If
        mSubRep = ""
        mPrtFilter = ""
        Cursor = Cursors.Default
        '
        If Not System.IO.File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        '
        Dim frmPrint As New CRPrint
        With frmPrint
            .ShowDialog()
        End With
        frmPrint.Dispose()
        '
        Dispose()

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Dispose()
    End Sub

    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        ' Moving from a client name list to the vendor box converts the name to a code, so later
        ' reads of sCliCode get a code.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        ' Moving to Print while clients or vendors are listed by name converts the name to its code first.
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If
    End Sub

    Private Sub PCFL34_Aguarda_Processa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Sets the hover help on the client, vendor and limit-date fields, with CR LF pairs breaking
    ''' each tip into lines.
    ''' </summary>
    Function xSetToolTips()
        Dim mTip1 As String = "Deixe em branco para todos os Clientes." + Chr(13) + Chr(10) + _
        "Se quiser a listagem para apenas um Cliente, entre o Código de Cliente." + Chr(13) + Chr(10) + _
        "Se não souber qual é o código de Cliente, use o botão ?" + Chr(13) + Chr(10) + _
        "e depois escolha um Cliente pelo nome."
        '
        Dim mTip2 As String = "Deixe em branco para todos os Vendedores." + Chr(13) + Chr(10) + _
        "Se quiser a listagem para apenas um Vendedor, entre o Código de Vendedor." + Chr(13) + Chr(10) + _
        "Se não souber qual é o código de Vendedor, use o botão ?" + Chr(13) + Chr(10) + _
        "e depois escolha um Vendedor pelo nome."
        '
        Dim mTip3 As String = "Apenas são impressas Encomendas Pendentes, para as quais existe stock," + Chr(13) + Chr(10) + _
        "e cuja data PREVISTA de entrega é menor ou igual à data indicada neste campo."
        '
        ToolTip1.SetToolTip(sCliCode, mTip1)
        ToolTip1.SetToolTip(sVendCode, mTip2)
        ToolTip1.SetToolTip(sLimite, mTip3)
    End Function

    ''' <summary>
    ''' Extract path: builds the same temporary table as printing, then xLoad_PCFPED moves the rows
    ''' into the request table picked by mSubFunction1, and the form closes. If xExtraiDados stops
    ''' early, the temporary table stays empty and xLoad_PCFPED appends nothing.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Label4.Text = "Início ..."
        Label4.Refresh()
        '
        mPrtFilter = "I_STATUS = 'A'"
        If sCliCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter + " .AND. "
            End If
            mPrtFilter = mPrtFilter + "I_CLIENT = '" + Replace(Mid(sCliCode.Text, 1, 8), "'", "") + "'"
        End If
        If sVendCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter = mPrtFilter + " .AND. "
            End If
            mPrtFilter = mPrtFilter + "I_VEND = '" + Replace(Mid(sVendCode.Text, 1, 4), "'", "") + "'"
        End If
        '
        w_file = mTempFolder + "T0000L34"
        Label4.Text = "Cria Temp File: " & w_file
        Label4.Refresh()
        xCriaTempFile(w_file)
        xExtraiDados()
        xLoad_PCFPED()
        '
        Dispose()
    End Sub

#Region "Extrai Dados"
    ''' <summary>
    ''' Scans open order lines in PCFICL and writes each line that passes the screen filters and has
    ''' stock to the temporary table, with net, tax and total computed. It returns early, writing
    ''' nothing, when the overdue-invoice check fails.
    ''' </summary>
    Function xExtraiDados()
        '
        Dim mPef As String
        Dim mCustomer As String
        Dim mLinha As String
        Dim mDesc As String
        Dim mDesc2 As String
        Dim mDesc3 As String
        Dim mEmbala As String
        Dim mtDate As Date
        Dim mPrev As Date
        Dim mLocal As String
        Dim mSit As String
        Dim mFaltam As Double
        Dim mUn As String
        Dim mKm As String
        Dim mNotes As String
        Dim mPend, mStok As Double
        Dim mIva As Double
        Dim mTot As Double
        Dim i As Integer
        Dim w_rec As Integer
        Dim mCliStat As String
        Dim w_Yea, w_per As String
        Dim mEncCli As String
        Dim mFaltas As Double
        Dim mEmbala1 As String
        Dim mPrtMsg As String
        '
        Label4.Text = "Cria indice temporário com filtro ..."
        Label4.Refresh()
        ' PCFICL is opened exclusively only to build a temporary filtered tag and count the rows
        ' it keeps. That count becomes the progress-bar maximum.
        Dim mREF As Object = XUSE(Dranovik1.fPCFICL, "EXCLUSIVE")
        '
        Dim w_ind As String = mTempFolder + "T0000ICL.CDX"
        ' Each filter branch keeps only lines where I_QUANT exceeds I_ENTREGUE, so something is
        ' still to be delivered. The first two branches also limit the packaging code.
        If mEmbala1 = "Bob" Then
            mFilter = "I_EMBALA = 'BOB' .AND. I_QUANT - I_ENTREGUE  > 0"
        ElseIf mEmbala1 = "Pec" Then
            mFilter = "I_EMBALA = 'PEC' .AND. I_QUANT - I_ENTREGUE  > 0"
        Else
            mFilter = "I_QUANT - I_ENTREGUE > 0"
        End If
        Dim mIndKey As String = "I_STATUS+I_CLIENT+I_NUMBER+I_PRODUCT+I_LINHA"
        sx_IndexTag(w_ind, "Tmp", mIndKey, 0, 0, mFilter)
        Dim mRecs As Integer = sx_Count()
        sx_Close()
        ' The overdue-invoice check runs only in Extract mode and only when mContrib holds the
        ' value tested here. It receives the raw client box text, which may be empty.
        If mSubFunction = "Extract" And Trim(mContrib) = "502884347" Then
            mCustomer = sCliCode.Text
            If xTestFaturasMuitoAtrasadas(mCustomer, "Pendentes") = False Then
                Exit Function
            End If
        End If
        Label4.Text = "Inicia extracção de dados ..." & mRecs & " registos filtrados"
        Label4.Refresh()
        ' PCFICL is reopened shared with the temporary tag, so the scan follows I_STATUS, client,
        ' order, product and line. The other tables are opened once here and switched to with
        ' sx_Select inside the loop.
        mREF = XUSE(Dranovik1.fPCFICL, "SHARE")
        sx_IndexOpen(w_ind)
        sx_SetOrder(sx_TagArea("Tmp"))
        sx_GoTop()
        Dim mTMP As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        Dim mPRO As Object = XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Bob = XUSE(Dranovik1.fPCFBOB, "RW")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        ' Records whose B_BOBINE is PEÇAS are hidden from the bobine scan below.
        sx_SetFilter("B_BOBINE <> 'PEÇAS'")
        Cor = XUSE(Dranovik1.fPCFCOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFCOR1"))
        Dim mCLI As Object = XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        Dim mECL As Object = XUSE(Dranovik1.fPCFECL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFECL1"))
        '
        sx_Select(mREF)
        sx_GoTop()
        w_rec = 0

        Dim mCount As Integer = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = mRecs
        ' Progress is updated every 20 rows and wraps when the count reaches the maximum. With 50
        ' rows filtered, the bar shows 20 and 40, then at 60 drops to 0 and the counter restarts
        ' at 20, so the next update comes at 40 again.
        Do While sx_Eof() = 0
            w_rec = w_rec + 1
            If w_rec Mod 20 = 0 Then
                i = w_rec
                If i >= UltraProgressBar1.Maximum Then
                    w_rec = 20
                    i = 0
                End If
                UltraProgressBar1.Value = i
                UltraProgressBar1.Refresh()
            End If
            ' mPef is the keep flag, S or N. The screen filters that follow can only set it to N,
            ' so a line must pass every one of them.
            mPef = "S"
            ' Client and vendor are compared with the first 8 and 4 characters of their boxes. An
            ' empty box skips its test.
            If Len(Trim(sCliCode.Text)) > 0 And sx_GetString("I_CLIENT") <> Mid(sCliCode.Text, 1, 8) Then
                mPef = "N"
            End If
            If Len(Trim(sVendCode.Text)) > 0 And sx_GetString("I_VEND") <> Mid(sVendCode.Text, 1, 4) Then
                mPef = "N"
            End If
            ' A blank expected date falls back to the order date, so such lines are tested against
            ' the limit using I_DATE.
            If Mid(sx_GetString("I_PREVISTA"), 1, 1) = Space(1) Then
                mPrev = xx_GetDateString("I_DATE")
            Else
                mPrev = xx_GetDateString("I_PREVISTA")
            End If
            If mPrev > sLimite.Value Then
                mPef = "N"
            End If
            If Len(Trim(sEncNum.Text)) > 0 Then
                If Trim(sx_GetString("I_NUMBER")) <> Trim(sEncNum.Text) Then
                    mPef = "N"
                End If
            End If
            If Len(Trim(sProduct.Text)) > 0 Then
                If Trim(sx_GetString("I_PRODUCT")) <> Trim(sProduct.Text) Then
                    mPef = "N"
                End If
            End If
            '
            If mPef = "S" Then
                ' Field values are copied into locals and shared variables before other tables are
                ' selected, since sx_GetString reads whichever work area is current.
                mCustomer = sx_GetString("I_CLIENT")
                mNumber = sx_GetString("I_NUMBER")
                mLinha = sx_GetString("I_LINHA")
                mProduct = sx_GetString("I_PRODUCT")
                mDesc = sx_GetString("I_DESC_1")
                mDesc2 = sx_GetString("I_DESC_2")
                mDesc3 = sx_GetString("I_DESC_3")
                mEmbala = sx_GetString("I_EMBALA")
                ' A blank order date is replaced by xNodate instead of being parsed.
                If Mid(sx_GetString("I_DATE"), 1, 1) = Space(1) Then
                    mtDate = xNodate
                Else
                    mtDate = xx_GetDateString("I_DATE")
                End If
                If Mid(sx_GetString("I_PREVISTA"), 1, 1) = Space(1) Then
                    mPrev = xx_GetDateString("I_DATE")
                Else
                    mPrev = xx_GetDateString("I_PREVISTA")
                End If
                mLocal = sx_GetString("I_LOCAL")
                mStatus = sx_GetString("I_STATUS")
                mVend = sx_GetString("I_VEND")
                mQuant = sx_GetDouble("I_QUANT")
                mFaltam = sx_GetDouble("I_ENTREGUE")
                mUnit = sx_GetDouble("I_UNIT")
                mUn = sx_GetString("I_UN")
                mKm = sx_GetString("I_KM")
                mIvaTp = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetInteger("I_IVA")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                mNotes = sx_GetString("I_NOTES")
                ' mFaltam holds the delivered quantity, so mPend is what is still owed. For
                ' example, 100 ordered and 30 delivered leaves 70.
                mPend = mQuant - mFaltam
                '
                If mFunction = "Print" Then
                    If sEmbala.CheckedIndex = 0 Then
                        mEmbala1 = "Other"
                    ElseIf sEmbala.CheckedIndex = 1 Then
                        mEmbala1 = "Bob"
                    ElseIf sEmbala.CheckedIndex = 2 Then
                        mEmbala1 = "Pec"
                    End If
                Else
                    mEmbala1 = mSubFunction1
                End If
                '
                If mEmbala1 = "Other" Then
                    sx_Select(mPRO)
                    sx_Seek(mProduct)
                    If Not sx_Eof() Then
                        mStok = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_IN") - sx_GetDouble("P_STK_OUT")
                        mFaltas = sx_GetDouble("P_STK_PEN")
                    Else
                        mStok = 0
                        mFaltas = 0
                    End If
                    '
                    If mFunction = "Print" Then
                        mPef = "S"
                    ElseIf Trim(mEmbala) = "" And mStok >= mPend Then
                        mPef = "S"
                    Else
                        mPef = "N"
                    End If
                Else
                    ' Bob and Pec modes drop lines whose packaging differs. They then sum the
                    ' stock of the product's bobines from PCFBOB, starting at the product seek and
                    ' stopping when B_PRODUCT changes.
                    mPef = "S"
                    If mEmbala1 = "Bob" And mEmbala <> "BOB" Then
                        mPef = "N"
                    End If
                    If mEmbala1 = "Pec" And mEmbala <> "PEC" Then
                        mPef = "N"
                    End If
                    '
                    If mPef = "S" Then
                        mStok = 0
                        mFaltas = 0
                        sx_Select(Bob)
                        sx_Seek(mProduct)
                        Do While sx_GetString("B_PRODUCT") = mProduct And Not sx_Eof()
                            ' Bobine codes containing an asterisk are never counted. Each counted
                            ' bobine adds B_QTY_INI minus B_CORTES, read after xActCortes has
                            ' refreshed B_CORTES on that record.
                            If InStr(sx_GetString("B_BOBINE"), "*") = 0 Then
                                mBobine = sx_GetString("B_BOBINE")
                                If mEmbala = "PEC" And sx_GetString("B_TYPE") = "P" Then
                                    xActCortes()
                                    mStok = mStok + (sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES"))
                                ElseIf mEmbala = "BOB" And sx_GetString("B_TYPE") = "B" Then
                                    ' When mContrib holds the value tested here, type B bobines
                                    ' whose code starts with E or PL- count for PEC lines instead
                                    ' of BOB lines. For any other mContrib, type B bobines count
                                    ' only for BOB lines.
                                    If Not (Trim(mContrib) = "502884347" And (Mid(sx_GetString("B_BOBINE"), 1, 1) = "E" Or Mid(sx_GetString("B_BOBINE"), 1, 3) = "PL-")) Then
                                        xActCortes()
                                        mStok = mStok + (sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES"))
                                    End If
                                ElseIf mEmbala = "PEC" And sx_GetString("B_TYPE") = "B" Then
                                    If Trim(mContrib) = "502884347" And (Mid(sx_GetString("B_BOBINE"), 1, 1) = "E" Or Mid(sx_GetString("B_BOBINE"), 1, 3) = "PL-") Then
                                        xActCortes()
                                        mStok = mStok + (sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES"))
                                    End If
                                ElseIf mEmbala = "ROL" And sx_GetString("B_TYPE") = "R" Then
                                    xActCortes()
                                    mStok = mStok + (sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES"))
                                End If
                            End If
                            sx_Skip(1)
                        Loop
                    End If
                End If
                ' Only lines with something pending and positive stock are written. Stock need not
                ' cover the whole pending quantity at this point, and FALTA still records the full
                ' pending amount.
                If mPef = "S" Then
                    mPrtMsg = "N"
                    If mPend > 0 And mStok > 0 Then
                        mPrtMsg = "S"
                    End If
                    If mPrtMsg = "S" Then
                        ' Client status comes from NORVALIA, and the client name and customer
                        ' order number come from PCFECL by order number. Missing records give
                        ' status A and blank texts.
                        sx_Select(mCLI)
                        sx_Seek(mCustomer)
                        If Not sx_Eof() Then
                            mCliStat = sx_GetString("C_STATUS")
                            mSit = "A"
                        Else
                            mCliStat = "A"
                            mSit = "A"
                        End If
                        sx_Select(mECL)
                        sx_Seek(mNumber)
                        If Not sx_Eof() Then
                            mCliName = sx_GetString("E_NAME")
                            mEncCli = sx_GetString("E_ENCNUM")
                        Else
                            mCliName = ""
                            mEncCli = ""
                        End If
                        '
                        If Not (mSubFunction = "Extract" And mSit <> "A") Then
                            mCount = mCount + 1
                            '
                            sx_Select(mTMP)
                            sx_AppendBlank()
                            sx_PutString("CLIENTE", mCustomer)
                            sx_PutString("CLINAME", mCliName)
                            sx_PutString("CLISTAT", mCliStat)
                            sx_PutString("NUMERO", mNumber)
                            sx_PutString("LINHA", mLinha)
                            sx_PutString("PRODUTO", mProduct)
                            sx_PutString("DESC", mDesc)
                            sx_PutString("DESC2", mDesc2)
                            sx_PutString("DESC3", mDesc3)
                            sx_PutString("ENCCLI", mEncCli)
                            sx_PutString("EMBALA", mEmbala)
                            sx_PutString("LOCAL", mLocal)
                            '
                            sx_PutDateString("DATA", mtDate.ToShortDateString)
                            w_Yea = mtDate.Year
                            w_per = mtDate.Month
                            w_Yea = w_Yea & "/" + w_per
                            sx_PutString("MES", w_Yea)
                            '
                            sx_PutDateString("PREVISTA", mPrev.ToShortDateString)
                            w_Yea = mPrev.Year
                            w_per = mPrev.Month
                            w_Yea = w_Yea & "/" + w_per
                            sx_PutString("MESPREV", w_Yea)
                            sx_PutString("SIT", mStatus)
                            sx_PutString("VEND", mVend)
                            sx_PutDouble("QUANT", mQuant)
                            sx_PutDouble("FALTA", mQuant - mFaltam)
                            sx_PutDouble("STOCK", mStok)
                            sx_PutDouble("UNIT", mUnit)
                            sx_PutDouble("TAXAIVA", mTaxaIva)
                            sx_PutDouble("DESCT1", mDesct1)
                            sx_PutDouble("DESCT2", mDesct2)
                            sx_PutDouble("DESCT3", mDesct3)
                            sx_PutDouble("DESCT4", mDesct4)
                            sx_PutString("MOEDA", mMoeda)
                            sx_PutDouble("CAMBIO", mCambio)
                            sx_PutString("OBS", mNotes)
                            sx_PutString("UN", mUn)
                            sx_PutString("KM", mKm)
                            ' mLiq is read right after xCalcItem, which gets the line's quantity,
                            ' price, four discounts, tax type, rate, currency and exchange rate.
                            ' Tax is rounded to cents: a net of 123.45 at a rate of 23 gives
                            ' 28.3935, stored as 28.39, for a total of 151.84.
                            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)
                            sx_PutDouble("LIQ", mLiq)
                            mIva = Round((mLiq * mTaxaIva) / 100, 2)
                            sx_PutDouble("IVA", mIva)
                            mTot = mLiq + mIva
                            sx_PutDouble("TOT", mTot)
                            sx_Commit()
                        End If
                    End If
                End If
            End If
            sx_Select(mREF)
            sx_Skip(1)
        Loop
        ' All areas are closed, then the temporary table is reopened to rebuild TmpCdx1 over every
        ' appended row before the report or xLoad_PCFPED reads it.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        '
        Label4.Text = "Reindexa ficheiro temporário ..."
        Label4.Refresh()
        mTMP = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Reindex()
        sx_Close()
        Label4.Text = "Terminou reindexação do temp ..."
        Label4.Refresh()
        ' mCount counts the rows written to the temporary table, not the rows scanned.
        MsgBox("Extraíu " & mCount & " registos", MsgBoxStyle.Information)

    End Function
#End Region

#Region "Actualiza Cortes"
    ''' <summary>
    ''' Recomputes B_CORTES on the current PCFBOB record from the cut movements in PCFCOR for
    ''' mProduct and mBobine. The caller must have PCFBOB positioned on that bobine, because only
    ''' the Cor area is moved here.
    ''' </summary>
    Function xActCortes()
        If InStr(mBobine, "*") <> 0 Then
            Exit Function
        End If
        Dim mTotInc As Double = 0
        Dim mTotDec As Double = 0
        sx_Select(Cor)
        sx_SetOrder(sx_TagArea("PCFCOR1"))
        sx_Seek(mProduct + Trim(mBobine))
        ' Movements with C_TYPE + add to the increase total, and every other type adds to the
        ' decrease total.
        Do While sx_GetString("C_PRODUCT") = mProduct And sx_GetString("C_BOBINE") = mBobine And sx_Eof() = 0
            If sx_GetString("C_TYPE") = "+" Then
                mTotInc = mTotInc + sx_GetDouble("C_QUANT")
            Else
                mTotDec = mTotDec + sx_GetDouble("C_QUANT")
            End If
            sx_Skip(1)
        Loop
        ' For a normal bobine the cut total is decreases minus increases; for example, 30 cut and
        ' 5 returned give 25. The PEÇAS record stores the opposite sign. The record is locked
        ' before the write and committed after it.
        sx_Select(Bob)
        sx_Rlock(sx_RecNo())
        If sx_GetString("B_BOBINE") = "PEÇAS" Then
            sx_PutDouble("B_CORTES", mTotInc - mTotDec)
        Else
            sx_PutDouble("B_CORTES", mTotDec - mTotInc)
        End If
        sx_Commit()
    End Function
#End Region

#Region "Load PCFPED"
    ''' <summary>
    ''' Copies every temporary-table row into the request table for the mode in mSubFunction1:
    ''' PCFPSB for Bob, PCFPSP for Pec and PCFPSO for Other, opened exclusively. Each row is
    ''' appended with a blank status and the product's barcode, and the table is reindexed at the
    ''' end.
    ''' </summary>
    Public Function xLoad_PCFPED()
        '
        Label4.Text = "Carrega ficheiro de Pedidos ..."
        Label4.Refresh()
        Dim mQtyPed As Double
        Dim mCustomer As String
        Dim mCliStat As String
        Dim mLinha As String
        Dim mDesc As String
        Dim mDesc2 As String
        Dim mDesc3 As String
        Dim mEmbala As String
        Dim mDate As Date
        Dim mUn As String
        Dim mKm As String
        Dim mNotes As String
        Dim mEncCli As String
        Dim mLocal As String
        Dim mBarras As String
        '
        Dim mREF As Object = sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        sx_GoTop()
        Dim mPED As Object = Nothing
        If mSubFunction1 = "Bob" Then
            mPED = XUSE(Dranovik1.fPCFPSB, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFPSB1"))
        ElseIf mSubFunction1 = "Pec" Then
            mPED = XUSE(Dranovik1.fPCFPSP, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFPSP1"))
        ElseIf mSubFunction1 = "Other" Then
            mPED = XUSE(Dranovik1.fPCFPSO, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFPSO1"))
        End If
        Dim mPRO As Object = XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        '
        sx_Select(mREF)
        Dim mLoops As Double = 0
        Do While Not sx_Eof()
            mCustomer = sx_GetString("CLIENTE")
            mCliName = sx_GetString("CLINAME")
            mCliStat = sx_GetString("CLISTAT")
            mNumber = sx_GetString("NUMERO")
            mLinha = sx_GetString("LINHA")
            mProduct = sx_GetString("PRODUTO")
            mDesc = sx_GetString("DESC")
            mDesc2 = sx_GetString("DESC2")
            mDesc3 = sx_GetString("DESC3")
            mEncCli = sx_GetString("ENCCLI")
            '
            mEmbala = sx_GetString("EMBALA")
            mDate = xx_GetDateString("DATA")
            mVend = sx_GetString("VEND")
            ' The requested quantity is FALTA, the whole pending quantity of the order line, not
            ' the stock that was found.
            mQtyPed = sx_GetDouble("FALTA")
            mUnit = sx_GetDouble("UNIT")
            mUn = sx_GetString("UN")
            mKm = sx_GetString("KM")
            mTaxaIva = sx_GetDouble("TAXAIVA")
            ' A stored tax rate of 21 becomes 23 once today is on or after mIva7Changed. Other
            ' rates pass through unchanged.
            If mTaxaIva = 21 And Today() >= mIva7Changed Then
                mTaxaIva = 23
            End If
            mDesct1 = sx_GetDouble("DESCT1")
            mDesct2 = sx_GetDouble("DESCT2")
            mDesct3 = sx_GetDouble("DESCT3")
            mDesct4 = sx_GetDouble("DESCT4")
            mNotes = sx_GetString("OBS")
            mLocal = sx_GetString("LOCAL")
            '
            sx_Select(mPRO)
            sx_Seek(mProduct)
            If Not sx_Eof() Then
                mBarras = sx_GetString("P_BARRAS")
            Else
                mBarras = ""
            End If
            '
            sx_Select(mPED)
            sx_AppendBlank()
            sx_PutString("P_PED_STA", " ")
            sx_PutString("P_CLIENT", mCustomer)
            sx_PutString("P_CLINAME", mCliName)
            sx_PutString("P_CLISTAT", mCliStat)
            sx_PutString("P_ENCNUM", mNumber)
            sx_PutString("P_ENCLIN", mLinha)
            sx_PutDateString("P_ENC_DT", mDate.ToShortDateString)
            sx_PutString("P_PRODUCT", mProduct)
            sx_PutString("P_BARRAS", mBarras)
            sx_PutString("P_DESC", mDesc)
            sx_PutString("P_EMBALA", mEmbala)
            sx_PutDouble("P_QTY_PED", mQtyPed)
            sx_PutString("P_VEND", mVend)
            sx_PutDouble("P_UNIT", mUnit)
            sx_PutString("P_UN", mUn)
            sx_PutString("P_KM", mKm)
            sx_PutDouble("P_IVA", mTaxaIva)
            sx_PutDouble("P_DESCT1", mDesct1)
            sx_PutDouble("P_DESCT2", mDesct2)
            sx_PutDouble("P_DESCT3", mDesct3)
            sx_PutDouble("P_DESCT4", mDesct4)
            sx_PutString("P_ENCCLI", mEncCli)
            sx_PutString("P_LOCAL", mLocal)
            sx_Commit()
            mLoops = mLoops + 1

            sx_Select(mREF)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        Label4.Text = "Reindexa ficheiro de Pedidos ..."
        Label4.Refresh()
        ' The target table is reopened after CloseAll and reindexed, so its indexes cover the
        ' appended rows.
        If mSubFunction1 = "Bob" Then
            mPED = XUSE(Dranovik1.fPCFPSB, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Pec" Then
            mPED = XUSE(Dranovik1.fPCFPSP, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Other" Then
            mPED = XUSE(Dranovik1.fPCFPSO, "EXCLUSIVE")
        End If
        sx_Reindex()
        sx_CloseAll()
        Label4.Text = "Processamento completo ..."
        Label4.Refresh()

    End Function
#End Region


End Class
