' A selection form for an order-items report: the user chooses a client code, a salesperson code,
' a report layout and a limit date, and the form then builds a temporary DBF that a Crystal
' Reports viewer prints. Load fills both combos with codes, and each "?" button toggles its combo
' between a narrow code list and a wide name list; xPosCli and xPosVend turn a chosen name back
' into a code. btnPrint_Click builds the record filter from Dranovik1.mFunction plus the client
' and salesperson, then calls xCriaTempFile and then xExtraiDados, which must run in that order
' because extraction opens w_file and its TmpCdx1 tag. All table access goes through the sx_
' work-area API, so each step depends on which area is currently selected.
Imports Apollo.ApolloAPI

Public Class PCFMAP_L33_Itens_Encomendas_Sel

    ''' <summary>
    ''' mWid1 and mWid2 are the narrow and wide combo widths, and the toggle handlers test against
    ''' them to tell which state a combo is in. mLef and mRig are used as X positions of the "?"
    ''' buttons, while mTop1 and mTop2 are their Y positions.
    ''' </summary>
    Dim mWid1, mWid2, mTop1, mTop2, mLef, mRig As Integer
    ''' <summary>
    ''' w_file is the temporary table path without extension; btnPrint_Click sets it and
    ''' xExtraiDados reopens it. mIvaTp carries the current item's VAT type into xCalcItem.
    ''' </summary>
    Dim w_file, mIvaTp As String

    ''' <summary>
    ''' The layout values are set before InitializeComponent, so they are ready by the time Load and
    ''' the click handlers compare combo widths against them.
    ''' </summary>
    Sub New()
        mWid1 = 104                             'Largura do ComboBox reduzido
        mWid2 = 312                             'Largura do ComboBox aumentado
        mTop1 = 80                              'Linha do ComboBox Clientes
        mTop2 = 104                             '           Vendedores
        mLef = 208                              'Topo do botão '?'
        mRig = 412                              '       no lado direito
        InitializeComponent()
    End Sub

    Private Sub PCFMAP_L33_Itens_Encomendas_Sel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetToolTips()                              'Define ToolTips dos Controlos no Form

        ' Both combos start in narrow mode, listing codes in index order so that any picked value
        ' can be used directly in the filter.
        sCliCode.Items.Clear()
        XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))          '(C_CLIENT)
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Width = mWid1                  'Reduz largura
        sVendCode.Width = mWid1                 'Reduz largura

        ' The default limit date depends on the trimmed company contributor number: one fixed
        ' value gets today, and every other value gets one year ahead.
        If Trim(Dranovik1.mContrib) = "502884347" Then

            sLimite.Text = Today()
        Else
            sLimite.Text = DateAdd(DateInterval.Year, 1, Today)
        End If

        ' A second fixed contributor value selects the rbTipo2 layout by default; all others get
        ' rbTipo1.
        If Dranovik1.mContrib = "502012595" Then rbTipo2.Checked = True Else rbTipo1.Checked = True

    End Sub

    Function xPosCli()

        ' This undoes the widening done by CliControl_Click: the button returns to its narrow X
        ' position and the combo to mWid1, so later width tests see narrow mode.
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1
        Dim mTmp As String = sCliCode.Text      'Busca index Cliente
        XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))      'C_NAME
        ' The wide combo holds a client name. The name is padded to 35 characters to match the
        ' NORVALIA2 key before seeking, and the client code is read from the record found.
        sx_Seek(Mid(mTmp & Space(35), 1, 35))
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()

        sCliCode.Text = mCliCode
        sCliCode.Refresh()

        Return True

    End Function

    Function xPosVend()

        VendControl.Location = New Point(mLef, mTop2)
        ' The wide combo holds a salesperson name, which is looked up by A_NAME and replaced by
        ' its A_CODE.
        Dim mCode As String = Trim(sVendCode.Text) 'Busca index Vendedor
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        ' Each single quote is rewritten as a string break with CHR(39) so the name can sit inside
        ' the quoted expression. For example, AB'C becomes A_NAME = 'AB'+CHR(39)+'C'.
        If sx_Locate("A_NAME = '" & Replace(mCode, "'", "'+CHR(39)+'") & "'", 0, 0) Then
            mCode = sx_GetString("A_CODE")
        Else
            ' When no salesperson has that name the combo is left empty, which means
            ' btnPrint_Click adds no salesperson filter.
            mCode = ""
        End If
        sx_Close()
        sVendCode.Width = mWid1
        sVendCode.Text = mCode
        sVendCode.Refresh()

        Return True

    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor

        ' The code lists are reloaded and both combos narrowed before their text is read into the
        ' filter.
        sCliCode.Items.Clear()
        XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))          '(C_CLIENT)
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(Dranovik1.fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()

        sCliCode.Width = mWid1                  'Reduz largura
        sVendCode.Width = mWid1                 'Reduz largura

        ' Each report mode sets a base condition in the table's expression syntax and a report
        ' title. Any other mode value leaves both as they were.
        If Dranovik1.mFunction = "Pendentes" Then
            Dranovik1.mPrtFilter = "I_QUANT-I_ENTREGUE > 0"
            Dranovik1.mRepName = "Encomendas Pendentes (Falta Entregar)"
        ElseIf Dranovik1.mFunction = "Todas" Then
            Dranovik1.mPrtFilter = ""
            Dranovik1.mRepName = "Encomendas de Clientes (Todas)"
        ElseIf Dranovik1.mFunction = "Atrazadas" Then
            Dranovik1.mPrtFilter = "(I_QUANT-I_ENTREGUE > 0) .AND. I_PREVISTA < DATE()"
            Dranovik1.mRepName = "Encomendas Atrazadas (Falta Entregar - com Atraso)"
        ElseIf Dranovik1.mFunction = "Completas" Then
            Dranovik1.mPrtFilter = "I_QUANT-I_ENTREGUE <= 0"
            Dranovik1.mRepName = "Encomendas Completas (Entregues na Totalidade)"
        End If

        ' Conditions are joined with ".and.", and the codes are cut to 8 and 4 characters. For
        ' example, Pendentes with client C0001 and salesperson V01 gives I_QUANT-I_ENTREGUE > 0
        ' .and. I_CLIENT = 'C0001' .and. I_VEND = 'V01'.
        If sCliCode.Text <> "" Then                         'Filtra por Cliente
            If Trim(Dranovik1.mPrtFilter) <> "" Then Dranovik1.mPrtFilter = Dranovik1.mPrtFilter & " .and. "
            Dranovik1.mPrtFilter = Dranovik1.mPrtFilter & "I_CLIENT = '" & Mid(sCliCode.Text, 1, 8) & "'"
        End If

        If sVendCode.Text <> "" Then                         'Filtra por Vendedor
            If Dranovik1.mPrtFilter <> "" Then Dranovik1.mPrtFilter = Dranovik1.mPrtFilter & " .and. "
            Dranovik1.mPrtFilter = Dranovik1.mPrtFilter & "I_VEND = '" & Mid(sVendCode.Text, 1, 4) & "'"
        End If

        '---------------------------------------------------------------------------------------------------- 
        '--------------------------------------- Cria ficheiro temporário para relatório 
        '---------------------------------------------------------------------------------------------------- 

        w_file = Dranovik1.mTempFolder & "T0000L33"
        Call xCriaTempFile(w_file)

        Call xExtraiDados()

        Me.Cursor = Cursors.Default

        If rbTipo1.Checked = True Then
            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFL33.rpt"
        Else
            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFL36.rpt"
        End If

        Dranovik1.mSubRep = ""
        ' The filter is cleared because the temporary table already holds only matching rows.
        Dranovik1.mPrtFilter = ""             'Filtro já foi aplicado
        Dranovik1.mChangeSeq = True

        ' If the report file is absent, a message is shown and the form stays open.
        If Not System.IO.File.Exists(Dranovik1.mReport) Then
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mST As New CRPrint
        mST.ShowDialog()
        mST.Dispose()
        ' The form is disposed once the print dialog closes.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The parameter hides the field of the same name, though the caller passes that field. The old
    ''' DBF and CDX are deleted first so creation starts from an empty table.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        System.IO.File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        System.IO.File.Delete(w_cdx)
        Dim mExcl As Integer = 31   'EXCLUSIVE OPEN

        ' The table is created exclusively, and its structure is written when sx_CreateExec runs.
        Call sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mExcl)                        'Cria um ficheiro .DBF

        sx_CreateField("MAP_TYPE", "C", 3, 0)       'Tipo de Mapa: Standard ou Pendentes
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("MESPREV", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("FALTA", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        sx_CreateField("CUSTO", "N", 15, 5)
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
        sx_CreateField("SIN", "C", 9, 0)
        sx_CreateField("DEC", "N", 2, 0)
        sx_CreateField("ENC_CLI", "C", 20, 0)

        sx_CreateExec()
        sx_Close()

        ' The index key orders rows by client, then delivery date (DTOS gives a sortable date
        ' string), then product.
        Call sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)                      'Abre em modo EXCLUSIVE 
        Call sx_IndexTag(w_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO", 0, 0, "")    'cria e abre novo index

        sx_Close()

        Return True

    End Function

    Function xExtraiDados()

        ' The item table is opened exclusively only to build a temporary index tag. The filter
        ' becomes the tag's condition, so sx_Count and the later walk see only matching records.
        Dim XL As Object = XUSE(Dranovik1.fPCFICL, "EXCLUSIVE")
        Dim mTmpIndex As String = Dranovik1.mTempFolder & "T0000ICL.CDX"

        mFilter = mPrtFilter
        Dim mIndex As Object = "I_STATUS+I_PRODUCT+I_LINHA"
        Call sx_IndexTag(mTmpIndex, "Tmp", mIndex, 0, 0, mFilter)
        Dim mCount As Object = sx_Count()
        sx_Close()

        ' The table is reopened shared with the temporary tag as its order. XL, mRet and mXL keep
        ' the handles of the item, temporary and client work areas for switching with sx_Select.
        XL = XUSE(Dranovik1.fPCFICL, "SHARE")
        Call sx_IndexOpen(mTmpIndex)
        Call sx_SetOrder(sx_TagArea("Tmp"))
        Call sx_GoTop()

        Dim mRet As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        ' TmpCdx1 is made active so every appended row is kept in the index.
        Call sx_SetOrder(sx_TagArea("TmpCdx1"))

        Dim mXL As Object = XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))          '(C_CLIENT)
        Call sx_Select(XL)
        Call sx_GoTop()

        Dim mPos As Object = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        UltraProgressBar1.Maximum = CInt(mCount)
        ' The progress bar moves every 50 records, for example at 50 and 100, and is set to its
        ' maximum after the loop.
        While sx_Eof() = 0
            mPos = mPos + 1
            If (mPos Mod 50) = 0 Then
                UltraProgressBar1.Value = CInt(mPos)
                UltraProgressBar1.Refresh()
            End If

            mStatus = sx_GetString("I_STATUS")   'SIT
            mQuant = sx_GetDouble("I_QUANT")
            Dim mDelivd = sx_GetDouble("I_ENTREGUE")
            Dim mClient = sx_GetString("I_CLIENT")
            mNumber = sx_GetString("I_NUMBER")
            mProduct = sx_GetString("I_PRODUCT")
            Dim mDesc = sx_GetString("I_DESC_1")
            Dim mEmbala = sx_GetString("I_EMBALA")
            Dim mKM = sx_GetString("I_KM")
            Dim mData As Date
            ' A date field whose first character is a space is treated as empty and gets mNodate.
            If Mid(CStr(sx_GetString("I_DATE")), 1, 1) = Space(1) Then mData = mNodate Else mData = xx_GetDateString("I_DATE")
            Dim mPrevista As Date
            If Mid(CStr(sx_GetString("I_PREVISTA")), 1, 1) = Space(1) Then mPrevista = mNodate Else mPrevista = xx_GetDateString("I_PREVISTA")
            mVend = sx_GetString("I_VEND") 'Vendedor
            Dim mFalta = mQuant - mDelivd
            ' Outstanding quantity never goes below zero. For example, 10 ordered and 12 delivered
            ' gives 0, not -2.
            If mFalta < 0 Then mFalta = 0
            mUnit = sx_GetDouble("I_UNIT")
            mCusto = sx_GetDouble("I_CUSTO")
            mIvaTp = sx_GetString("I_IVA_TP")
            mTaxaIva = sx_GetInteger("I_IVA") 'Taxa de Iva (%)
            mDesct1 = sx_GetDouble("I_DESCT")
            mDesct2 = sx_GetDouble("I_DESCT2")
            mDesct3 = sx_GetDouble("I_DESCT3")
            mDesct4 = sx_GetDouble("I_DESCT4")
            mMoeda = sx_GetString("I_MOEDA")
            mCambio = sx_GetDouble("I_CAMBIO")
            Dim mEnc = sx_GetString("I_ENCNUM")

            Dim mCont As String = "s"

            ' Items whose expected date is later than the chosen limit date are skipped, but they
            ' still advance the loop.
            If mPrevista > sLimite.Value Then mCont = "n"

            If mCont = "s" Then

                ' The client area is sought by code for the name, and an empty name is used when
                ' no client is found. The temporary area must be selected again before appending,
                ' or the row would go to the client table.
                Call sx_Select(mXL)
                Call sx_Seek(mClient)                                   'Extrai dados do Cliente
                Dim mNome
                If sx_Eof() = 0 Then mNome = sx_GetString("C_NAME") Else mNome = ""
                Call sx_Select(mRet)

                Call sx_AppendBlank()

                ' Pendentes and Atrazadas rows are marked PEN; every other mode is marked STD.
                If mFunction = "Pendentes" Or mFunction = "Atrazadas" Then
                    Call sx_PutString("MAP_TYPE", "PEN")
                Else
                    Call sx_PutString("MAP_TYPE", "STD")
                End If

                Call sx_PutString("CLIENTE", mClient)
                Call sx_PutString("NOME", mNome)
                Call sx_PutString("NUMERO", mNumber)
                Call sx_PutString("PRODUTO", mProduct)
                Call sx_PutString("DESC", mDesc)
                Call sx_PutString("EMBALA", mEmbala)
                Call sx_PutString("KM", mKM)
                Call sx_PutDateString("DATA", mData)

                ' Year and month are joined without zero padding, so a March date gives the year
                ' followed by /3.
                Dim mMes As String = mData.Year & "/" & mData.Month
                Call sx_PutString("MES", mMes)

                Call sx_PutDateString("PREVISTA", mPrevista)

                mMes = mPrevista.Year & "/" & mPrevista.Month
                Call sx_PutString("MESPREV", mMes)

                Call sx_PutString("SIT", mStatus)
                Call sx_PutString("VEND", mVend)        'Vendedor
                Call sx_PutDouble("QUANT", mQuant)

                mFalta = mQuant - mDelivd
                If mFalta < 0 Then mFalta = 0

                Call sx_PutDouble("FALTA", mFalta)
                Call sx_PutDouble("UNIT", mUnit)
                Call sx_PutDouble("CUSTO", mCusto)
                Call sx_PutDouble("TAXAIVA", mTaxaIva)  'Taxa de Iva (%)
                Call sx_PutDouble("DESCT1", mDesct1)
                Call sx_PutDouble("DESCT2", mDesct2)
                Call sx_PutDouble("DESCT3", mDesct3)
                Call sx_PutDouble("DESCT4", mDesct4)
                Call sx_PutString("MOEDA", mMoeda)
                Call sx_PutDouble("CAMBIO", mCambio)

                ' PEN reports value the outstanding quantity and others the full quantity. For
                ' example, 10 ordered and 4 delivered is valued on 6 for PEN.
                If mFunction = "Pendentes" Or mFunction = "Atrazadas" Then
                    Call xCalcItem(mFalta, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)    'Calcula Líquido do Item
                Else
                    Call xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)    'Calcula Líquido do Item
                End If

                ' mLiq is read after xCalcItem as the item net. VAT is that net times the rate,
                ' rounded to 2 places. For example, net 100.00 at rate 23 gives IVA 23.00 and TOT
                ' 123.00.
                Call sx_PutDouble("LIQ", mLiq)
                Dim mIVA = Round(mLiq * mTaxaIva / 100, 2) : Call sx_PutDouble("IVA", mIVA)
                Call sx_PutDouble("TOT", mLiq + mIVA)
                Call sx_PutString("SIN", mContrib)
                Call sx_PutInteger("DEC", mDec)
                Call sx_PutString("ENC_CLI", mEnc)

                sx_Commit()

            End If

            ' The item area must be reselected before skipping, because the loop may have left the
            ' temporary area active.
            Call sx_Select(XL)
            Call sx_Skip(1)

        End While
        ' Closing every area releases the exclusive temporary table so the report can read it.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        Return True

    End Function

    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click

        ' The first click widens the combo and moves the button right. The second click converts
        ' the name back to a code through xPosVend, which narrows the combo again.
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2                         'Aumenta largura
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()

        XUSE(Dranovik1.fPCFVEN, "SHARE")
        ' The width after the toggle decides the list: codes in PCFVEN1 order, or names in
        ' whatever order the table opens with.
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' This follows the same toggle as VendControl_Click. After a name is converted, focus moves on
    ''' to the salesperson combo.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click

        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2                         'Aumenta largura
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()

        XUSE(Dranovik1.fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then                        '(C_CLIENT)
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            ' The wide list shows names in NORVALIA2 order, the same order xPosCli seeks in.
            sx_SetOrder(sx_TagArea("NORVALIA2"))        '(C_NAME)
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click

        Me.Dispose()

    End Sub

    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter

        ' If the client combo is still wide, its name is converted to a code when the user moves
        ' to the salesperson combo.
        If sCliCode.Width = mWid2 Then xPosCli()

    End Sub

    Private Sub btnPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus

        ' This does the same for a wide salesperson combo when focus reaches the print button, so
        ' the filter receives a code.
        If sVendCode.Width = mWid2 Then xPosVend()

    End Sub

    Private Sub PCFMAP_L33_Itens_Encomendas_Sel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Escape closes the form by disposing it, the same as UltraButton1.
        If e.KeyCode = Keys.Escape Then Me.Dispose()

    End Sub

    Function xSetToolTips()

        Dim mToolTip0 As Object = "Deixe em branco para todos os Clientes." & vbCrLf &
                                  "Se quiser a listagem para apenas um Cliente, entre o Código de Cliente." & vbCrLf &
                                  "Se não souber qual é o código de Cliente, use o botão ?" & vbCrLf &
                                  "e depois escolha um Cliente pelo nome."

        Dim mToolTip1 As Object = "Deixe em branco para todos os Vendedores." & vbCrLf &
                                  "Se quiser a listagem para apenas um Vendedor, entre o Código de Vendedor." & vbCrLf &
                                  "Se não souber qual é o código de Vendedor, use o botão ?" & vbCrLf &
                                  "e depois escolha um Vendedor pelo nome."

        Dim mToolTip2 As Object = "Apenas são impressas Encomendas Pendentes cuja data PREVISTA" & vbCrLf &
                                  "de entrega é superior à data indicada neste campo."

        ' The hints explain that leaving a combo blank selects all records and that "?" switches
        ' to choosing by name.
        ToolTip1.SetToolTip(sCliCode, mToolTip0)
        ToolTip1.SetToolTip(sVendCode, mToolTip1)
        ToolTip1.SetToolTip(sLimite, mToolTip2)

        Return True

    End Function

End Class
