' Builds one printable receipt row per call in a temporary table whose path the caller passes in.
' xExtraiRecibo1 takes the row from a receipt record in PCFREC, and xExtraiRecibo2 builds it from
' an invoice in PCFFCT, but only when the seller filter and the invoice status allow it. Both
' functions look up the customer in NORVALIA for the address and tax number. If the source record
' has no name, both copy the customer name back into it. The row also takes company-wide values
' from module-level fields, and both functions end with sx_CloseAll, so each call opens its tables
' again.
Imports Apollo.ApolloAPI
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports C1.C1Excel
Imports PureComponents.EntrySet
Imports C1.Win.C1FlexGrid
Imports Microsoft.Office.Interop
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports VFPToolkitNET

Partial Module Lasernet2


    ' Extrai Recibo (Facturas com Recibo)
    Function xExtraiRecibo1(w_file, mRecNum, xCopia)

        ' Opened read-write because the customer name can be written back into this record. The
        ' PCFREC4 order is the index that the later seek on mRecNum uses.
        Dim xt_PCFREC = LasernetX.XUSE(fPCFREC, "RW")
        sx_SetOrder(sx_TagArea("PCFREC4"))

        ' The customer file is only read, so it is opened shared. The NORVALIA1 order is what the
        ' seek on R_CLIENT uses.
        Dim xt_NORVALIA = LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        ' The temporary table is opened exclusively, and at most one row is appended to it per
        ' call.
        Dim xt_Tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(xt_PCFREC)
        sx_Seek(mRecNum)
        ' sx_Eof() = 0 means the seek found the receipt. When it finds nothing, no row is written
        ' and the function only closes the tables.
        If sx_Eof() = 0 Then
            Dim xCodCliente = sx_GetString("R_CLIENT")
            mType = sx_GetString("R_TYPE")
            Dim mDocumId = sx_GetString("R_DOCUM")
            Dim mRecData = xx_GetDateString("R_ENTRY_DT")
            Dim mCliNom = sx_GetString("R_NAME")
            Dim mValor = sx_GetDouble("R_VALUE")
            Dim mDesconto = sx_GetDouble("R_DESC")
            Dim mIVA = sx_GetDouble("R_IVA")
            Dim mObs = sx_GetString("R_DESCR")
            Dim mMemo = sx_GetString("R_REF")
            Dim mComm1 = sx_GetString("R_COMM_1")
            Dim mComm2 = sx_GetString("R_COMM_2")
            Dim mComm3 = sx_GetString("R_COMM_3")
            ' mRecNum is replaced by the stored R_RECNUM value. The parameter is passed ByVal by
            ' default, so the caller's variable is not changed.
            mRecNum = sx_GetString("R_RECNUM")
            mBank = sx_GetString("R_BANK")

            Dim mMorada1 = ""
            Dim mMorada2 = ""
            Dim mLocal = ""
            Dim mCodPost = ""
            Dim mCodPostLocal = ""
            Dim mPais = ""
            Dim mNif = ""

            Dim mFTData, mFTVencimento, mFTVencimentoDx, mFTModo
            Dim mCliNome

            ' The seek moved to PCFREC, so the customer area must be selected before seeking on
            ' the customer code.
            sx_Select(xt_NORVALIA)
            sx_Seek(xCodCliente)
            If sx_Eof() = 0 Then
                mCliNome = sx_GetString("C_NAME")
                mMorada1 = sx_GetString("C_ADDR_1")
                mMorada2 = sx_GetString("C_ADDR_2")
                mLocal = sx_GetString("C_CITY")
                mCodPost = sx_GetString("C_POSTAL")
                mCodPostLocal = sx_GetString("C_PTL_NM")
                mPais = sx_GetString("C_COUNTRY")
                mNif = sx_GetString("C_SIN")
            End If

            ' A blank receipt name is filled from the customer file and committed to PCFREC, so
            ' later prints of the same receipt already carry the name.
            If Len(Trim(mCliNom)) = 0 Then
                ' The current area is still NORVALIA after the lookup, so PCFREC is selected again
                ' before the name is written.
                sx_Select(xt_PCFREC)
                sx_PutString("R_NAME", mCliNome)
                mCliNom = mCliNome
                sx_Commit()
            End If

            ' The temporary area is selected before sx_AppendBlank, so the new row and every put
            ' below go to the temporary table.
            sx_Select(xt_Tmp)
            sx_AppendBlank()

            sx_PutString("R_CLIENT", xCodCliente)
            sx_PutString("R_TYPE", mType)
            sx_PutString("R_DOCUM", mDocumId)
            sx_PutString("R_REC_NM", "RECIBO")
            sx_PutDateString("R_ENTRY_DT", mRecData)
            sx_PutString("R_ENTRY_DX", mFTData)
            sx_PutDateString("R_VENC_DT", mFTVencimento)
            sx_PutString("R_VENC_DX", mFTVencimentoDx)
            sx_PutString("R_CLI_NM", mCliNom)
            sx_PutString("R_MODO", mFTModo)
            sx_PutDouble("R_CAMBIO", mCambio)
            sx_PutDouble("R_VALUE", mValor)
            sx_PutDouble("R_DESC", mDesconto)
            sx_PutDouble("R_IVA", mIVA)
            sx_PutString("R_DESCR", mObs)
            sx_PutString("R_REF", mMemo)
            sx_PutString("R_COMM_1", mComm1)
            sx_PutString("R_COMM_2", mComm2)
            sx_PutString("R_COMM_3", mComm3)
            sx_PutString("R_RECNUM", mRecNum)
            sx_PutString("R_BANK", mBank)
            sx_PutString("R_SIN", mNif)
            ' toWords turns the numeric value into words for the amount-in-words field.
            sx_PutString("R_EXTENSO", toWords(mValor))
            sx_PutString("C_ADDR_1", mMorada1)
            sx_PutString("C_ADDR_2", mMorada2)
            sx_PutString("C_CITY", mLocal)
            sx_PutString("C_POSTAL", mCodPost)
            sx_PutString("C_PTL_NM", mCodPostLocal)
            sx_PutString("C_COUNTRY", mPais)

            ' The copy number picks the copy label: 1, 2 and 3 get named labels, and any other
            ' value is appended to a generic label, so 4 gives "Via Numero 4".
            If xCopia = 1 Then
                sx_PutString("F_VIA", "ORIGINAL")
            ElseIf xCopia = 2 Then
                sx_PutString("F_VIA", "DUPLICADO")
            ElseIf xCopia = 3 Then
                sx_PutString("F_VIA", "TRIPLICADO")
            Else
                sx_PutString("F_VIA", "Via Numero " & xCopia)
            End If

            ' The company registration and capital values come from module-level fields, not from
            ' any record read here.
            sx_PutString("R_CONTRIB", mContrib)
            sx_PutString("R_MATRIC", mRegisto)
            sx_PutDouble("R_CAPITAL", mCapital)
            sx_Commit()
        End If

        ' This call also closes the temporary table, so the caller can use the finished file once
        ' the function returns.
        sx_CloseAll()

    End Function

    ' Extrai Recibo (Faturas sem Recibo)
    ' Adicionado filtro por Cod. Vendedor
    Function xExtraiRecibo2(w_file, mRecNum, xCopia, xVendCode)

        ' Opened read-write for the same name write-back. The PCFFCT1 order is the index that the
        ' seek on the invoice number uses.
        Dim xt_PCFFCT = LasernetX.XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT1"))

        Dim xt_NORVALIA = LasernetX.XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim xt_Tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_Select(xt_PCFFCT)
        sx_Seek(mRecNum)
        If sx_Eof() = 0 Then
            mVend = sx_GetString("F_VEND")
            Dim mEscreveReg
            ' A blank seller code means no filter, so every invoice passes. Otherwise F_VEND must
            ' match xVendCode exactly. For example, a filter of "V01" against F_VEND "V02" gives
            ' "n", and nothing is done.
            If Len(Trim(xVendCode)) = 0 Then
                mEscreveReg = "s"
            ElseIf mVend = xVendCode Then
                mEscreveReg = "s"
            Else
                mEscreveReg = "n"
            End If
            If mEscreveReg = "s" Then
                Dim xCodCliente = sx_GetString("F_CLIENT")
                ' Invoices have no receipt type, discount or VAT here. The description is fixed,
                ' and the reference is built from the invoice number.
                mType = ""
                Dim mDocumId = sx_GetString("F_NUMBER")
                mStatus = sx_GetString("F_STATUS")
                Dim mRecData = xx_GetDateString("F_INV_DT")
                Dim mCliNom = sx_GetString("F_NAME")
                Dim mValor = sx_GetDouble("F_TOTLIQ")
                Dim mDesconto = 0
                Dim mIVA = 0
                Dim mObs = "Pagamento de Faturas"
                Dim mMemo = "Fatura Nº " & sx_GetString("F_NUMBER")
                Dim mComm1 = ""
                Dim mComm2 = ""
                Dim mComm3 = ""
                ' The invoice number also serves as the receipt number written to R_RECNUM.
                mRecNum = sx_GetString("F_NUMBER")
                mBank = ""

                Dim mMorada1 = ""
                Dim mMorada2 = ""
                Dim mLocal = ""
                Dim mCodPost = ""
                Dim mCodPostLocal = ""
                Dim mPais = ""
                Dim mNif = ""

                Dim mFTData, mFTVencimento, mFTVencimentoDx, mFTModo
                Dim mCliNome
                Dim xt_PCFREC

                ' The customer lookup is the same as in xExtraiRecibo1 and fills the address and
                ' tax fields only when the code is found.
                sx_Select(xt_NORVALIA)
                sx_Seek(xCodCliente)
                If sx_Eof() = 0 Then
                    mCliNome = sx_GetString("C_NAME")
                    mMorada1 = sx_GetString("C_ADDR_1")
                    mMorada2 = sx_GetString("C_ADDR_2")
                    mLocal = sx_GetString("C_CITY")
                    mCodPost = sx_GetString("C_POSTAL")
                    mCodPostLocal = sx_GetString("C_PTL_NM")
                    mPais = sx_GetString("C_COUNTRY")
                    mNif = sx_GetString("C_SIN")
                End If

                If Len(Trim(mCliNom)) = 0 Then
                    ' The name write-back targets PCFFCT. It happens before the status check, so
                    ' it also runs for invoices that produce no row.
                    sx_Select(xt_PCFFCT)
                    sx_PutString("F_NAME", mCliNome)
                    mCliNom = mCliNome
                    sx_Commit()
                End If

                ' Only invoices with status B or C produce a receipt row. An invoice with any
                ' other status leaves the temporary table unchanged.
                If mStatus = "B" Or mStatus = "C" Then
                    sx_Select(xt_Tmp)
                    sx_AppendBlank()

                    sx_PutString("R_CLIENT", xCodCliente)
                    sx_PutString("R_TYPE", mType)
                    sx_PutString("R_DOCUM", mDocumId)
                    sx_PutString("R_REC_NM", "RECIBO")
                    sx_PutDateString("R_ENTRY_DT", mRecData)
                    sx_PutString("R_ENTRY_DX", mFTData)
                    sx_PutDateString("R_VENC_DT", mFTVencimento)
                    sx_PutString("R_VENC_DX", mFTVencimentoDx)
                    sx_PutString("R_CLI_NM", mCliNom)
                    sx_PutString("R_MODO", mFTModo)
                    sx_PutDouble("R_CAMBIO", mCambio)
                    sx_PutDouble("R_VALUE", mValor)
                    sx_PutDouble("R_DESC", mDesconto)
                    sx_PutDouble("R_IVA", mIVA)
                    sx_PutString("R_DESCR", mObs)
                    sx_PutString("R_REF", mMemo)
                    sx_PutString("R_COMM_1", mComm1)
                    sx_PutString("R_COMM_2", mComm2)
                    sx_PutString("R_COMM_3", mComm3)
                    sx_PutString("R_RECNUM", mRecNum)
                    sx_PutString("R_BANK", mBank)
                    sx_PutString("R_SIN", mNif)
                    sx_PutString("R_EXTENSO", toWords(mValor))
                    sx_PutString("C_ADDR_1", mMorada1)
                    sx_PutString("C_ADDR_2", mMorada2)
                    sx_PutString("C_CITY", mLocal)
                    sx_PutString("C_POSTAL", mCodPost)
                    sx_PutString("C_PTL_NM", mCodPostLocal)
                    sx_PutString("C_COUNTRY", mPais)

                    ' The copy label follows the same mapping as in xExtraiRecibo1, so xCopia 2
                    ' gives "DUPLICADO".
                    If xCopia = 1 Then
                        sx_PutString("F_VIA", "ORIGINAL")
                    ElseIf xCopia = 2 Then
                        sx_PutString("F_VIA", "DUPLICADO")
                    ElseIf xCopia = 3 Then
                        sx_PutString("F_VIA", "TRIPLICADO")
                    Else
                        sx_PutString("F_VIA", "Via Numero " & xCopia)
                    End If

                    sx_PutString("R_CONTRIB", mContrib)
                    sx_PutString("R_MATRIC", mRegisto)
                    sx_PutDouble("R_CAPITAL", mCapital)
                    ' One commit saves the whole appended row after all of its fields are set.
                    sx_Commit()
                End If
            End If
        End If

        ' The tables are closed on every path: after a skipped seller, a failed seek, a skipped
        ' status, or a written row.
        sx_CloseAll()

    End Function

End Module
