' Builds and saves a quick quote held in a temporary xBase table named by w_file1. xCriaTemp
' creates that table, and xShow_Orcam reads it back into Grid5, recomputing each line's prices
' with xCalcItem and keeping a running net total. The menu handlers print the table, open the
' totals dialog or switch the grid into a delete mode. Saving runs in steps: miSave_Click checks
' the grid and sets defaults, xAddOrcHeader reserves the next quote number and writes the header,
' and xAddItems files each temporary line under that number. Form-level fields such as
' mOrcCliCode, mOrcNum, mDec and mOper carry state between these steps, so the header must be
' written before the items.
Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recreates the temporary quote table from scratch. The earlier DBF and its CDX index are
    ''' deleted first so no old lines carry over, then the FoxPro-format structure is defined field
    ''' by field and written by sx_CreateExec. File.Delete raises no error when a file is absent, so
    ''' the first call on a clean folder also works.
    ''' </summary>
    Function xCriaTemp()

        System.IO.File.Delete(w_file1 & ".DBF")
        System.IO.File.Delete(w_file1 & ".CDX")

        sx_CreateNew(w_file1 & ".DBF", "Tmp", SDEFOX, 20)
        sx_CreateField("OPER", "C", 4, 0)
        ' Date fields take eight characters, written here as 4 * 2.
        sx_CreateField("ORC_DT", "D", 4 * 2, 0)
        sx_CreateField("ORC_HR", "C", 5, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLI_NM", "C", 40, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC1", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        ' QUANT keeps three decimals, while UNIT and CUSTO keep five, which is why xShow_Orcam can
        ' show five-place prices when mDec is 5.
        sx_CreateField("QUANT", "N", 12, 3)
        sx_CreateField("UNIT", "N", 12, 5)
        sx_CreateField("DESCT1", "N", 6, 2)
        sx_CreateField("DESCT2", "N", 6, 2)
        sx_CreateField("DESCT3", "N", 6, 2)
        sx_CreateField("DESCT4", "N", 6, 2)
        sx_CreateField("OBS", "C", 40, 0)
        sx_CreateField("OBS_EXT", "C", 40, 0)
        sx_CreateField("CUSTO", "N", 12, 5)
        sx_CreateField("PRAZO", "N", 5, 0)
        sx_CreateField("DEC", "C", 1, 0)
        sx_CreateField("RECNO", "N", 5, 0)

        sx_CreateExec()
        ' The table is closed after creation, and readers reopen it by name with sx_Use.
        sx_Close()

    End Function

    ''' <summary>
    ''' Fills Grid5 with one row per temporary record and shows the summed net value in sTotal. The
    ''' discounted unit price and net value are read from mUnitAfterDiscount and mLiq after
    ''' xCalcItem runs, so that call must set them for the current line.
    ''' </summary>
    Function xShow_Orcam()

        Dim vLine As String
        Dim vDescs As Object
        Dim mDesct1 As Object
        Dim mDesct2 As Object
        Dim mDesct3 As Object
        Dim mDesct4 As Object
        Dim mLiqTotal As Double
        Dim nLinhas As Integer

        'preenche grelha
        Grid5.Rows.Count = 1

        Grid5.AllowEditing = False
        Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.ShowCursor = False

        mLiqTotal = 0

        ' The temporary table is opened exclusively and closed again by sx_CloseAll after the
        ' loop.
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_GoTop()

        ' This is read before the loop, so the client code comes from the first record only.
        ' mOrcCliCode is the key xAddOrcHeader later seeks.
        sOrcCliCode.Value = sx_GetString("CLIENTE")
        mOrcCliCode = sOrcCliCode.Value

        Do Until sx_Eof
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")
            mDesct1 = sx_GetDouble("DESCT1")
            mDesct2 = sx_GetDouble("DESCT2")
            mDesct3 = sx_GetDouble("DESCT3")
            mDesct4 = sx_GetDouble("DESCT4")
            mCusto = sx_GetDouble("CUSTO")
            mMoeda = "EUR"

            ' The VAT rate becomes 23 only once today is strictly later than mIva7Changed, so 21
            ' still applies on that date itself. xAddItems repeats the same test, so saved lines
            ' use the rate shown here.
            If Date.Today > mIva7Changed Then  'iva aumentou
                mTaxaIva = 23
            Else
                mTaxaIva = 21
            End If

            ' Currency is fixed to EUR with exchange rate 1 for every line.
            mCambio = 1
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, mMoeda, mCambio)

            ' Non-zero discounts are joined with "+". Example: 10 and 5 in DESCT1 and DESCT3 give
            ' "10.0+5.0". A zero DESCT1 with 5 in DESCT2 gives "5.0".
            vDescs = ""
            If mDesct1 <> 0 Then
                vDescs = Trim(Format(mDesct1, "#0.0"))
            End If
            If mDesct2 <> 0 Then
                vDescs = vDescs & "+" & Trim(Format(mDesct2, "#0.0"))
            End If
            If mDesct3 <> 0 Then
                vDescs = vDescs & "+" & Trim(Format(mDesct3, "#0.0"))
            End If
            If mDesct4 <> 0 Then
                vDescs = vDescs & "+" & Trim(Format(mDesct4, "#0.0"))
            End If
            If Mid(vDescs, 1, 1) = "+" Then vDescs = Mid(vDescs, 2)

            vLine = vbTab 'não mostramos o código de artigo mas temos que começar com tab vazio
            vLine = vLine & sx_GetString("PRODUTO") & vbTab
            vLine = vLine & sx_GetString("DESC1") & vbTab
            ' Quantity is shown without decimals even though QUANT stores three, so 12.75 displays
            ' as 13.
            vLine = vLine & Format(mQuant, "###,##0") & vbTab
            ' When mDec is 5, the unit price and margin show five decimals; any other value shows
            ' two. The net value always shows two. The margin is the discounted unit price minus
            ' CUSTO, for example 10.50 - 8.25 = 2.25.
            If mDec = 5 Then
                vLine = vLine & Format(mUnitAfterDiscount, "###,##0.00000") & vbTab
                vLine = vLine & Format(mLiq, "###,##0.00") & vbTab
                vLine = vLine & vDescs & vbTab
                vLine = vLine & Format(mUnitAfterDiscount - mCusto, "###,##0.00000") & vbTab
            Else
                vLine = vLine & Format(mUnitAfterDiscount, "###,##0.00") & vbTab
                vLine = vLine & Format(mLiq, "###,##0.00") & vbTab
                vLine = vLine & vDescs & vbTab
                vLine = vLine & Format(mUnitAfterDiscount - mCusto, "###,##0.00") & vbTab
            End If

            ' The record number closes the row, so each grid row can be tied back to its temporary
            ' record.
            vLine = vLine & sx_RecNo()

            Grid5.AddItem(vLine)
            mLiqTotal = mLiqTotal + mLiq

            sx_Skip(1)

            nLinhas = nLinhas + 1

        Loop
        sx_CloseAll()

        ' The total is the sum of mLiq over all lines; for example, lines of 120.00 and 35.50 give
        ' 155.50.
        sTotal.Text = Format(mLiqTotal, "##,###,##0.00")

        vLine = ""
        Grid5.Refresh()

    End Function

    'add OC ao FILE permanente
    Private Sub miSave_Click(sender As Object, e As EventArgs) Handles miSave.Click
        ' This handler only confirms and prepares the save, and nothing reaches the permanent
        ' files here. On Yes it disables Return and Save, fills the validity and payment-term
        ' defaults and shows NicePanel7.
        Dim mCampo As Object

        'teste grid vazia
        mCampo = If(Grid5.Rows.Count > 1, Grid5.GetData(1, 1), Nothing)
        ' Column 1 of row 1 holds the first line's product code, because xShow_Orcam leaves column
        ' 0 empty. Comparing an Object to Nothing with = is also true for an empty string, so a
        ' blank product counts as an empty quote.
        If mCampo = Nothing Then
            MsgBox("Orçamento vazio. Não pode Salvar.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Select Case MsgBox("Adiciona este Orçamento temporário ao ficheiro de Orçamentos definitivos?" _
                           , MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                btnReturn.Enabled = False
                btnSave.Enabled = False

                'faz validade 1 dia para este cliente para despoletar email
                If Trim(mContrib) = "999999990" Then
                    ' Validity is 1 day for that one contributor number and 15 days otherwise, and
                    ' the payment term is always 30. xAddOrcHeader later reads these text boxes
                    ' with CDbl.
                    sValid.Text = 1
                Else
                    sValid.Text = 15
                End If
                sPrazo.Text = 30
                NicePanel7.Show()

            Case MsgBoxResult.No

                Exit Sub
            Case Else

                Exit Sub

        End Select

    End Sub

    ''' <summary>
    ''' Looks up the client by mOrcCliCode, which xShow_Orcam must already have set. It then
    ''' reserves the next quote number and appends the header record. xAddItems files every line
    ''' under the number left in mOrcNum, and mOrcRec keeps the header's record number.
    ''' </summary>
    Function xAddOrcHeader()

        Dim mCampoJunk As Object
        Dim mClientAddr1 As Object
        Dim mClientAddr2 As Object
        Dim mClientCity As Object
        Dim mClientPostal As Object
        Dim mClientPtlNm As Object
        Dim mClientCountry As Object
        Dim mClientPhone As Object
        Dim mClientFax As Object
        Dim mClientEml As Object
        Dim mClientSin As Object

        'Get Client Data
        mCampoJunk = LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mOrcCliCode)
        ' A result of 0 means the seek found the client. When it is not found, a message is shown
        ' and the name is blanked, and the header below is still written without the client fields.
        If sx_Eof() = 0 Then
            mOrcCliName = sx_GetString("C_NAME")
            sx_GetString("C_CONTACT")
            mClientSin = sx_GetString("C_SIN")
            mClientAddr1 = sx_GetString("C_ADDR_1")
            mClientAddr2 = sx_GetString("C_ADDR_2")
            mClientCity = sx_GetString("C_CITY")
            mClientPostal = sx_GetString("C_POSTAL")
            mClientPtlNm = sx_GetString("C_PTL_NM")
            mClientCountry = sx_GetString("C_COUNTRY")
            mClientPhone = sx_GetString("C_PHONE1")
            mClientFax = sx_GetString("C_PHONE2")
            mClientEml = sx_GetString("C_PHONE3")
            ' mVend is refreshed only when the client is found; otherwise the earlier value is
            ' written to K_VEND.
            mVend = sx_GetString("C_VEND")
        Else
            MsgBox("Não encontra Cliente " & mOrcCliCode, MsgBoxStyle.Critical)
            mOrcCliName = ""
        End If
        sx_CloseAll()

        'Put Orcam Header
        mCampoJunk = LasernetX.XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC1"))

        'Faz contador em fich a parte exclusivo para Orc
        mCampoJunk = LasernetX.XUSE(fPCFCNF, "RW")
        sx_GoTop()
        Dim loopvar1 As Object
        loopvar1 = True
        ' The body runs exactly once, because loopvar1 is cleared at its end.
        Do While loopvar1 = True
            Dim mQuotNum As String
            Dim mNumVal As Object
            Dim mNumSeq As Object
            sx_Rlock(sx_RecNo())
            mQuotNum = sx_GetString("R_QUOTNUM")
            mNumVal = CInt(Mid(mQuotNum, 4, 5)) 'pega nos ultimo 5 numeros
            ' Adding 100001 and dropping the first digit pads the number to five digits. For
            ' "XYZ00041", 41 becomes 100042, then "00042", giving "XYZ00042". At 99999 the sum is
            ' 200000 and the digits wrap to 00000. CInt throws if those five characters are not
            ' numeric.
            mNumSeq = Mid(mQuotNum, 1, 3) & Mid(100001 + mNumVal, 2, 5)
            sx_PutString("R_QUOTNUM", mNumSeq)
            ' The new number is committed before the header is written, so a failure further on
            ' still uses up that number.
            sx_Commit()
            mOrcNum = mNumSeq 'return var with Quotnumber
            loopvar1 = False
        Loop
        sx_CloseAll()
        'end do contador------------------------------------------------------------------------------------------------------------------------------

        'Put Orcam Header-----------------------------------------------------------------------------------------
        LasernetX.XUSE(fPCFORC, "RW")
        ' Fields not filled below, such as K_DEPT on a quote that is not for export, stay blank
        ' from sx_AppendBlank.
        sx_AppendBlank()
        sx_Rlock((sx_RecNo()))
        sx_PutString("K_CLIENT", mOrcCliCode)
        sx_PutString("K_NAME", mOrcCliName)
        sx_PutString("K_ORCAM", mOrcNum)
        sx_PutDateString("K_ORC_DT", Date.Today)
        sx_PutDateString("K_PEDE_DT", Date.Today)
        sx_PutString("K_STATUS", "B")
        sx_PutDateString("K_STAT_DT", Date.Today)
        sx_PutString("K_CONTACT", sContact.Text)
        ' CDbl throws if sPrazo or sValid holds text that is not a number.
        sx_PutDouble("K_DAYS_PP", CDbl(sPrazo.Text))
        sx_PutString("K_REF", sRef.Text)
        sx_PutString("K_COMM_1", sObs1.Text)
        sx_PutDouble("K_VALID", CDbl(sValid.Text))
        sx_PutString("K_VEND", mVend)
        sx_PutString("K_OPER", mOper) 'já não faz falta mas temos que pôr qq coisa pois campo é chave do index
        sx_PutDouble("K_CAMBIO", 1)
        sx_PutString("K_MOEDA", "EUR")
        sx_PutString("K_TAXA", "C")
        sx_PutDouble("K_ROUND", 2)
        sx_PutString("K_ADDR_1", mClientAddr1)
        sx_PutString("K_ADDR_2", mClientAddr2)
        sx_PutString("K_CITY", mClientCity)
        sx_PutString("K_POSTAL", mClientPostal)
        sx_PutString("K_PTL_NM", mClientPtlNm)
        sx_PutString("K_COUNTRY", mClientCountry)
        sx_PutString("K_PHONE", mClientPhone)
        sx_PutString("K_FAX", mClientFax)
        ' The e-mail address is taken from C_PHONE3 and stored in lowercase.
        sx_PutString("K_EMAIL", LCase(mClientEml))
        sx_PutString("K_SIN", mClientSin)

        If sExporta.Checked = True Then
            sx_PutString("K_DEPT", "EX")
        End If

        mOrcRec = sx_RecNo()

        sx_Commit()
        sx_CloseAll()
    End Function

    ''' <summary>
    ''' Copies every temporary line into the item table under mOrcNum, gives each a line number
    ''' after the highest already there, then passes the quote to xCalcOrcCli. Two work areas stay
    ''' open: the temporary table in mTmp and the item table in the area XUSE returned. sx_Select
    ''' switches between them so reads and appends reach the right table.
    ''' </summary>
    Function xAddItems()
        Dim mCampoJunk As Object
        Dim mPrazo1 As Object
        Dim mEmbala1 As Object
        Dim mKM As Object
        Dim mEcoValor As Object
        Dim mObsExt As Object
        Dim mObs1 As Object
        Dim mDesct1 As Object
        Dim mDesct2 As Object
        Dim mDesct3 As Object
        Dim mDesct4 As Object
        Dim mUnit1 As Object
        Dim mProduct As Object
        Dim mDesc_1 As Object

        mCounter = 0
        mTmp = sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        mCampoJunk = LasernetX.XUSE(fPCFITE, "RW")
        sx_SetOrder(sx_TagArea("PCFITE1"))

        'ler TMP para obter informação a transferir
        sx_Select(mTmp)
        sx_GoTop()
        Do Until sx_Eof

            mProduct = sx_GetString("PRODUTO")
            mDesc_1 = sx_GetString("DESC1")
            mQuant = sx_GetDouble("QUANT")
            mUnit = sx_GetDouble("UNIT")
            mDesct1 = sx_GetDouble("DESCT1")
            mDesct2 = sx_GetDouble("DESCT2")
            mDesct3 = sx_GetDouble("DESCT3")
            mDesct4 = sx_GetDouble("DESCT4")
            mCusto = sx_GetDouble("CUSTO")
            mObs1 = sx_GetString("OBS")
            mObsExt = sx_GetString("OBS_EXT")
            mPrazo1 = sx_GetDouble("PRAZO")
            mEmbala1 = sx_GetString("EMBALA")
            ' Every line is saved with unit MTS and flag K.
            mKM = "K"
            mUnit1 = "MTS"

            If Date.Today > mIva7Changed Then  'iva aumentou
                mTaxaIva = 23
            Else
                mTaxaIva = 21
            End If

            ' Prices are recomputed exactly as xShow_Orcam does before the line is saved.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIvaTp, mTaxaIva, "EUR", 1)

            ''--------------------------------------------------------------------- Find and get a line to add to OrcamBraços
            sx_Select(mCampoJunk)
            'nl = numeric line
            Dim snl As String = Space(3)
            'inicia com espaco em branco
            sx_Seek(mOrcNum)
            'salta linhas com braço especial 999 (são notas débito)
            Do While sx_GetString("I_ORCAM") = mOrcNum And Not sx_Eof()
                ' Among this quote's lines, the last non-blank I_LINHA other than 999 met in
                ' PCFITE1 order becomes the base for the next number.
                If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                    snl = sx_GetString("I_LINHA")
                End If
                sx_Skip(1)
            Loop
            If Trim(snl) = "" Then
                snl = "002"  'coloca a 002 para primeira linha de serviço
            Else
                snl = Str(Val(snl) + 1002)
                snl = Mid(snl, 3, 3)
            End If

            ' Each line is committed before the next pass scans this quote's lines again for the
            ' highest number.
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            sx_PutString("I_TYPE", "N")
            sx_PutString("I_ORCAM", mOrcNum)
            sx_PutString("I_CLIENT", mOrcCliCode)
            sx_PutString("I_PRODUCT", mProduct)
            sx_PutString("I_DESC_1", mDesc_1)
            sx_PutString("I_LINHA", snl)
            sx_PutDouble("I_PRAZOENT", mPrazo1)
            sx_PutDouble("I_QUANT", mQuant)
            sx_PutString("I_EMBALA", mEmbala1)
            sx_PutDouble("I_UNIT", mUnit)
            sx_PutDouble("I_DESCT", mDesct1)
            sx_PutDouble("I_DESCT2", mDesct2)
            sx_PutDouble("I_DESCT3", mDesct3)
            sx_PutDouble("I_DESCT4", mDesct4)
            If Date.Today > mIva7Changed Then  'iva aumentou
                sx_PutDouble("I_IVA", 23)
            Else
                sx_PutDouble("I_IVA", 21)
            End If
            sx_PutString("I_IVA_TP", "+")
            sx_PutString("I_UN", mUnit1)
            sx_PutString("I_KM", mKM)
            sx_PutDouble("I_CUSTO", mCusto)
            sx_PutString("I_OBS", mObs1)
            sx_PutString("I_OBS_EXT", mObsExt)
            sx_PutString("I_VEND", mOper)
            sx_PutString("I_MOEDA", "EUR")
            sx_PutDouble("I_CAMBIO", 1)
            sx_PutString("I_TAXA", "C")
            ' I_ROUND stores mDec as a number, for example 5 when five-decimal prices were shown.
            sx_PutInteger("I_ROUND", Val(mDec))
            sx_PutDateString("I_DATE", Date.Today)
            sx_PutString("I_FLAG", "C")
            sx_PutString("I_STATUS", "B")
            sx_PutDouble("I_ECOVALOR", mEcoValor)
            sx_Commit()
            sx_Unlock(sx_RecNo())

            ' mCounter counts the appended lines for the closing message.
            mCounter = mCounter + 1
            sx_Select(mTmp)
            sx_Skip(1)
        Loop
        sx_CloseAll()
        ' xCalcOrcCli runs only after all lines are appended and every table is closed.
        xCalcOrcCli(mOrcNum)

        MsgBox("Adicionou Orçamento " & mOrcNum & " com " & mCounter & " linhas", MsgBoxStyle.Information)

        sx_CloseAll()

    End Function

    ''' <summary>
    ''' Runs xCalcRapido, sets mCallFrom, then opens the totals dialog modally.
    ''' </summary>
    Private Sub miCalc_Click(sender As Object, e As EventArgs) Handles miCalc.Click

        xCalcRapido()

        mCallFrom = "Orçamento Rápido"
        Dim FL29 As New PCFL29_Totais
        FL29.ShowDialog()


    End Sub

    ''' <summary>
    ''' Fills the shared report fields and copies the temporary DBF to F0000RAP.dbf in mTempFolder,
    ''' overwriting any earlier copy. It then opens CRPrint modally and disposes it once closed.
    ''' Only the .dbf is copied, not its .cdx index.
    ''' </summary>
    Private Sub miPrint_Click(sender As Object, e As EventArgs) Handles miPrint.Click

        mRepName = "Orçamento Rápido"
        mPrtFilter = ""
        mReport = mPath8 & "CR_PCFK79.rpt"
        mSubFilter = ""
        mSubRep = ""
        mChangeSeq = False

        'copy file temp p/ rav
        System.IO.File.Copy(w_file1 & ".dbf", mTempFolder & "F0000RAP.dbf", True)

        Dim CRPrnt As New CRPrint
        CRPrnt.ShowDialog()
        CRPrnt.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes nothing itself. It makes the focused row visible with a solid focus rectangle and
    ''' DarkSeaGreen highlight, and records the Elimina mode in mFunction and mGridActive.
    ''' </summary>
    Private Sub miDel_Click(sender As Object, e As EventArgs) Handles miDel.Click

        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid

        Grid5.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Elimina"
        mGridActive = True

    End Sub


End Class
