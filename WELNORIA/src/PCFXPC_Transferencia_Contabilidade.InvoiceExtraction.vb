Imports C1.C1Pdf
Imports Microsoft.Office.Interop
Imports WELNORIA.CartasComAviso
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports WELNORIA.PCFFleetUAR_SW
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI
Imports WELNORIA.Lasernet_API

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits Form

    ''' <summary>
    ''' Scans invoices from the start date up to the end date. Each document with a mapping in
    ''' PCFXPP becomes up to nine journal lines in the output table, and each document without one
    ''' is listed in Grid2. Returns False when nothing is dated on or after the start date and True
    ''' after a full pass. The cancel exit and the non-numeric client-account exit return Nothing.
    ''' </summary>
    Function xExtraiDados1()
        Dim DateFrom As String
        Dim DateTo As String
        Dim mDocTp01_04 As String
        Dim mDocTp1_4 As String
        Dim mProc
        Dim mClient
        Dim mClientNum
        Dim mClientStr As String
        Dim mLetras
        Dim mHeader As String
        Dim mTaxes As String
        Dim mDlr
        Dim mTotal As Double
        Dim mTotal_Moe1 As Double
        Dim mTValSeguros As Double
        Dim mTValAviacao As Double
        Dim mTValAuto As Double
        Dim mTValTransp As Double
        Dim mTValVida As Double
        Dim mTValTransp1 As Double
        Dim mTValRecFin As Double
        Dim mTValCred As Double
        Dim mCursor As String
        Dim mCursor2 As String
        Dim mHandle
        Dim mDtVenda As Date
        Dim mVal1 As Double
        Dim mVal2 As Double
        Dim mVal3 As Double
        Dim mVal4 As Double
        Dim mReturn2 As Object
        Dim mInvDate As String
        Dim mDocInt
        Dim mLinha
        Dim mModoArr
        Dim mArredonda
        Dim mFormato

        'Obter os dados
        Grid2.Rows.Count = 1
        ' Grid2 is cut back to its header row on each run, so it lists only this run's unmapped
        ' documents.
        Grid2.AllowEditing = False
        Grid2.SelectionMode = SelectionModeEnum.Row
        Grid2.FocusRect = FocusRectEnum.None
        Grid2.HighLight = HighLightEnum.Never
        Grid2.ShowCursor = False

        ' Repainting stays off while unmapped documents are added and is switched back on after
        ' the loop.
        Grid2.Redraw = False

        Dim aInv
        Dim cfInv
        Dim PCFInv As Object
        Dim PCFXpp As Object
        Dim NorvaLiaCod As Object

        DateFrom = Format(sDateFrom.Value, "yyyyMMdd")
        DateTo = Format(sDateTo.Value, "yyyyMMdd")

        aInv = "ABCX"
        cfInv = "FCD$"

        'Invoices
        PCFInv = LasernetX.XUSE(Lasernet1.fPCFFCT, "SHARE")

        sx_SetOrder(sx_TagArea("PCFFCT3"))


        Dim w_text As String
        w_text = Format(sDateFrom.Value, "yyyyMMdd")

        'Aposicionar na Data
        Dim lastrec As Object
        lastrec = sx_RecCount

        ' -1 turns soft seek on. It is set back to 0 on both paths below, so the later seeks on
        ' customers and mapping match exact keys only.
        sx_SetSoftSeek(-1)

        ' With soft seek on, a date with no exact match positions on the first record with a later
        ' key. The scan therefore starts at the first document on or after the start date. The key
        ' is the date as yyyyMMdd, which is why PCFFCT3 is set as the order first.
        sx_Seek(w_text)

        Dim mRes As Integer

        ' End of file right after a soft seek means there is no record on or after the start date
        ' at all.
        If sx_Eof = True Then


            'set soft seek off back
            sx_SetSoftSeek(0)

            MsgBox("Não existem transacções para essa data")
            sx_Close()
            Grid2.Redraw = True
            Return False
        End If


        'set soft seek off back
        sx_SetSoftSeek(0)


        lExtract.Visible = True
        UltraProgressBar1.Visible = True
        lExtract.Refresh()

        ' Reindexing needs sole use of the table, which is why the mapping table is opened
        ' EXCLUSIVE while the invoice and customer tables are shared.
        PCFXpp = LasernetX.XUSE(Lasernet1.fPCFXPP, "EXCLUSIVE")
        sx_SetOrder(sx_TagArea("PCFXPP1"))
        sx_Reindex()

        'Customers
        NorvaLiaCod = LasernetX.XUSE(Lasernet1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' Every journal line below is appended through mHandle. Opening it changes the current
        ' work area, hence the reselect of the invoices on the next line.
        mHandle = sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)

        sx_Select(PCFInv)

        If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
            mDtVenda = xNodate
        Else
            mDtVenda = xx_GetDateString("F_INV_DT")
        End If

        If mDtVenda > CDate(sDateTo.Value) Then
            sx_GoBottom()
            sx_Skip(1)
        End If

        Dim mLinhaDocumento
        Dim mLinhaLong As Integer

        mProc = 0
        mLinhaDocumento = 1000000000


        UltraProgressBar1.Visible = True
        UltraProgressBar1.Minimum = 0
        ' Progress advances in steps of 50 records measured against the whole table's record
        ' count, not the date range. For example, 12,345 records give a Maximum of 247, and the
        ' bar is set to full only after the loop.
        UltraProgressBar1.Maximum = lastrec / 50

        While sx_Eof = False
            ' Lets pending UI events run inside the loop, so lCancel can change and the form keeps
            ' repainting.
            Application.DoEvents()

            If lCancel = True Then
                ' Closing everything releases the exclusive tables. Journal lines already
                ' committed remain in the output table.
                sx_CloseAll()
                Grid2.Redraw = True
                UltraProgressBar1.Visible = False
                lExtract.Visible = False
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)

                Exit Function
            End If

            mProc = mProc + 1

            If mProc Mod 50 = 0 Then
                ' mProc is a multiple of 50 here and never exceeds the table's record count, so
                ' the value stays within Maximum.
                UltraProgressBar1.Value = mProc / 50
                UltraProgressBar1.Refresh()

            End If

            Lasernet1.mDocTp = sx_GetString("F_TYPE")
            Lasernet1.mStatus = sx_GetString("F_STATUS")
            ' Only types F, C, D and $ with status A, B, C or X are exported. Other records are
            ' skipped but still advance the scan and the progress count.
            If (InStr(cfInv, Lasernet1.mDocTp) > 0 And InStr(aInv, Lasernet1.mStatus)) Then

                Lasernet1.mType = sx_GetString("F_TYPE")
                mClient = sx_GetString("F_CLIENT")
                Lasernet1.mNumber = sx_GetString("F_NUMBER")

                mInvDate = sx_GetString("F_INV_DT")
                mDtVenda = Lasernet4.xx_GetDateString("F_INV_DT")

                Dim mMoeda As String
                mMoeda = sx_GetString("F_MOEDA")
                mTotal = sx_GetDouble("F_TOTLIQ")
                mDlr = sx_GetDouble("F_IVA")


                Dim mDept
                Dim mSin
                Dim mClass

                mDept = sx_GetString("F_DEPT")
                mSin = sx_GetString("F_SIN")
                mClass = sx_GetString("F_CLASS")

                ' This derives the class used for the mapping lookup. For type C the 23% base is
                ' tested before 21% (and 20%), so a document with several bases takes the class of
                ' the first non-zero one in that order. If none of the tested bases is non-zero,
                ' F_CLASS is kept. Types D, F and $ always map by their own letter.
                If Lasernet1.mType = "C" Then
                    If mClient = "99999999" Then
                        If sx_GetDouble("F_INCID23") <> 0.0 Then
                            mClass = "X"
                        ElseIf sx_GetDouble("F_INCID21") <> 0.0 Then
                            mClass = "Y"
                        End If

                    Else
                        If sx_GetDouble("F_INCID23") <> 0.0 Then
                            mClass = "C"
                        ElseIf sx_GetDouble("F_INCID21") <> 0.0 Then
                            mClass = "G"
                        ElseIf sx_GetDouble("F_INCID20") <> 0.0 Then
                            mClass = "E"
                        End If
                    End If
                ElseIf Lasernet1.mType = "D" Then 'se for uma nota de débito
                    mClass = "D"
                ElseIf Lasernet1.mType = "F" Then 'se for um recibo de aplici
                    mClass = "F"
                ElseIf Lasernet1.mType = "$" Then 'se for um recibo
                    mClass = "$"
                End If

                ' VAT is recomputed from each base and rounded to 2 places rather than taken from
                ' F_IVA. A 23% base of 100.37 gives 23.0851, kept as 23.09.
                mIva05 = Lasernet1.Round(sx_GetDouble("F_INCID05") * 0.05, 2)
                mIva12 = Lasernet1.Round(sx_GetDouble("F_INCID12") * 0.12, 2)
                mIva20 = Lasernet1.Round(sx_GetDouble("F_INCID20") * 0.2, 2)
                mIva06 = Lasernet1.Round(sx_GetDouble("F_INCID06") * 0.06, 2)
                mIva13 = Lasernet1.Round(sx_GetDouble("F_INCID13") * 0.13, 2)
                mIva21 = Lasernet1.Round(sx_GetDouble("F_INCID21") * 0.21, 2)
                mIva23 = Lasernet1.Round(sx_GetDouble("F_INCID23") * 0.23, 2)

                mNet05 = sx_GetDouble("F_INCID05")
                mNet12 = sx_GetDouble("F_INCID12")
                mNet20 = sx_GetDouble("F_INCID20")
                mNet06 = sx_GetDouble("F_INCID06")
                mNet13 = sx_GetDouble("F_INCID13")
                mNet21 = sx_GetDouble("F_INCID21")
                mNet23 = sx_GetDouble("F_INCID23")

                ' From here on all amounts are unsigned. A negative credit note and a positive
                ' invoice of the same size produce the same figures, and the side of each line
                ' comes only from the mapping's C_DBINDn.
                mTotal = Math.Abs(mTotal)
                mIva05 = Math.Abs(mIva05)
                mIva12 = Math.Abs(mIva12)
                mIva20 = Math.Abs(mIva20)

                mIva06 = Math.Abs(mIva06)
                mIva13 = Math.Abs(mIva13)
                mIva21 = Math.Abs(mIva21)
                mIva23 = Math.Abs(mIva23)

                mNet05 = Math.Abs(mNet05)
                mNet12 = Math.Abs(mNet12)
                mNet20 = Math.Abs(mNet20)

                mNet06 = Math.Abs(mNet06)
                mNet13 = Math.Abs(mNet13)
                mNet21 = Math.Abs(mNet21)
                mNet23 = Math.Abs(mNet23)

                If Lasernet1.mStatus = "D" Then
                    mTotal = 0.0
                    mIva05 = 0.0
                    mIva12 = 0.0
                    mIva20 = 0.0
                    mIva06 = 0.0
                    mIva13 = 0.0
                    mIva21 = 0.0
                    mIva23 = 0.0

                    mNet05 = 0.0
                    mNet12 = 0.0
                    mNet20 = 0.0

                    mNet06 = 0.0
                    mNet13 = 0.0
                    mNet21 = 0.0
                    mNet23 = 0.0

                End If

                ' This runs for every selected document before the slots are built. The NET
                ' branches below copy mCentro into the line's cost centre.
                xCentroCusto(mDept)

                ' Only mTotal is converted, by dividing by mEscEcu: with a rate of 2, 1000.00
                ' becomes 500.00. The NET and IVA figures stay as read, and every output line is
                ' labelled EUR with an exchange rate of 1.
                If mMoeda <> "EUR" Then
                    mTotal = Lasernet1.Round(mTotal / Lasernet1.mEscEcu, 2)
                End If

                ' Client code 99999999 is resolved through the document's F_SIN. A 9-character SIN
                ' found in NORVALIA3 gives that customer's C_CLIENT; in every other case the fixed
                ' account "099999999" is used.
                If mClient = "99999999" Then
                    'CLiente pode estar abaixo do SIN do destinatário
                    'Cruzamento do SIN da indentificação mentido

                    If Len(Trim(mSin)) = 9 Then

                        sx_Select(NorvaLiaCod)

                        sx_SetOrder(sx_TagArea("NORVALIA3"))
                        sx_Seek(Trim(mSin))

                        If sx_Found = True Then
                            mClientStr = Trim(sx_GetString("C_CLIENT"))
                        Else
                            mClientStr = "099999999"
                        End If

                        ' NORVALIA1 must be restored after the SIN lookup, because the seek by
                        ' client code for other documents further down does not set an order
                        ' itself.
                        sx_SetOrder(sx_TagArea("NORVALIA1"))
                    Else
                        mClientStr = "099999999"
                    End If
                Else

                    sx_Select(NorvaLiaCod)

                    sx_Seek(mClient)

                    ' With soft seek off, a failed seek leaves the table at end of file, so this
                    ' test means the client was not found.
                    If sx_Eof() = False Then
                        ' A filled C_CONTAB overrides the client code. A blank one falls back to
                        ' F_CLIENT as read.
                        mClientStr = Trim(sx_GetString("C_CONTAB"))
                        If Len(Trim(mClientStr)) = 0 Then
                            mClientStr = mClient
                        End If
                    Else
                        mClientStr = "0000?????"
                    End If

                End If

                ' An unknown client gets "0000?????" above, which is not numeric. A single
                ' document whose client is missing from the customer file therefore stops the
                ' whole run here, and lines already committed stay in the output table.
                If IsNumeric(mClientStr) = False Then
                    sx_CloseAll()
                    Grid2.Redraw = True
                    UltraProgressBar1.Visible = False
                    lExtract.Visible = False
                    MsgBox("Código de Cliente da Contabilidade não Numérico " & mClientStr & Chr(13) & Chr(10) & "Processamento interrompido", MsgBoxStyle.Critical)
                    Exit Function
                End If


                mClientNum = CDbl(mClientStr)

                ' Right-aligns the account in 9 characters. "0123" becomes 123, then ten spaces
                ' plus "123", and Mid keeps the last 9: six spaces and "123". Leading zeros are
                ' dropped, and a code longer than 9 digits keeps only its last 9.
                Dim mClientTmp As String = Space(10) + Trim(mClientNum)

                mClientStr = Mid(mClientTmp, mClientTmp.Length - 8, 9)

                Dim mLine As String

                Dim mLetra1
                Dim mLetra1V As Double
                Dim mLetra2
                Dim mLetra2V As Double
                Dim mLetra3
                Dim mLetra3V As Double
                Dim mLetra4
                Dim mLetra4V As Double
                Dim mLetra5
                Dim mLetra5V As Double
                Dim mLetra6
                Dim mLetra6V As Double
                Dim mLetra7
                Dim mLetra7V As Double
                Dim mLetra8
                Dim mLetra8V As Double
                Dim mLetra9
                Dim mLetra9V As Double

                mLetra1V = 0.0
                mLetra2V = 0.0
                mLetra3V = 0.0
                mLetra4V = 0.0
                mLetra5V = 0.0
                mLetra6V = 0.0
                mLetra7V = 0.0
                mLetra8V = 0.0
                mLetra9V = 0.0

                sx_Select(PCFXpp)

                ' Mapping records are keyed "C" plus the class: a debit note looks up "CD", and a
                ' type C document with a 23% base for a regular client looks up "CC". No match
                ' sends the document to Grid2 instead of the output table.
                sx_Seek("C" & mClass)

                ' As with the customer seek, end of file here means no mapping exists for this
                ' class.
                If sx_Eof() = False Then

                    mLetras = sx_GetString("C_DIARIO")
                    mHeader = sx_GetString("C_DESCR")

                    mLetra1 = Trim(sx_GetString("C_TYPE1"))
                    mLetra2 = Trim(sx_GetString("C_TYPE2"))
                    mLetra3 = Trim(sx_GetString("C_TYPE3"))
                    mLetra4 = Trim(sx_GetString("C_TYPE4"))
                    mLetra5 = Trim(sx_GetString("C_TYPE5"))
                    mLetra6 = Trim(sx_GetString("C_TYPE6"))
                    mLetra7 = Trim(sx_GetString("C_TYPE7"))
                    mLetra8 = Trim(sx_GetString("C_TYPE8"))
                    mLetra9 = Trim(sx_GetString("C_TYPE9"))


                    Dim mL1Dbind
                    Dim mL2Dbind
                    Dim mL3Dbind
                    Dim mL4Dbind
                    Dim mL5Dbind
                    Dim mL6Dbind
                    Dim mL7Dbind
                    Dim mL8Dbind
                    Dim mL9Dbind

                    mL1Dbind = sx_GetString("C_DBIND1")
                    mL2Dbind = sx_GetString("C_DBIND2")
                    mL3Dbind = sx_GetString("C_DBIND3")
                    mL4Dbind = sx_GetString("C_DBIND4")
                    mL5Dbind = sx_GetString("C_DBIND5")
                    mL6Dbind = sx_GetString("C_DBIND6")
                    mL7Dbind = sx_GetString("C_DBIND7")
                    mL8Dbind = sx_GetString("C_DBIND8")
                    mL9Dbind = sx_GetString("C_DBIND9")


                    Dim mL1Conta
                    Dim mL2Conta
                    Dim mL3Conta
                    Dim mL4Conta
                    Dim mL5Conta
                    Dim mL6Conta
                    Dim mL7Conta
                    Dim mL8Conta
                    Dim mL9Conta

                    mL1Conta = Trim(sx_GetString("C_CONTA1"))
                    mL2Conta = Trim(sx_GetString("C_CONTA2"))
                    mL3Conta = Trim(sx_GetString("C_CONTA3"))
                    mL4Conta = Trim(sx_GetString("C_CONTA4"))
                    mL5Conta = Trim(sx_GetString("C_CONTA5"))
                    mL6Conta = Trim(sx_GetString("C_CONTA6"))
                    mL7Conta = Trim(sx_GetString("C_CONTA7"))
                    mL8Conta = Trim(sx_GetString("C_CONTA8"))
                    mL9Conta = Trim(sx_GetString("C_CONTA9"))

                    Dim mL1Append
                    Dim mL2Append
                    Dim mL3Append
                    Dim mL4Append
                    Dim mL5Append
                    Dim mL6Append
                    Dim mL7Append
                    Dim mL8Append

                    mL1Append = sx_GetLogical("C_APPEND1")
                    mL2Append = sx_GetLogical("C_APPEND2")
                    mL3Append = sx_GetLogical("C_APPEND3")
                    mL4Append = sx_GetLogical("C_APPEND4")
                    mL5Append = sx_GetLogical("C_APPEND5")
                    mL6Append = sx_GetLogical("C_APPEND6")
                    mL7Append = sx_GetLogical("C_APPEND7")
                    mL8Append = sx_GetLogical("C_APPEND8")
                    Dim mL10Append
                    mL10Append = sx_GetLogical("C_APPEND9")

                    'Documento Interno

                    mLinhaDocumento = mLinhaDocumento + 1

                    ' mLinhaDocumento starts at 1000000000, so dropping its first digit gives a
                    ' zero-padded 9-digit counter. The first mapped document gets "000000001" and
                    ' the next "000000002". It advances only for documents that have a mapping and
                    ' starts again at 000000001 on every run.
                    mDocInt = Mid(mLinhaDocumento, 2, 9)



                    'Linha
                    mLinha = ""

                    ' These values and Lasernet1.mMoeda = "EUR" go into every line whatever
                    ' F_MOEDA holds. Lasernet1.mMoeda is shared state and is overwritten for each
                    ' mapped document.
                    mModoArr = "S"
                    mArredonda = "N"
                    Lasernet1.mMoeda = "EUR"


                    Dim mCentro1
                    Dim mCentro2
                    Dim mCentro3
                    Dim mCentro4
                    Dim mCentro5
                    Dim mCentro6
                    Dim mCentro7
                    Dim mCentro8
                    Dim mCentro9

                    ' When C_APPENDn is set, the line's cost centre is the formatted client
                    ' account; otherwise it is blank.
                    mCentro1 = IIf(mL1Append = True, mClientStr, "")
                    mCentro2 = IIf(mL2Append = True, mClientStr, "")
                    mCentro3 = IIf(mL3Append = True, mClientStr, "")
                    mCentro4 = IIf(mL4Append = True, mClientStr, "")
                    mCentro5 = IIf(mL5Append = True, mClientStr, "")
                    mCentro6 = IIf(mL6Append = True, mClientStr, "")
                    mCentro7 = IIf(mL7Append = True, mClientStr, "")
                    mCentro8 = IIf(mL8Append = True, mClientStr, "")
                    ' mL10Append holds the flag read from C_APPEND9, so it governs slot 9.
                    mCentro9 = IIf(mL10Append = True, mClientStr, "")

                    ' A C_TYPEn code outside this list, or a blank one, leaves the slot's value at
                    ' 0, and a zero value writes no line.
                    If mLetra1 = "TOT" Then : mLetra1V = mTotal
                    ElseIf mLetra1 = "NET20" Then : mLetra1V = mNet20
                    ElseIf mLetra1 = "NET12" Then : mLetra1V = mNet12
                    ElseIf mLetra1 = "NET05" Then : mLetra1V = mNet05
                    ElseIf mLetra1 = "NET21" Then : mLetra1V = mNet21
                    ElseIf mLetra1 = "NET23" Then : mLetra1V = mNet23
                    ElseIf mLetra1 = "NET13" Then : mLetra1V = mNet13
                    ElseIf mLetra1 = "NET06" Then : mLetra1V = mNet06
                    ElseIf mLetra1 = "IVA20" Then : mLetra1V = mIva20
                    ElseIf mLetra1 = "IVA12" Then : mLetra1V = mIva12
                    ElseIf mLetra1 = "IVA05" Then : mLetra1V = mIva05
                    ElseIf mLetra1 = "IVA21" Then : mLetra1V = mIva21
                    ElseIf mLetra1 = "IVA23" Then : mLetra1V = mIva23
                    ElseIf mLetra1 = "IVA13" Then : mLetra1V = mIva13
                    ElseIf mLetra1 = "IVA06" Then : mLetra1V = mIva06
                    End If

                    ' In slots 2 to 9 a NET code also sets the cost centre to mCentro, replacing
                    ' the client account chosen from C_APPENDn. TOT and IVA codes keep that
                    ' choice. Slot 1 has no such override.
                    If mLetra2 = "TOT" Then : mLetra2V = mTotal
                    ElseIf mLetra2 = "NET20" Then : mLetra2V = mNet20 : mCentro2 = mCentro
                    ElseIf mLetra2 = "NET12" Then : mLetra2V = mNet12 : mCentro2 = mCentro
                    ElseIf mLetra2 = "NET05" Then : mLetra2V = mNet05 : mCentro2 = mCentro
                    ElseIf mLetra2 = "NET21" Then : mLetra2V = mNet21 : mCentro2 = mCentro
                    ElseIf mLetra2 = "NET23" Then : mLetra2V = mNet23 : mCentro2 = mCentro
                    ElseIf mLetra2 = "NET13" Then : mLetra2V = mNet13 : mCentro2 = mCentro
                    ElseIf mLetra2 = "NET06" Then : mLetra2V = mNet06 : mCentro2 = mCentro
                    ElseIf mLetra2 = "IVA20" Then : mLetra2V = mIva20
                    ElseIf mLetra2 = "IVA12" Then : mLetra2V = mIva12
                    ElseIf mLetra2 = "IVA05" Then : mLetra2V = mIva05
                    ElseIf mLetra2 = "IVA21" Then : mLetra2V = mIva21
                    ElseIf mLetra2 = "IVA23" Then : mLetra2V = mIva23
                    ElseIf mLetra2 = "IVA13" Then : mLetra2V = mIva13
                    ElseIf mLetra2 = "IVA06" Then : mLetra2V = mIva06
                    End If


                    If mLetra3 = "TOT" Then : mLetra3V = mTotal
                    ElseIf mLetra3 = "NET20" Then : mLetra3V = mNet20 : mCentro3 = mCentro
                    ElseIf mLetra3 = "NET12" Then : mLetra3V = mNet12 : mCentro3 = mCentro
                    ElseIf mLetra3 = "NET05" Then : mLetra3V = mNet05 : mCentro3 = mCentro
                    ElseIf mLetra3 = "NET21" Then : mLetra3V = mNet21 : mCentro3 = mCentro
                    ElseIf mLetra3 = "NET23" Then : mLetra3V = mNet23 : mCentro3 = mCentro
                    ElseIf mLetra3 = "NET13" Then : mLetra3V = mNet13 : mCentro3 = mCentro
                    ElseIf mLetra3 = "NET06" Then : mLetra3V = mNet06 : mCentro3 = mCentro
                    ElseIf mLetra3 = "IVA20" Then : mLetra3V = mIva20
                    ElseIf mLetra3 = "IVA12" Then : mLetra3V = mIva12
                    ElseIf mLetra3 = "IVA05" Then : mLetra3V = mIva05
                    ElseIf mLetra3 = "IVA21" Then : mLetra3V = mIva21
                    ElseIf mLetra3 = "IVA23" Then : mLetra3V = mIva23
                    ElseIf mLetra3 = "IVA13" Then : mLetra3V = mIva13
                    ElseIf mLetra3 = "IVA06" Then : mLetra3V = mIva06
                    End If

                    If mLetra4 = "TOT" Then : mLetra4V = mTotal
                    ElseIf mLetra4 = "NET20" Then : mLetra4V = mNet20 : mCentro4 = mCentro
                    ElseIf mLetra4 = "NET12" Then : mLetra4V = mNet12 : mCentro4 = mCentro
                    ElseIf mLetra4 = "NET05" Then : mLetra4V = mNet05 : mCentro4 = mCentro
                    ElseIf mLetra4 = "NET21" Then : mLetra4V = mNet21 : mCentro4 = mCentro
                    ElseIf mLetra4 = "NET23" Then : mLetra4V = mNet23 : mCentro4 = mCentro
                    ElseIf mLetra4 = "NET13" Then : mLetra4V = mNet13 : mCentro4 = mCentro
                    ElseIf mLetra4 = "NET06" Then : mLetra4V = mNet06 : mCentro4 = mCentro
                    ElseIf mLetra4 = "IVA20" Then : mLetra4V = mIva20
                    ElseIf mLetra4 = "IVA12" Then : mLetra4V = mIva12
                    ElseIf mLetra4 = "IVA05" Then : mLetra4V = mIva05
                    ElseIf mLetra4 = "IVA21" Then : mLetra4V = mIva21
                    ElseIf mLetra4 = "IVA23" Then : mLetra4V = mIva23
                    ElseIf mLetra4 = "IVA13" Then : mLetra4V = mIva13
                    ElseIf mLetra4 = "IVA06" Then : mLetra4V = mIva06
                    End If

                    If mLetra5 = "TOT" Then : mLetra5V = mTotal
                    ElseIf mLetra5 = "NET20" Then : mLetra5V = mNet20 : mCentro5 = mCentro
                    ElseIf mLetra5 = "NET12" Then : mLetra5V = mNet12 : mCentro5 = mCentro
                    ElseIf mLetra5 = "NET05" Then : mLetra5V = mNet05 : mCentro5 = mCentro
                    ElseIf mLetra5 = "NET21" Then : mLetra5V = mNet21 : mCentro5 = mCentro
                    ElseIf mLetra5 = "NET23" Then : mLetra5V = mNet23 : mCentro5 = mCentro
                    ElseIf mLetra5 = "NET13" Then : mLetra5V = mNet13 : mCentro5 = mCentro
                    ElseIf mLetra5 = "NET06" Then : mLetra5V = mNet06 : mCentro5 = mCentro
                    ElseIf mLetra5 = "IVA20" Then : mLetra5V = mIva20
                    ElseIf mLetra5 = "IVA12" Then : mLetra5V = mIva12
                    ElseIf mLetra5 = "IVA05" Then : mLetra5V = mIva05
                    ElseIf mLetra5 = "IVA21" Then : mLetra5V = mIva21
                    ElseIf mLetra5 = "IVA23" Then : mLetra5V = mIva23
                    ElseIf mLetra5 = "IVA13" Then : mLetra5V = mIva13
                    ElseIf mLetra5 = "IVA06" Then : mLetra5V = mIva06
                    End If


                    If mLetra6 = "TOT" Then : mLetra6V = mTotal
                    ElseIf mLetra6 = "NET20" Then : mLetra6V = mNet20 : mCentro6 = mCentro
                    ElseIf mLetra6 = "NET12" Then : mLetra6V = mNet12 : mCentro6 = mCentro
                    ElseIf mLetra6 = "NET05" Then : mLetra6V = mNet05 : mCentro6 = mCentro
                    ElseIf mLetra6 = "NET21" Then : mLetra6V = mNet21 : mCentro6 = mCentro
                    ElseIf mLetra6 = "NET23" Then : mLetra6V = mNet23 : mCentro6 = mCentro
                    ElseIf mLetra6 = "NET13" Then : mLetra6V = mNet13 : mCentro6 = mCentro
                    ElseIf mLetra6 = "NET06" Then : mLetra6V = mNet06 : mCentro6 = mCentro
                    ElseIf mLetra6 = "IVA20" Then : mLetra6V = mIva20
                    ElseIf mLetra6 = "IVA12" Then : mLetra6V = mIva12
                    ElseIf mLetra6 = "IVA05" Then : mLetra6V = mIva05
                    ElseIf mLetra6 = "IVA21" Then : mLetra6V = mIva21
                    ElseIf mLetra6 = "IVA23" Then : mLetra6V = mIva23
                    ElseIf mLetra6 = "IVA13" Then : mLetra6V = mIva13
                    ElseIf mLetra6 = "IVA06" Then : mLetra6V = mIva06
                    End If

                    If mLetra7 = "TOT" Then : mLetra7V = mTotal
                    ElseIf mLetra7 = "NET20" Then : mLetra7V = mNet20 : mCentro7 = mCentro
                    ElseIf mLetra7 = "NET12" Then : mLetra7V = mNet12 : mCentro7 = mCentro
                    ElseIf mLetra7 = "NET05" Then : mLetra7V = mNet05 : mCentro7 = mCentro
                    ElseIf mLetra7 = "NET21" Then : mLetra7V = mNet21 : mCentro7 = mCentro
                    ElseIf mLetra7 = "NET23" Then : mLetra7V = mNet23 : mCentro7 = mCentro
                    ElseIf mLetra7 = "NET13" Then : mLetra7V = mNet13 : mCentro7 = mCentro
                    ElseIf mLetra7 = "NET06" Then : mLetra7V = mNet06 : mCentro7 = mCentro
                    ElseIf mLetra7 = "IVA20" Then : mLetra7V = mIva20
                    ElseIf mLetra7 = "IVA12" Then : mLetra7V = mIva12
                    ElseIf mLetra7 = "IVA05" Then : mLetra7V = mIva05
                    ElseIf mLetra7 = "IVA21" Then : mLetra7V = mIva21
                    ElseIf mLetra7 = "IVA23" Then : mLetra7V = mIva23
                    ElseIf mLetra7 = "IVA13" Then : mLetra7V = mIva13
                    ElseIf mLetra7 = "IVA06" Then : mLetra7V = mIva06
                    End If

                    If mLetra8 = "TOT" Then : mLetra8V = mTotal
                    ElseIf mLetra8 = "NET20" Then : mLetra8V = mNet20 : mCentro8 = mCentro
                    ElseIf mLetra8 = "NET12" Then : mLetra8V = mNet12 : mCentro8 = mCentro
                    ElseIf mLetra8 = "NET05" Then : mLetra8V = mNet05 : mCentro8 = mCentro
                    ElseIf mLetra8 = "NET21" Then : mLetra8V = mNet21 : mCentro8 = mCentro
                    ElseIf mLetra8 = "NET23" Then : mLetra8V = mNet23 : mCentro8 = mCentro
                    ElseIf mLetra8 = "NET13" Then : mLetra8V = mNet13 : mCentro8 = mCentro
                    ElseIf mLetra8 = "NET06" Then : mLetra8V = mNet06 : mCentro8 = mCentro
                    ElseIf mLetra8 = "IVA20" Then : mLetra8V = mIva20
                    ElseIf mLetra8 = "IVA12" Then : mLetra8V = mIva12
                    ElseIf mLetra8 = "IVA05" Then : mLetra8V = mIva05
                    ElseIf mLetra8 = "IVA21" Then : mLetra8V = mIva21
                    ElseIf mLetra8 = "IVA23" Then : mLetra8V = mIva23
                    ElseIf mLetra8 = "IVA13" Then : mLetra8V = mIva13
                    ElseIf mLetra8 = "IVA06" Then : mLetra8V = mIva06
                    End If

                    If mLetra9 = "TOT" Then : mLetra9V = mTotal
                    ElseIf mLetra9 = "NET20" Then : mLetra9V = mNet20 : mCentro9 = mCentro
                    ElseIf mLetra9 = "NET12" Then : mLetra9V = mNet12 : mCentro9 = mCentro
                    ElseIf mLetra9 = "NET05" Then : mLetra9V = mNet05 : mCentro9 = mCentro
                    ElseIf mLetra9 = "NET21" Then : mLetra9V = mNet21 : mCentro9 = mCentro
                    ElseIf mLetra9 = "NET23" Then : mLetra9V = mNet23 : mCentro9 = mCentro
                    ElseIf mLetra9 = "NET13" Then : mLetra9V = mNet13 : mCentro9 = mCentro
                    ElseIf mLetra9 = "NET06" Then : mLetra9V = mNet06 : mCentro9 = mCentro
                    ElseIf mLetra9 = "IVA20" Then : mLetra9V = mIva20
                    ElseIf mLetra9 = "IVA12" Then : mLetra9V = mIva12
                    ElseIf mLetra9 = "IVA05" Then : mLetra9V = mIva05
                    ElseIf mLetra9 = "IVA21" Then : mLetra9V = mIva21
                    ElseIf mLetra9 = "IVA23" Then : mLetra9V = mIva23
                    ElseIf mLetra9 = "IVA13" Then : mLetra9V = mIva13
                    ElseIf mLetra9 = "IVA06" Then : mLetra9V = mIva06
                    End If


                    ' Sixteen integer digits and two decimals, zero-padded: 23.09 becomes
                    ' "0000000000000023.09". The "." in a .NET format string stands for the
                    ' current culture's decimal separator, so the character written follows the
                    ' machine's regional settings.
                    mFormato = "0000000000000000.00"

                    Dim mExcRate As String
                    mExcRate = "000000001.000000000"

                    Dim mLineNo As Integer
                    mLineNo = 1000

                    sx_Select(mHandle)

                    ' A line is written only when the slot has an account and a non-zero amount.
                    ' Rates absent from the document and unused slots therefore produce nothing.
                    If Trim(mL1Conta) <> "" And mLetra1V <> 0 Then
                        mLineNo = mLineNo + 1
                        ' mLineNo starts at 1000, so the first line written is "001". Numbers are
                        ' taken only by lines actually written, so a document's lines run 001, 002
                        ' and so on without gaps, up to 009.
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        ' Runs on the newly appended blank record, before any field is written.
                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL1Conta))
                        sx_PutString("CENTRO_CUS", mCentro1)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL1Dbind = "D", "+", "+")) 'deixar sempre o sinal + uma vez que o ficheiro deixou-se de ter sinais a
                        sx_PutString("VALOR", Format(mLetra1V, mFormato))  'deixar sempre + uma vez que o ficheiro deixou-se de ter negativos
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL1Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro deixou de ter sinais
                        sx_PutString("VALOR_MOE1", Format(mLetra1V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro deixou de ter sinais
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL1Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro deixou de ter sinais
                        sx_PutString("VALOR_MOE2", Format(mLetra1V, mFormato))  'deixar sempre o sinal mais uma vez que o ficheiro deixou de ter sinais
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL1Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que já não existem sinais no ficheiro
                        sx_PutString("VALOR_MOE3", Format(mLetra1V, mFormato)) 'deixar sempre o sinal mais uma vez que já não existem sinais no ficheiro
                        ' Amounts are written as absolute values and every SINAL field is "+", so
                        ' this is the only field that carries direction. It is "1" when C_DBINDn
                        ' is "D" and "2" for any other value, blank included.
                        sx_PutString("DEB_CRE", IIf(mL1Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        ' Each line is committed on its own, so lines written before a later stop
                        ' are already in the table.
                        sx_Commit()
                    End If

                    If Trim(mL2Conta) <> "" And mLetra2V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL2Conta))
                        sx_PutString("CENTRO_CUS", mCentro2)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL2Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro deixou de ter sinais negativos
                        sx_PutString("VALOR", Format(mLetra2V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro deixou de ter sinais negativos
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL2Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui sinais negativos
                        sx_PutString("VALOR_MOE1", Format(mLetra2V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui sinais negativos
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL2Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui sinais negativos
                        sx_PutString("VALOR_MOE2", Format(mLetra2V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui sinais negativos
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL2Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui sinais negativos
                        sx_PutString("VALOR_MOE3", Format(mLetra2V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui sinais negativos
                        sx_PutString("DEB_CRE", IIf(mL2Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL3Conta) <> "" And mLetra3V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL3Conta))
                        sx_PutString("CENTRO_CUS", mCentro3)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL3Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("VALOR", Format(mLetra3V, mFormato))  'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL3Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("VALOR_MOE1", Format(mLetra3V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL3Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("VALOR_MOE2", Format(mLetra3V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL3Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("VALOR_MOE3", Format(mLetra3V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos
                        sx_PutString("DEB_CRE", IIf(mL3Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL4Conta) <> "" And mLetra4V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL4Conta))
                        sx_PutString("CENTRO_CUS", mCentro4)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL4Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("VALOR", Format(mLetra4V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL4Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("VALOR_MOE1", Format(mLetra4V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL4Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("VALOR_MOE2", Format(mLetra4V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL4Dbind = "D", "+", "+")) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("VALOR_MOE3", Format(mLetra4V, mFormato)) 'deixar sempre o sinal mais uma vez que o ficheiro já não possui mais negativos e positivos
                        sx_PutString("DEB_CRE", IIf(mL4Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL5Conta) <> "" And mLetra5V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL5Conta))
                        sx_PutString("CENTRO_CUS", mCentro5)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL5Dbind = "D", "+", "+")) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("VALOR", Format(mLetra5V, mFormato)) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL5Dbind = "D", "+", "+")) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("VALOR_MOE1", Format(mLetra5V, mFormato)) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL5Dbind = "D", "+", "+")) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("VALOR_MOE2", Format(mLetra5V, mFormato)) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL5Dbind = "D", "+", "+")) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("VALOR_MOE3", Format(mLetra5V, mFormato)) 'deixar sempre mais uma vez que não existem mais negativos nem positivos no ficheiro
                        sx_PutString("DEB_CRE", IIf(mL5Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL6Conta) <> "" And mLetra6V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL6Conta))
                        sx_PutString("CENTRO_CUS", mCentro6)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL6Dbind = "D", "+", "+")) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("VALOR", Format(mLetra6V, mFormato)) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL6Dbind = "D", "+", "+")) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("VALOR_MOE1", Format(mLetra6V, mFormato)) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL6Dbind = "D", "+", "+")) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("VALOR_MOE2", Format(mLetra6V, mFormato)) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL6Dbind = "D", "+", "+")) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("VALOR_MOE3", Format(mLetra6V, mFormato)) 'deixar sempre - porquê já não há mais negativos e positivos no ficheiro
                        sx_PutString("DEB_CRE", IIf(mL6Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL7Conta) <> "" And mLetra7V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL7Conta))
                        sx_PutString("CENTRO_CUS", mCentro7)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL7Dbind = "D", "+", "+")) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("VALOR", Format(mLetra7V, mFormato)) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL7Dbind = "D", "+", "+")) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("VALOR_MOE1", Format(mLetra7V, mFormato)) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL7Dbind = "D", "+", "+")) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("VALOR_MOE2", Format(mLetra7V, mFormato)) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL7Dbind = "D", "+", "+")) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("VALOR_MOE3", Format(mLetra7V, mFormato)) 'deixar sempre uma vez que já não há mais negativos no ficheiro
                        sx_PutString("DEB_CRE", IIf(mL7Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL8Conta) <> "" And mLetra8V <> 0 Then

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL8Conta))
                        sx_PutString("CENTRO_CUS", mCentro8)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL8Dbind = "D", "+", "+")) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("VALOR", Format(mLetra8V, mFormato))     'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL8Dbind = "D", "+", "+")) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("VALOR_MOE1", Format(mLetra8V, mFormato)) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL8Dbind = "D", "+", "+")) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("VALOR_MOE2", Format(mLetra8V, mFormato)) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL8Dbind = "D", "+", "+")) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("VALOR_MOE3", Format(mLetra8V, mFormato)) 'deixa sempre uma vez que já não existem mais negativos no ficheiro
                        sx_PutString("DEB_CRE", IIf(mL8Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()
                    End If

                    If Trim(mL9Conta) <> "" And mLetra9V <> 0 Then

                        ' This applies only for the contributor number hard-coded here, and only
                        ' when slot 9 already has an account and an amount. The slot-9 account is
                        ' then chosen by department or by the first two characters of the document
                        ' number. The tests run in order, so department "LB" with a number
                        ' starting "VA" takes "111" from the first test, and anything matching
                        ' none of them gets "???".
                        If Lasernet1.mContrib = "500782482" Then
                            If mDept = "AR" Or Mid(Lasernet1.mNumber, 1, 2) = "VA" Then
                                mL9Conta = "111"
                            ElseIf mDept = "LB" Or Mid(Lasernet1.mNumber, 1, 2) = "VB" Then
                                mL9Conta = "112"
                            ElseIf mDept = "FB" Or Mid(Lasernet1.mNumber, 1, 2) = "VF" Then
                                mL9Conta = "113"
                            Else
                                mL9Conta = "???"
                            End If
                        End If

                        mLineNo = mLineNo + 1
                        mLinha = Mid(mLineNo, 2, 3)

                        sx_AppendBlank()

                        xPreencheSeparadores()

                        sx_PutString("DATA", DTOS(mDtVenda))
                        sx_PutString("DIARIO", mLetras)
                        sx_PutString("DOC_INT", mDocInt)
                        sx_PutString("LINHA", mLinha)
                        sx_PutString("CONTA", Trim(mL9Conta))
                        sx_PutString("CENTRO_CUS", mCentro9)
                        sx_PutString("MOEDA", Lasernet1.mMoeda)
                        sx_PutString("ARRED", mArredonda)
                        sx_PutString("MODO_ARR", mModoArr)
                        sx_PutString("SINAL", IIf(mL9Dbind = "D", "+", "+")) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("VALOR", Format(mLetra9V, mFormato)) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("COD_MOE1", Lasernet1.mMoeda)
                        sx_PutString("ARRED1", mArredonda)
                        sx_PutString("MODO1", mModoArr)
                        sx_PutString("VALOR1", mExcRate)
                        sx_PutString("OPERACAO1", "M")
                        sx_PutString("SINAL1", IIf(mL9Dbind = "D", "+", "+")) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("VALOR_MOE1", Format(mLetra9V, mFormato))  'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("COD_MOE2", Lasernet1.mMoeda)
                        sx_PutString("ARRED2", mArredonda)
                        sx_PutString("MODO2", mModoArr)
                        sx_PutString("VALOR2", mExcRate)
                        sx_PutString("OPERACAO2", "M")
                        sx_PutString("SINAL2", IIf(mL9Dbind = "D", "+", "+")) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("VALOR_MOE2", Format(mLetra9V, mFormato)) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("COD_MOE3", Lasernet1.mMoeda)
                        sx_PutString("ARRED3", mArredonda)
                        sx_PutString("MODO3", mModoArr)
                        sx_PutString("VALOR3", mExcRate)
                        sx_PutString("OPERACAO3", "M")
                        sx_PutString("SINAL3", IIf(mL9Dbind = "D", "+", "+")) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("VALOR_MOE3", Format(mLetra9V, mFormato)) 'deixar sempre o mais porquê não existem mais sinais negativos nem positivos no ficheiro
                        sx_PutString("DEB_CRE", IIf(mL9Dbind = "D", "1", "2"))
                        sx_PutString("DESCR", Lasernet1.mNumber)

                        sx_Commit()

                    End If

                Else

                    ' Documents without a mapping are listed instead of exported: client, number,
                    ' type, derived class, date and total, the total taken after sign removal and
                    ' currency conversion. The leading tab leaves the grid's first column empty.
                    mLine = vbTab
                    mLine = mLine & mClient & vbTab
                    mLine = mLine & Lasernet1.mNumber + vbTab
                    mLine = mLine & Lasernet1.mDocTp & vbTab
                    mLine = mLine & mClass & vbTab
                    mLine = mLine & mDtVenda & vbTab
                    mLine = mLine & Format(mTotal, "########0.00") & vbTab

                    Grid2.AddItem(mLine)

                End If

            End If

            ' The customer, mapping and output lookups above each switch the current work area,
            ' and every sx_ call acts on the selected area. The invoice table must be reselected
            ' here before Skip, or the scan would advance a different table.
            sx_Select(PCFInv)
            sx_Skip(1)

            If sx_Eof() = False Then

                ' A date field starting with a blank is treated as no date and takes xNodate
                ' instead of being converted.
                If Mid(sx_GetString("F_INV_DT"), 1, 1) = Space(1) Then
                    mDtVenda = xNodate
                Else
                    mDtVenda = xx_GetDateString("F_INV_DT")
                End If

                ' The scan stops at the first record dated after the end date, so PCFFCT3 must
                ' keep records in ascending invoice-date order. GoBottom followed by Skip(1)
                ' leaves the table at end of file, which ends the While loop.
                If mDtVenda > CDate(sDateTo.Value) Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If

            End If

        End While

        sx_CloseAll()

        Grid2.Redraw = True
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        UltraProgressBar1.Visible = False

        lExtract.Visible = False


        Return True

    End Function

End Class
