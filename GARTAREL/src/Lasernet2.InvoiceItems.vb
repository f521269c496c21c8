' Builds a temporary FoxPro-format table of invoice lines for one run of documents. xCriaInvItems
' removes any earlier .DBF/.CDX pair and creates the empty table with a fixed field layout.
' xExtraiInvItems then walks the movement table from the first to the last document number of one
' transaction type and copies each line into the table. For each product line it also adds a
' pending quantity summed from the ICL table. It also reads module-level values (mBobId, mContrib,
' mDec, mCambio, mUnitAfterDiscount) that are not set in this file.
Imports Apollo.ApolloAPI 
Imports System.Data.SqlClient
Imports System.Windows.Forms 
Imports System.IO
Imports System
Imports System.Security.Cryptography
Imports System.Web
Imports System.Object
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine

Partial Module Lasernet2

    ''' <summary>
    ''' w_file2 is the path without extension; both the data file and its index are deleted so that
    ''' a stale index cannot outlive the new table.
    ''' </summary>
    Public Function xCriaInvItems(ByRef w_file2) As Object

        System.io.file.Delete(w_file2 & ".DBF")
        System.io.file.Delete(w_file2 & ".CDX")

        Dim x As Object
        Dim w_bits As Integer

        w_bits = 31

        ' Fields are added in the order given and the table is only written by sx_CreateExec, so a
        ' new column must be added between here and that call.
        x = sx_CreateNew((w_file2 & ".DBF"), "Tmp", SDEFOX, w_bits)
        sx_CreateField("A_TYPE", "C", 1, 0)
        sx_CreateField("A_CLIENT", "C", 8, 0)
        sx_CreateField("A_NUMBER", "C", 8, 0)
        sx_CreateField("A_PRODUCT", "C", 16, 0)
        sx_CreateField("A_DESC_1", "C", 35, 0)
        sx_CreateField("A_DESC_2", "C", 35, 0)
        sx_CreateField("A_DESC_3", "C", 35, 0)
        sx_CreateField("A_DESC_4", "C", 35, 0)
        sx_CreateField("A_ENCNUM", "C", 8, 0)
        sx_CreateField("A_ENCLIN", "C", 3, 0)
        sx_CreateField("A_CLIENC", "C", 20, 0)
        sx_CreateField("A_QUANT", "N", 14, 3)
        sx_CreateField("A_UN", "C", 3, 0)
        sx_CreateField("A_KM", "C", 4, 0)
        sx_CreateField("A_CABO", "C", 1, 0)
        sx_CreateField("A_UNIT", "N", 15, 5)
        sx_CreateField("A_UNIT1", "N", 15, 5)
        sx_CreateField("A_DESCT", "N", 5, 2)
        sx_CreateField("A_DESCT2", "N", 5, 2)
        sx_CreateField("A_DESCT3", "N", 5, 2)
        sx_CreateField("A_DESCT4", "N", 5, 2)
        sx_CreateField("A_UNIT2", "N", 15, 5)
        sx_CreateField("A_IVA", "N", 4, 1)
        sx_CreateField("A_IVA_TP", "C", 1, 0)
        sx_CreateField("A_ECOVALOR", "N", 10, 5)
        sx_CreateField("A_ROUND", "N", 5, 0)
        sx_CreateField("A_OBRA", "C", 8, 0)
        sx_CreateField("A_INV_CR", "C", 8, 0)
        sx_CreateField("A_LINHA", "C", 3, 0)
        sx_CreateField("A_VIA", "C", 20, 0)
        sx_CreateField("A_PEND", "N", 15, 2)
        sx_CreateExec()
        ' Closing the new table lets xExtraiInvItems reopen it exclusively.
        sx_Close()

    End Function

    Function xExtraiInvItems(w_file2, mFirst, mLast, mSemValores, mTipoTransact) 
        Dim x, z, zMov, zIcl, mPend

        z = XUSE(fPCFPRO, "SHARE")
        ' The seeks below build their keys from type+number and status+client+product, so these
        ' tag orders must lead with those fields.
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        zMov = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV2"))

        zIcl = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL7"))

        mTmp = sx_Use(w_file2, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_Select(zMov)
        sx_Seek(mTipoTransact & mFirst)

        ' A_NUMBER is compared as text, so mLast must be padded like the stored number: an
        ' unpadded "9" would sort after "10".
        Do While sx_GetString("A_TYPE") = mTipoTransact And sx_GetString("A_NUMBER") <= mLast And sx_Eof() = 0

            mType = sx_GetString("A_TYPE")
            mDocTp = sx_GetString("A_DOC_TP")
            Dim mClient = sx_GetString("A_CLIENT")
            mNumber = sx_GetString("A_NUMBER")
            mProduct = sx_GetString("A_PRODUCT")
            Dim mDesc1 = sx_GetString("A_DESC_1")
            Dim mDesc2 = sx_GetString("A_DESC_2")
            Dim mDesc3 = sx_GetString("A_DESC_3")
            Dim mDesc4 = sx_GetString("A_DESC_4")
            Dim mEncNum = sx_GetString("A_ENCNUM")
            Dim mEncLin = sx_GetString("A_ENCLIN")
            Dim mClientEnc = sx_GetString("A_CLIENC")
            mQuant = sx_GetDouble("A_QUANT")
            Dim mUn = sx_GetString("A_UN")
            Dim mKm = sx_GetString("A_KM")
            Dim mCabo = sx_GetString("A_CABO")
            mUnit = sx_GetDouble("A_UNIT")
            Dim mDesct1 = sx_GetDouble("A_DESCT")
            mDesct2 = sx_GetDouble("A_DESCT2")
            mDesct3 = sx_GetDouble("A_DESCT3")
            mDesct4 = sx_GetDouble("A_DESCT4")
            Dim mIva = sx_GetDouble("A_IVA")
            Dim mIva_tp = sx_GetString("A_IVA_TP")
            Dim mEcoValor = sx_GetDouble("A_ECOVALOR")
            mRound = sx_GetDouble("A_ROUND")
            Dim mObra = sx_GetString("A_OBRA")
            mMoeda = sx_GetString("A_MOEDA")
            Dim mInv_Cr = sx_GetString("A_INV_CR")
            Dim mLinha = sx_GetString("A_LINHA")

            ' mUnitAfterDiscount, written to A_UNIT2 below, is read after this call.
            xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mIva_tp, mIva, mMoeda, mCambio)

            ' Lines with a blank product code, such as text-only lines, keep a pending quantity of
            ' 0.
            mPend = 0
            If Len(Trim(mProduct)) > 0 Then

                mPend = 0

                sx_Select(zIcl)
                sx_Seek("A" & mClient & mProduct)
                ' Only positive remainders count: I_QUANT 10 with I_ENTREGUE 4 adds 6, while 10
                ' with 12 adds nothing rather than subtracting 2.
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_CLIENT") = mClient And sx_GetString("I_PRODUCT") = mProduct And sx_Eof() = 0
                    Dim mAux5 = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                    If mAux5 > 0 Then mPend = mPend + mAux5
                    sx_Skip(1)
                Loop

                ' Status B records are summed onto the same total, so A_PEND covers both A and B.
                sx_Seek("B" & mClient & mProduct)
                Do While sx_GetString("I_STATUS") = "B" And sx_GetString("I_CLIENT") = mClient And sx_GetString("I_PRODUCT") = mProduct And sx_Eof() = 0
                    Dim mAux5 = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                    If mAux5 > 0 Then mPend = mPend + mAux5
                    sx_Skip(1)
                Loop

            End If

            ' The current work area must be the temp table before the append, because the puts
            ' that follow write to the selected area.
            sx_Select(mTmp)
            sx_AppendBlank()

            sx_PutString("A_TYPE", mType)
            sx_PutString("A_CLIENT", mClient)
            sx_PutString("A_NUMBER", mNumber)
            sx_PutString("A_PRODUCT", mProduct)
            sx_PutString("A_DESC_1", mDesc1)

            Dim mAuxLen = Len(Trim(mBobId))
            ' For a product code that starts with mBobId, the third description is appended to the
            ' first and the other references are cleared: "CABLE" with A_DESC_3 "123" becomes
            ' "CABLE (Matric 123)".
            If mAuxLen > 0 And Mid(mProduct, 1, mAuxLen) = Trim(mBobId) Then
                mDesc1 = Trim(mDesc1) & " (Matric " & Trim(mDesc3) & ")"
                mDesc2 = ""
                mDesc3 = ""
                mClientEnc = ""
            ElseIf Trim(mContrib) = "599999999" Then
                If Len(Trim(mProduct)) <> 0 Then
                    mDesc2 = ""
                    mDesc3 = ""
                End If
            End If
            sx_PutString("A_DESC_1", mDesc1)
            sx_PutString("A_DESC_2", mDesc2)
            sx_PutString("A_DESC_3", mDesc3)
            sx_PutString("A_DESC_4", mDesc4)
            sx_PutString("A_ENCNUM", mEncNum)
            sx_PutString("A_ENCLIN", mEncLin)
            sx_PutString("A_CLIENC", mClientEnc)

            sx_PutDouble("A_QUANT", mQuant)
            sx_PutString("A_UN", mUn)

            ' Without values, the quantity and unit are kept but every price, discount and eco
            ' value is written as zero.
            If mSemValores = True Then

                sx_PutDouble("A_UNIT", 0)
                sx_PutString("A_KM", Space(1))
                sx_PutDouble("A_ROUND", 2)
                sx_PutDouble("A_UNIT1", 0)
                sx_PutDouble("A_UNIT2", 0)
                sx_PutDouble("A_DESCT", 0)
                sx_PutDouble("A_DESCT2", 0)
                sx_PutDouble("A_DESCT3", 0)
                sx_PutDouble("A_DESCT4", 0)
                sx_PutDouble("A_ECOVALOR", 0)

            Else

                sx_PutDouble("A_UNIT", mUnit)
                ' A per-km price is scaled by 1000 for display: A_UNIT 0.01234 gives A_UNIT1 12.34
                ' with the suffix " /Km".
                If mKm = "K" Then
                    sx_PutString("A_KM", " /Km")
                    sx_PutDouble("A_ROUND", 2)
                    sx_PutDouble("A_UNIT1", mUnit * 1000)
                Else
                    sx_PutDouble("A_ROUND", mRound)
                    sx_PutDouble("A_UNIT1", mUnit)
                End If
                sx_PutDouble("A_UNIT2", mUnitAfterDiscount)
                sx_PutDouble("A_DESCT", mDesct1)
                sx_PutDouble("A_DESCT2", mDesct2)
                sx_PutDouble("A_DESCT3", mDesct3)
                sx_PutDouble("A_DESCT4", mDesct4)
                sx_PutDouble("A_ECOVALOR", mEcoValor)

            End If

            ' This write decides A_ROUND for every line, replacing the values set in the branches
            ' above: 2 for mBobId products and mDec for the rest.
            mAuxLen = Len(Trim(mBobId))
            If mAuxLen > 0 And Mid(mProduct, 1, mAuxLen) = Trim(mBobId) Then
                sx_PutDouble("A_ROUND", 2)
            Else
                sx_PutDouble("A_ROUND", mDec)
            End If

            sx_PutString("A_CABO", mCabo)

            sx_PutDouble("A_IVA", mIva)
            sx_PutString("A_IVA_TP", mIva_tp)
            sx_PutString("A_OBRA", mObra)

            sx_PutString("A_INV_CR", mInv_Cr)
            sx_PutString("A_LINHA", mLinha)

            sx_PutDouble("A_PEND", mPend)

            sx_Commit()

            x = x + 1

            ' sx_Skip acts on the selected area, so the movement table is reselected before
            ' advancing to its next line.
            sx_Select(zMov)
            sx_Skip(1)

        Loop

        ' Closes every open area, including the three source tables and the temp table.
        sx_CloseAll()

    End Function

End Module
