' Builds accounting journal rows from the receipts table for the date range chosen on the form,
' and writes them into a temporary xBase table opened from w_file. Through the Apollo API it opens
' the receipts table (read in index order), the PCFXPP journal and account setup, the client
' table, the bank table and the output table. Every get, put, seek and skip acts on whichever work
' area was last selected, so each lookup is wrapped in sx_Select calls and the receipts area is
' reselected before moving on. Each receipt that passes the type test gets one internal document
' number and up to five rows. The method returns True when the range is processed, False when no
' receipt exists from the start date, and no value when the operator cancels.
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Documents.Excel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinListBar

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads sDateFrom, sDateTo and lCancel from the form. The locals declared without a type are
    ''' Objects, so the arithmetic, Mid and comparison calls on them are late-bound.
    ''' </summary>
    Public Function xExtraiDados2()
        Dim mRegsDoc, mRegsPay
        Dim mIndx, mOrda
        Dim mDateFrom, mDateTo
        Dim mSlct, mSlct2, mSlct3, mSlct4, mSlct5
        Dim mDValue
        Dim mSeqNum, MK
        Dim mDocType, mTypeC, mTypeP
        Dim mTypeE, mTypeR
        Dim mTypeB, mTypeT

        Dim mFile
        Dim mDocDeb, mDocCrd
        Dim mDiario
        Dim mContaC, mContaR, mContaE, mContaP, mContaB, mContaT
        Dim mBandC, mBandR, mBandE, mBandP, mBandB, mBandT

        Dim mQTRPRIMDBCR, mQTRPRIMCRED, mQTRPRIMDEB

        Dim mSdDval, mCDate, mCashF, mCAcNum
        Dim mTransf, mClient, W_Dval, mFImport, mCManut, mOAmount, mOcontab
        Dim mCrCntb, mRefern, mZero
        Dim WAkontoC, WAkontoR, WAkontoP, mFBankC, mFBankR, mFBankD, WKey
        Dim mDValz, mSeqNz, mKeyz, mFchaSnzN, mFchaSnzA
        Dim mContaN, mBankN, mBankT, mFBankN, mFBankP
        Dim mRecNum, mModo, mModoC, mDCode, mContabC, mContabC2, mCApply
        Dim mAppend1, mAppend2, mAppend3, mAppend4, mAppend5, mAppend6
        Dim mDeb_Cre, mValor, mValor_moe1, mValor_moe2, mValor_moe3
        Dim mArred1, mArred2, mArred3
        Dim mModo1, mModo2, mModo3
        Dim mValor1, mValor2, mValor3
        Dim mCod_moe1, mCod_moe2, mCod_moe3, mValor_l, mvalo11, mvalo22, mvalo33
        Dim mDataN
        Dim mDoc_int, mLinha, mDoc_int1, mDoc_int2, mDoc_int3, mArranque

        Dim mDTERec As Date
        Dim mMoed As String
        Dim mDESTotal, mmVLRBRUTO
        Dim mAnalitico As String
        Dim mAnaliticoN, mAnalitico1, mAnalitico2, mAnalitico3, mAnalitico4, mAnalitico5, mAnalitico6
        Dim mSeq, mMontante, mValorD, mDespesa, mBancoTotal

        Dim mVLRBRUTO As Double = 0

        ' The grid is reset and frozen while the export runs. Redraw is turned back on at every
        ' exit.
        With Grid2
            .Rows.Count = 1
            .AllowEditing = False
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            .ShowCursor = False
            .Redraw = False

        End With

        'Para todos os CLIENTES

        mDateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        mDateTo = Format(sDateTo.Value, "yyyyMMdd")

        '_____________________________________________________________________________________________

        ' Documentos de Recebimentos

        '_______________________________________________________________________________________

        mSlct = LasernetX.XUSE(Lasernet1.fPCFREC, "SHARE")                  ' Ficheiro dos DOCUMENTOS
        ' The loop assumes this tag orders records by R_ENTRY_DT. It stops at the first record
        ' whose date is past the end date and does not scan further.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFREC5"))  ' PARA PODER SELECCIONAR LOGO OS DOCUMENTOS   6 R_MANUT->Data do Documento
        mSdDval = Format(sDateFrom.Value, "yyyyMMdd")
        ' The count covers the whole receipts table, not just the selected range. It is used only
        ' to scale the progress bar.
        mRegsDoc = Apollo.ApolloAPI.sx_RecCount()
        ' Soft seek places the pointer on the first key at or after the start date, even when no
        ' record carries that exact date. EOF therefore means every receipt is dated before the
        ' range.
        Apollo.ApolloAPI.sx_SetSoftSeek(-1)
        Apollo.ApolloAPI.sx_Seek(mSdDval)
        If Apollo.ApolloAPI.sx_Eof = True Then

            ' Soft seek is switched off on both branches before any other seek runs, so the
            ' journal, client and bank lookups stay exact matches.
            Apollo.ApolloAPI.sx_SetSoftSeek(0)

            MsgBox("Não existem Recebimentos para essa data")
            ' Only the receipts area is open at this point, so closing the current area is enough
            ' before returning False.
            Apollo.ApolloAPI.sx_Close()
            Grid2.Redraw = True
            Return (False)

        Else
            Apollo.ApolloAPI.sx_SetSoftSeek(0)
            ' If the first receipt found is already after the end date, the pointer is moved past
            ' the last record. This forces EOF so the loop below never runs.
            If xx_GetDateString("R_ENTRY_DT") > CDate(sDateTo.Value) Then
                Apollo.ApolloAPI.sx_GoBottom()
                Apollo.ApolloAPI.sx_Skip(1)
            End If

        End If

        lExtract.Visible = True
        UltraProgressBar1.Visible = True

        lExtract.Refresh()

        ' _____________________________________________________________________________________________

        ' Indexação de Diários (DEB/CRED) PCFXPP
        '_______________________________________________________________________________________

        mSlct2 = LasernetX.XUSE(Lasernet1.fPCFXPP, "EXCLUSIVE")            ' Ficheiro dos Diários
        ' PCFXPP is opened exclusively so its PCFXPP1 index can be rebuilt before it is used for
        ' the "R"-plus-type lookups.
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFXPP1"))  ' PARA PODER SELECCIONAR LOGO OS DOCUMENTOS
        Apollo.ApolloAPI.sx_Reindex()


        mSlct3 = LasernetX.XUSE(Lasernet1.fNORVALIA, "SHARE")               ' Ficheiro dos Clientes
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("NORVALIA1"))


        mSlct4 = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")               ' Ficheiro dos Bancos
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFBAN1"))

        ' The output rows go to w_file under the alias "Temp", opened exclusively. Its area
        ' number, mSlct5, is selected before every append.
        mSlct5 = Apollo.ApolloAPI.sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)    ' CRIACAO DO DOS LOGS 

        ' The receipts area is reselected because the other tables were opened after it, and the
        ' loop must read receipts first.
        Apollo.ApolloAPI.sx_Select(mSlct)
        mIndx = 0
        ' Counter seed for internal document numbers. It has ten digits so that dropping the
        ' leading 1 leaves a nine-digit zero-padded number.
        mZero = 1000000000

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' The bar advances once every 50 records. For example, 1000 records give a maximum of 20,
        ' and record 50 sets the value to 1.
        UltraProgressBar1.Maximum = mRegsDoc / 50

        Do While Apollo.ApolloAPI.sx_Eof() = 0
            ' DoEvents lets a click on the cancel control set lCancel while the loop is running.
            System.Windows.Forms.Application.DoEvents()

            If lCancel Then
                Apollo.ApolloAPI.sx_CloseAll()
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                Grid2.Redraw = True
                MsgBox("Operação interrompida pelo Operador", vbExclamation)
                ' Leaves without a return value after closing every area. Rows already committed
                ' to the output table stay there.
                Exit Function
            End If

            mIndx += 1
            If mIndx Mod 50 = 0 Then
                UltraProgressBar1.Value = mIndx / 50
                UltraProgressBar1.Refresh()

            End If

            ' The type must be read now, while the receipts area is current. The next line
            ' switches to the journal table.
            mDocTp = Apollo.ApolloAPI.sx_GetString("R_TYPE")

            Apollo.ApolloAPI.sx_Select(mSlct2)

            ' PARA IR BUSCAR AS CONTAS DE ACORDO COM O DOCUMENTO

            Apollo.ApolloAPI.sx_Seek("R" & mDocTp)
            ' When no journal row matches "R" plus the type, the account, band and append
            ' variables are not reset. They keep whatever the previous document loaded.
            If Apollo.ApolloAPI.sx_Eof() = False Then
                mDiario = Apollo.ApolloAPI.sx_GetString("C_DIARIO")
                mContaR = Apollo.ApolloAPI.sx_GetString("C_DESCR")
                mTypeC = Trim(Apollo.ApolloAPI.sx_GetString("C_TYPE1"))
                mTypeP = Trim(Apollo.ApolloAPI.sx_GetString("C_TYPE2"))
                mTypeR = Trim(Apollo.ApolloAPI.sx_GetString("C_TYPE3"))
                mTypeE = Trim(Apollo.ApolloAPI.sx_GetString("C_TYPE4"))
                mTypeB = Trim(Apollo.ApolloAPI.sx_GetString("C_TYPE5"))
                mTypeT = Trim(Apollo.ApolloAPI.sx_GetString("C_TYPE6"))
                ' A band value of "D" turns into DEB_CRE "1" on the output row; any other value
                ' turns into "2".
                mBandC = Apollo.ApolloAPI.sx_GetString("C_DBIND1")
                mBandP = Apollo.ApolloAPI.sx_GetString("C_DBIND2")
                mBandR = Apollo.ApolloAPI.sx_GetString("C_DBIND3")
                mBandE = Apollo.ApolloAPI.sx_GetString("C_DBIND5")
                mBandB = Apollo.ApolloAPI.sx_GetString("C_DBIND6")
                mBandT = Apollo.ApolloAPI.sx_GetString("C_DBIND7")
                mContaC = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTA1"))
                mContaP = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTA2"))
                mContaR = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTA3"))
                mContaE = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTA4"))
                mContaB = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTA5"))
                mContaT = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTA6"))
                ' Each append flag decides whether the client cost-centre code goes into
                ' CENTRO_CUS on the matching row.
                mAppend1 = Apollo.ApolloAPI.sx_GetLogical("C_APPEND1")
                mAppend2 = Apollo.ApolloAPI.sx_GetLogical("C_APPEND2")
                mAppend3 = Apollo.ApolloAPI.sx_GetLogical("C_APPEND3")
                mAppend4 = Apollo.ApolloAPI.sx_GetLogical("C_APPEND4")
                mAppend5 = Apollo.ApolloAPI.sx_GetLogical("C_APPEND5")
                mAppend6 = Apollo.ApolloAPI.sx_GetLogical("C_APPEND6")

            End If


            'Para cada documento


            Apollo.ApolloAPI.sx_Select(mSlct)
            ' InStr searches for the type inside "R". The test passes when the type is "R", and
            ' also when it is empty, because InStr returns 1 for an empty search string.
            If InStr("R", mDocTp) > 0 Then
                mDocType = Apollo.ApolloAPI.sx_GetString("R_TYPE")
                mTransf = Apollo.ApolloAPI.sx_GetString("R_TRANSF")
                mClient = Apollo.ApolloAPI.sx_GetString("R_CLIENT")
                mNumber = Apollo.ApolloAPI.sx_GetString("R_RECNUM")
                mBank = Apollo.ApolloAPI.sx_GetString("R_BANK")
                mTransf = Apollo.ApolloAPI.sx_GetString("R_TRANSF")
                mDataN = Apollo.ApolloAPI.sx_GetString("R_ENTRY_DT")
                ' The entry date is read both as raw text (mDataN) and as a Date. The Date is what
                ' becomes the DATA field through DTOS.
                mDTERec = xx_GetDateString("R_ENTRY_DT")
                mMoed = Apollo.ApolloAPI.sx_GetString("R_MODO")
                mVLRBRUTO = Apollo.ApolloAPI.sx_GetDouble("R_VALUE")
                mDESTotal = Apollo.ApolloAPI.sx_GetDouble("R_DESC")
                mCambio = Apollo.ApolloAPI.sx_GetDouble("R_CAMBIO")

                ' The gross amount and the discount are both divided by the rate.
                ' Example: 123.45 at rate 1.10 gives 112.23.
                If mMoed <> "EUR" Then
                    mVLRBRUTO = Round(mVLRBRUTO / mCambio, 2)
                    mDESTotal = Round(mDESTotal / mCambio, 2)
                End If

                ' Encontrar o ANALITICO

                Apollo.ApolloAPI.sx_Select(mSlct3)
                ' The client code is looked up exactly, because soft seek is off. Eof is used here
                ' as the not-found test.
                Apollo.ApolloAPI.sx_Seek(mClient)
                If Apollo.ApolloAPI.sx_Eof() = False Then
                    mAnalitico = Trim(Apollo.ApolloAPI.sx_GetString("C_CONTAB"))

                    ' A client found with a blank C_CONTAB falls back to the client code itself.
                    If Len(Trim(mAnalitico)) = 0 Then
                        mAnalitico = mClient
                    End If

                Else

                    ' A client that is not found gets a fixed nine-character code, which passes
                    ' through the padding below unchanged.
                    mAnalitico = "0000?????"
                End If


                ' Numeric codes go through CDbl, which drops leading zeros before the value is
                ' right-aligned. Non-numeric codes are kept as text.
                If IsNumeric(mAnalitico) Then
                    mAnaliticoN = CDbl(mAnalitico)
                Else
                    mAnaliticoN = mAnalitico
                End If
                mAnalitico = Space(10) + Trim(mAnaliticoN)
                ' Pads to the left and keeps the rightmost nine characters. For example,
                ' "000012345" becomes 12345, then ten spaces plus "12345" (15 characters), then
                ' Mid from position 7 gives four spaces followed by "12345". Codes longer than
                ' nine characters lose their leftmost characters.
                mAnalitico = Mid(mAnalitico, mAnalitico.Length - 8, 9)


                ' The C row uses flag 1, the R row flag 3, the E row flag 4 and the B row flag 5.
                ' When a flag is off, the CENTRO_CUS value is empty.
                mAnalitico1 = IIf(mAppend1 = True, mAnalitico, "")
                mAnalitico2 = IIf(mAppend2 = True, mAnalitico, "")
                mAnalitico3 = IIf(mAppend3 = True, mAnalitico, "")
                mAnalitico4 = IIf(mAppend4 = True, mAnalitico, "")
                mAnalitico5 = IIf(mAppend5 = True, mAnalitico, "")
                mAnalitico6 = IIf(mAppend6 = True, mAnalitico, "")

                ' The counter only advances for receipts that pass the type test, so document
                ' numbers have no gaps for skipped records.
                mZero = mZero + 1

                ' Mid converts the number to text and drops the leading 1. The first document
                ' therefore gets 1000000001, which becomes "000000001".
                mDoc_int = Mid(mZero, 2, 9)

                mLinha = ""                 ' Sequencial
                mModo = "S"                 ' S= sim     N=nao
                mArred1 = "N"

                mMoeda = "EUR"

                mValor = "0000000000000000.00"
                mValor_moe1 = "000000001.000000000"
                ' The line counter restarts for each document. The first row written gets 1001,
                ' and Mid(1001, 2, 3) turns that into "001". Only rows actually written take a
                ' line number.
                mSeq = 1000

                ' The C row needs a configured account and a non-zero gross amount.
                If mContaC <> "" And mVLRBRUTO <> 0 Then

                    mSeq = mSeq + 1

                    mLinha = Mid(mSeq, 2, 3)

                    ' The C row carries gross plus discount. For example, a gross of 100 and a
                    ' discount of 5 give 105 here, 5 on the P row and 100 on the R row.
                    mMontante = mVLRBRUTO + mDESTotal

                    Apollo.ApolloAPI.sx_Select(mSlct5)
                    ' Each row is appended blank, passed through xPreencheSeparadores while it is
                    ' the current record, filled field by field, then committed.
                    Apollo.ApolloAPI.sx_AppendBlank()

                    Call xPreencheSeparadores()

                    Apollo.ApolloAPI.sx_PutString("DATA", DTOS(mDTERec))
                    Apollo.ApolloAPI.sx_PutString("DIARIO", mDiario)
                    Apollo.ApolloAPI.sx_PutString("DOC_INT", mDoc_int)
                    Apollo.ApolloAPI.sx_PutString("LINHA", mLinha)
                    Apollo.ApolloAPI.sx_PutString("CONTA", Trim(mContaC))
                    Apollo.ApolloAPI.sx_PutString("CENTRO_CUS", mAnalitico1)
                    Apollo.ApolloAPI.sx_PutString("MOEDA", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO_ARR", mModo)
                    ' SINAL is "+" whichever band value is set. The debit or credit direction is
                    ' carried only by DEB_CRE.
                    Apollo.ApolloAPI.sx_PutString("SINAL", IIf(mBandC = "D", "+", "+"))

                    ' The format gives sixteen integer digits plus two decimals. For example, 105
                    ' becomes "0000000000000105.00".
                    Apollo.ApolloAPI.sx_PutString("VALOR", Format(mMontante, mValor))
                    Apollo.ApolloAPI.sx_PutString("DEB_CRE", IIf(mBandC = "D", "1", "2"))
                    Apollo.ApolloAPI.sx_PutString("DESCR", mNumber)


                    ' The three currency blocks repeat the euro amount. VALOR is a literal with
                    ' value one, and OPERACAO is "M"; both are the same for every block.
                    Apollo.ApolloAPI.sx_PutString("COD_MOE1", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED1", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO1", mModo)
                    Apollo.ApolloAPI.sx_PutString("VALOR1", mValor_moe1)
                    Apollo.ApolloAPI.sx_PutString("OPERACAO1", "M")
                    Apollo.ApolloAPI.sx_PutString("SINAL1", IIf(mBandC = "D", "+", "+"))
                    Apollo.ApolloAPI.sx_PutString("VALOR_MOE1", Format(mMontante, mValor))

                    Apollo.ApolloAPI.sx_PutString("COD_MOE2", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED2", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO2", mModo)
                    Apollo.ApolloAPI.sx_PutString("VALOR2", mValor_moe1)
                    Apollo.ApolloAPI.sx_PutString("OPERACAO2", "M")
                    Apollo.ApolloAPI.sx_PutString("SINAL2", IIf(mBandC = "D", "+", "+"))
                    Apollo.ApolloAPI.sx_PutString("VALOR_MOE2", Format(mMontante, mValor))

                    Apollo.ApolloAPI.sx_PutString("COD_MOE3", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED3", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO3", mModo)
                    Apollo.ApolloAPI.sx_PutString("VALOR3", mValor_moe1)
                    Apollo.ApolloAPI.sx_PutString("OPERACAO3", "M")
                    Apollo.ApolloAPI.sx_PutString("SINAL3", IIf(mBandC = "D", "+", "+"))
                    Apollo.ApolloAPI.sx_PutString("VALOR_MOE3", Format(mMontante, mValor))


                    ' Committing after each row means an interruption keeps every row written so
                    ' far.
                    Apollo.ApolloAPI.sx_Commit()


                End If

                ' The P row needs a configured account and a non-zero discount. Its amount is the
                ' discount alone.
                If mContaP <> "" And mDESTotal <> 0 Then

                    mSeq = mSeq + 1

                    mLinha = Mid(mSeq, 2, 3)

                    mValorD = mDESTotal

                    Apollo.ApolloAPI.sx_Select(mSlct5)
                    Apollo.ApolloAPI.sx_AppendBlank()

                    Call xPreencheSeparadores()

                    Apollo.ApolloAPI.sx_PutString("DATA", DTOS(mDTERec))
                    Apollo.ApolloAPI.sx_PutString("DIARIO", mDiario)
                    Apollo.ApolloAPI.sx_PutString("DOC_INT", mDoc_int)
                    Apollo.ApolloAPI.sx_PutString("LINHA", mLinha)
                    Apollo.ApolloAPI.sx_PutString("CONTA", Trim(mContaP))
                    ' The P row uses a fixed cost centre, right-aligned to the same nine-character
                    ' width as the client code, instead of an append flag.
                    Apollo.ApolloAPI.sx_PutString("CENTRO_CUS", "       10")
                    Apollo.ApolloAPI.sx_PutString("MOEDA", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO_ARR", mModo)
                    Apollo.ApolloAPI.sx_PutString("SINAL", IIf(mBandP = "D", "+", "+"))   ' As CONTAS DE Proveitos Ficam sempre com "+"

                    Apollo.ApolloAPI.sx_PutString("VALOR", Format(mValorD, mValor))
                    Apollo.ApolloAPI.sx_PutString("DEB_CRE", IIf(mBandP = "D", "1", "2"))
                    Apollo.ApolloAPI.sx_PutString("DESCR", mNumber)

                    Apollo.ApolloAPI.sx_PutString("COD_MOE1", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED1", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO1", mModo)
                    Apollo.ApolloAPI.sx_PutString("VALOR1", mValor_moe1)
                    Apollo.ApolloAPI.sx_PutString("OPERACAO1", "M")
                    Apollo.ApolloAPI.sx_PutString("SINAL1", IIf(mBandP = "D", "+", "+"))
                    Apollo.ApolloAPI.sx_PutString("VALOR_MOE1", Format(mValorD, mValor))

                    Apollo.ApolloAPI.sx_PutString("COD_MOE2", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED2", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO2", mModo)
                    Apollo.ApolloAPI.sx_PutString("VALOR2", mValor_moe1)
                    Apollo.ApolloAPI.sx_PutString("OPERACAO2", "M")
                    Apollo.ApolloAPI.sx_PutString("SINAL2", IIf(mBandP = "D", "+", "+"))
                    Apollo.ApolloAPI.sx_PutString("VALOR_MOE2", Format(mValorD, mValor))

                    Apollo.ApolloAPI.sx_PutString("COD_MOE3", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED3", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO3", mModo)
                    Apollo.ApolloAPI.sx_PutString("VALOR3", mValor_moe1)
                    Apollo.ApolloAPI.sx_PutString("OPERACAO3", "M")
                    Apollo.ApolloAPI.sx_PutString("SINAL3", IIf(mBandP = "D", "+", "+"))
                    Apollo.ApolloAPI.sx_PutString("VALOR_MOE3", Format(mValorD, mValor))

                    Apollo.ApolloAPI.sx_Commit()

                End If

                ' The R row carries the gross amount without the discount. Where it is posted
                ' depends on R_TRANSF.
                If mContaR <> "" And mVLRBRUTO <> 0 Then

                    mSeq = mSeq + 1

                    mLinha = Mid(mSeq, 2, 3)

                    mValorD = mVLRBRUTO

                    '_________________________________________________________________

                    '  Criação do Diário Resumos de Caixa / Transferencias

                    '_________________________________________________________________

                    ' Situações   1   IN   SAIDA DA TESOURARIA PARA OUTRO BALCÃO  ( - para a Tesouraria)
                    ' Situações   2   OU   ORIGEM DA TESOURARIA PARA OUTRO BALCÃO  ( + para a Tesouraria)

                    If mTransf = "C" Then
                        ' When R_TRANSF is "C", the row is posted to the journal's third account.
                        Apollo.ApolloAPI.sx_Select(mSlct5)
                        Apollo.ApolloAPI.sx_AppendBlank()

                        Call xPreencheSeparadores()

                        Apollo.ApolloAPI.sx_PutString("DATA", DTOS(mDTERec))
                        Apollo.ApolloAPI.sx_PutString("DIARIO", mDiario)
                        Apollo.ApolloAPI.sx_PutString("DOC_INT", mDoc_int)
                        Apollo.ApolloAPI.sx_PutString("LINHA", mLinha)
                        Apollo.ApolloAPI.sx_PutString("CONTA", Trim(mContaR))
                        Apollo.ApolloAPI.sx_PutString("CENTRO_CUS", mAnalitico3)
                        Apollo.ApolloAPI.sx_PutString("MOEDA", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO_ARR", mModo)
                        Apollo.ApolloAPI.sx_PutString("SINAL", IIf(mBandR = "D", "+", "+"))

                        Apollo.ApolloAPI.sx_PutString("VALOR", Format(mValorD, mValor))
                        Apollo.ApolloAPI.sx_PutString("DEB_CRE", IIf(mBandR = "D", "1", "2"))
                        Apollo.ApolloAPI.sx_PutString("DESCR", mNumber)

                        Apollo.ApolloAPI.sx_PutString("COD_MOE1", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED1", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO1", mModo)
                        Apollo.ApolloAPI.sx_PutString("VALOR1", mValor_moe1)
                        Apollo.ApolloAPI.sx_PutString("OPERACAO1", "M")
                        Apollo.ApolloAPI.sx_PutString("SINAL1", IIf(mBandR = "D", "+", "+"))
                        Apollo.ApolloAPI.sx_PutString("VALOR_MOE1", Format(mValorD, mValor))

                        Apollo.ApolloAPI.sx_PutString("COD_MOE2", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED2", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO2", mModo)
                        Apollo.ApolloAPI.sx_PutString("VALOR2", mValor_moe1)
                        Apollo.ApolloAPI.sx_PutString("OPERACAO2", "M")
                        Apollo.ApolloAPI.sx_PutString("SINAL2", IIf(mBandR = "D", "+", "+"))
                        Apollo.ApolloAPI.sx_PutString("VALOR_MOE2", Format(mValorD, mValor))

                        Apollo.ApolloAPI.sx_PutString("COD_MOE3", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED3", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO3", mModo)
                        Apollo.ApolloAPI.sx_PutString("VALOR3", mValor_moe1)
                        Apollo.ApolloAPI.sx_PutString("OPERACAO3", "M")
                        Apollo.ApolloAPI.sx_PutString("SINAL3", IIf(mBandR = "D", "+", "+"))
                        Apollo.ApolloAPI.sx_PutString("VALOR_MOE3", Format(mValorD, mValor))

                        Apollo.ApolloAPI.sx_Commit()

                    Else

                        ' Encontrar o  BANCO

                        Apollo.ApolloAPI.sx_Select(mSlct4)
                        ' For any other R_TRANSF value, the account comes from the receipt's bank
                        ' record, looked up by the R_BANK code.
                        Apollo.ApolloAPI.sx_Seek(mBank)

                        If Apollo.ApolloAPI.sx_Found = True Then
                            ' This replaces the journal's third account in mContaR. The new value
                            ' lasts until the next successful journal lookup reloads it.
                            mContaR = Trim(Apollo.ApolloAPI.sx_GetString("B_CONTAB"))
                        Else

                            ' A bank that is not found writes "????" as the account, and the row
                            ' is still appended.
                            mContaR = "????"
                        End If


                        Apollo.ApolloAPI.sx_Select(mSlct5)
                        Apollo.ApolloAPI.sx_AppendBlank()

                        Call xPreencheSeparadores()

                        Apollo.ApolloAPI.sx_PutString("DATA", DTOS(mDTERec))
                        Apollo.ApolloAPI.sx_PutString("DIARIO", mDiario)
                        Apollo.ApolloAPI.sx_PutString("DOC_INT", mDoc_int)
                        Apollo.ApolloAPI.sx_PutString("LINHA", mLinha)
                        Apollo.ApolloAPI.sx_PutString("CONTA", Trim(mContaR))
                        Apollo.ApolloAPI.sx_PutString("CENTRO_CUS", mAnalitico3)
                        Apollo.ApolloAPI.sx_PutString("MOEDA", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO_ARR", mModo)
                        Apollo.ApolloAPI.sx_PutString("SINAL", IIf(mBandR = "D", "+", "+"))

                        Apollo.ApolloAPI.sx_PutString("VALOR", Format(mValorD, mValor))
                        Apollo.ApolloAPI.sx_PutString("DEB_CRE", IIf(mBandR = "D", "1", "2"))
                        Apollo.ApolloAPI.sx_PutString("DESCR", mNumber)


                        Apollo.ApolloAPI.sx_PutString("COD_MOE1", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED1", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO1", mModo)
                        Apollo.ApolloAPI.sx_PutString("VALOR1", mValor_moe1)
                        Apollo.ApolloAPI.sx_PutString("OPERACAO1", "M")
                        Apollo.ApolloAPI.sx_PutString("SINAL1", IIf(mBandR = "D", "+", "+"))
                        Apollo.ApolloAPI.sx_PutString("VALOR_MOE1", Format(mValorD, mValor))

                        Apollo.ApolloAPI.sx_PutString("COD_MOE2", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED2", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO2", mModo)
                        Apollo.ApolloAPI.sx_PutString("VALOR2", mValor_moe1)
                        Apollo.ApolloAPI.sx_PutString("OPERACAO2", "M")
                        Apollo.ApolloAPI.sx_PutString("SINAL2", IIf(mBandR = "D", "+", "+"))
                        Apollo.ApolloAPI.sx_PutString("VALOR_MOE2", Format(mValorD, mValor))


                        Apollo.ApolloAPI.sx_PutString("COD_MOE3", mMoeda)
                        Apollo.ApolloAPI.sx_PutString("ARRED3", mArred1)
                        Apollo.ApolloAPI.sx_PutString("MODO3", mModo)
                        Apollo.ApolloAPI.sx_PutString("VALOR3", mValor_moe1)
                        Apollo.ApolloAPI.sx_PutString("OPERACAO3", "M")
                        Apollo.ApolloAPI.sx_PutString("SINAL3", IIf(mBandR = "D", "+", "+"))
                        Apollo.ApolloAPI.sx_PutString("VALOR_MOE3", Format(mValorD, mValor))

                        Apollo.ApolloAPI.sx_Commit()

                    End If

                End If

                ' The E row carries gross plus discount like the C row. It fills only the main
                ' fields and leaves the three currency blocks as xPreencheSeparadores left them.
                If mContaE <> "" And mVLRBRUTO <> 0 Then

                    mSeq = mSeq + 1

                    mLinha = Mid(mSeq, 2, 3)

                    mDespesa = mVLRBRUTO + mDESTotal

                    Apollo.ApolloAPI.sx_Select(mSlct5)
                    Apollo.ApolloAPI.sx_AppendBlank()

                    Call xPreencheSeparadores()

                    Apollo.ApolloAPI.sx_PutString("DATA", DTOS(mDTERec))
                    Apollo.ApolloAPI.sx_PutString("DIARIO", mDiario)
                    Apollo.ApolloAPI.sx_PutString("DOC_INT", mDoc_int)

                    Apollo.ApolloAPI.sx_PutString("LINHA", mLinha)
                    Apollo.ApolloAPI.sx_PutString("CONTA", Trim(mContaE))
                    Apollo.ApolloAPI.sx_PutString("CENTRO_CUS", mAnalitico4)
                    Apollo.ApolloAPI.sx_PutString("MOEDA", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO_ARR", mModo)
                    Apollo.ApolloAPI.sx_PutString("SINAL", IIf(mBandE = "D", "+", "+"))

                    Apollo.ApolloAPI.sx_PutString("VALOR", Format(mDespesa, mValor))
                    Apollo.ApolloAPI.sx_PutString("DEB_CRE", IIf(mBandE = "D", "1", "2"))
                    Apollo.ApolloAPI.sx_PutString("DESCR", mNumber)

                    Apollo.ApolloAPI.sx_Commit()

                End If

                ' The B row also carries gross plus discount and fills only the main fields, with
                ' cost-centre flag 5.
                If mContaB <> "" And mVLRBRUTO <> 0 Then

                    mSeq = mSeq + 1

                    mLinha = Mid(mSeq, 2, 3)

                    mBancoTotal = mVLRBRUTO + mDESTotal

                    Apollo.ApolloAPI.sx_Select(mSlct5)
                    Apollo.ApolloAPI.sx_AppendBlank()

                    Call xPreencheSeparadores()

                    Apollo.ApolloAPI.sx_PutString("DATA", DTOS(mDTERec))
                    Apollo.ApolloAPI.sx_PutString("DIARIO", mDiario)
                    Apollo.ApolloAPI.sx_PutString("DOC_INT", mDoc_int)
                    Apollo.ApolloAPI.sx_PutString("LINHA", mLinha)
                    Apollo.ApolloAPI.sx_PutString("CONTA", Trim(mContaB))
                    Apollo.ApolloAPI.sx_PutString("CENTRO_CUS", mAnalitico5)
                    Apollo.ApolloAPI.sx_PutString("MOEDA", mMoeda)
                    Apollo.ApolloAPI.sx_PutString("ARRED", mArred1)
                    Apollo.ApolloAPI.sx_PutString("MODO_ARR", mModo)
                    Apollo.ApolloAPI.sx_PutString("SINAL", IIf(mBandB = "D", "+", "+"))

                    Apollo.ApolloAPI.sx_PutString("VALOR", Format(mBancoTotal, mValor))
                    Apollo.ApolloAPI.sx_PutString("DEB_CRE", IIf(mBandB = "D", "1", "2"))
                    Apollo.ApolloAPI.sx_PutString("DESCR", mNumber)

                    Apollo.ApolloAPI.sx_Commit()

                End If

            End If


            ' The receipts area must be current again before the skip; otherwise the pointer would
            ' move in the last lookup or output table.
            Apollo.ApolloAPI.sx_Select(mSlct)

            ' Every record is stepped over here, including records that fail the type test.
            Apollo.ApolloAPI.sx_Skip(1)      ' DE maneira a OBTER o DOCUMENTO seguinte

            If Apollo.ApolloAPI.sx_Eof() = False Then
                ' A date whose first character is a space gets xNodate instead of a parsed date,
                ' so the parser never sees a blank date.
                If Mid(Apollo.ApolloAPI.sx_GetString("R_ENTRY_DT"), 1, 1) = Space(1) Then
                    mDTERec = xNodate
                Else
                    mDTERec = xx_GetDateString("R_ENTRY_DT")
                End If

                ' Forcing EOF at the first record past the end date ends the loop. This relies on
                ' the date ordering of the PCFREC5 tag.
                If mDTERec > CDate(sDateTo.Value) Then
                    Apollo.ApolloAPI.sx_GoBottom()
                    Apollo.ApolloAPI.sx_Skip(1)

                End If


            End If

        Loop

        ' Closes the receipts, journal, client, bank and output areas together once the range has
        ' been processed.
        Apollo.ApolloAPI.sx_CloseAll()

        ' The bar is set to full before it is hidden, because the value only changes every 50
        ' records and can stop short of the maximum.
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        UltraProgressBar1.Visible = False

        lExtract.Visible = False

        Grid2.Redraw = True

        ' True means the loop reached EOF without being cancelled, even if no row was written.
        Return (True)

    End Function


End Class
