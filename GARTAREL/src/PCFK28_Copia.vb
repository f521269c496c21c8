Public Class PCFK28_Copia
    ''' <summary>
    ''' Holds the document label shown in Label1. It is set once on load and read nowhere else in
    ''' this class.
    ''' </summary>
    Dim xDoc As String

    ''' <summary>
    ''' Sets the caption of Label1 to the document type this form copies.
    ''' </summary>
    Private Sub PCFK28_Copia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xDoc = "Orçamento"

        Label1.Text = xDoc
    End Sub

    ''' <summary>
    ''' Closes the form without opening or changing any table.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Validates the source number typed in sOrcNum against mNumber and against the header table.
    ''' After the user confirms, it appends to fPCFITE a copy of every item line of the source,
    ''' placed under mNumber.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The comparison is on the raw text. It stops a document from being copied onto its own
        ' lines, which would keep adding rows under the key being scanned.
        If sOrcNum.Text = mNumber Then
            MsgBox("Não pode copiar Orçamento para si mesmo", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The header table is opened shared only to check that the source exists. It is closed on
        ' both branches before the item table is opened.
        XUSE(fPCFORC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFORC1"))
        sx_Seek(sOrcNum.Text)
        If sx_Eof() Then
            MsgBox("Orçamento não existe", MsgBoxStyle.Exclamation)
            sx_Close()
        Else
            sx_Close()
            ' With the YesNo style only Yes or No can come back, so any answer other than No goes
            ' ahead with the copy.
            If MsgBox("Copia o Orçamento " & sOrcNum.Text & " para o Orçamento " & mNumber & "?", MsgBoxStyle.YesNo) <> MsgBoxResult.No Then
                XUSE(fPCFITE, "RW")
                ' This setting is applied before the first seek, so every seek and skip below runs
                ' under it.
                Call sx_SetDeleted(True)
                sx_SetOrder(sx_TagArea("PCFITE1"))
                sx_Seek(sOrcNum.Text)

                ' Counts the appended lines for the closing message.
                Dim i As Integer = 0
                Dim mDescr1 As String
                Dim mDescr2 As String
                Dim mDescr3 As String
                Dim mDescr4 As String
                Dim mSerial As String
                Dim mCondit As String
                Dim mData As String
                Dim mUn As String
                Dim mKm As String
                Dim mOriginal As Double
                Dim mTaxa As String
                Dim mTp_Desc As String
                Dim mDesct As Double
                Dim mIva As Double
                Dim mIva_Tp As String
                Dim mRate As Double
                Dim mLoc As String
                Dim mPrazo As String
                Dim mObsExt As String
                Dim mPrazoEnt As Double
                Dim mObs As String
                Dim mPrevista As String
                Dim mRubric As String
                Dim mEmbala As String
                Dim mFlag As String
                Dim mOrigin As String
                Dim mExport As String
                ' Keeps the position of the source line being copied. The cursor is moved away to
                ' scan the target lines and to append.
                Dim xRecno As Object

                ' The seek above leaves the cursor on the first source line. The loop ends at the
                ' first record whose I_ORCAM differs or at end of file, so the source lines must
                ' sit together under index PCFITE1.
                While sx_GetString("I_ORCAM") = sOrcNum.Text And sx_Eof() = 0
                    ' Three spaces mean that no target line number has been found yet. It is reset
                    ' for each source line.
                    Dim lastline As String = Space(3)

                    ' mType, mProduct, mStatus, mQuant, mUnit and similar names are not declared
                    ' in this method. Assigning them here overwrites values that outlive the copy.
                    mType = sx_GetString("I_TYPE")
                    mProduct = sx_GetString("I_PRODUCT")
                    mDescr1 = sx_GetString("I_DESC_1")
                    mDescr2 = sx_GetString("I_DESC_2")
                    mDescr3 = sx_GetString("I_DESC_3")
                    mDescr4 = sx_GetString("I_DESC_4")
                    mSerial = sx_GetString("I_SERIAL")
                    mStatus = sx_GetString("I_STATUS")
                    mCondit = sx_GetString("I_CONDIT")
                    mData = xx_GetDateString("I_DATE")
                    mQuant = sx_GetDouble("I_QUANT")
                    mUn = sx_GetString("I_UN")
                    mKm = sx_GetString("I_KM")
                    mUnit = sx_GetDouble("I_UNIT")
                    mOriginal = sx_GetDouble("I_ORIGINAL")
                    mCambio = sx_GetDouble("I_CAMBIO")
                    mMoeda = sx_GetString("I_MOEDA")
                    mTaxa = sx_GetString("I_TAXA")
                    mRound = sx_GetDouble("I_ROUND")
                    mTp_Desc = sx_GetString("I_TP_DESC")
                    mDocTp = sx_GetString("I_DOC_TP")
                    mDesct = sx_GetDouble("I_DESCT")
                    mDesct2 = sx_GetDouble("I_DESCT2")
                    mDesct3 = sx_GetDouble("I_DESCT3")
                    mDesct4 = sx_GetDouble("I_DESCT4")
                    mIva = sx_GetDouble("I_IVA")
                    mIva_Tp = sx_GetString("I_IVA_TP")
                    mVend = sx_GetString("I_VEND")
                    mRate = sx_GetDouble("I_RATE")
                    mLoc = sx_GetString("I_LOC")
                    mCusto = sx_GetDouble("I_CUSTO")
                    mPrazo = sx_GetString("I_PRAZO")
                    mObsExt = sx_GetString("I_OBS_EXT")
                    mPrazoEnt = sx_GetDouble("I_PRAZOENT")
                    mObs = sx_GetString("I_OBS")
                    mPrevista = xx_GetDateString("I_PREVISTA")
                    mRubric = sx_GetString("I_RUBRIC")
                    mEmbala = sx_GetString("I_EMBALA")
                    mFlag = sx_GetString("I_FLAG")
                    mOrigin = sx_GetString("I_ORIGIN")
                    mExport = sx_GetString("I_EXPORT")
                    ' Saved right after reading, while the cursor is still on the source line.
                    xRecno = sx_RecNo()

                    ' The target lines are rescanned for every source line, so lines appended on
                    ' earlier passes count. lastline ends as the last non-blank line number other
                    ' than "999" met in index order.
                    sx_Seek(mNumber)
                    Do While sx_GetString("I_ORCAM") = mNumber And Not sx_Eof()
                        If Trim(sx_GetString("I_LINHA")) <> "" And sx_GetString("I_LINHA") <> "999" Then
                            lastline = sx_GetString("I_LINHA")
                        End If
                        Call sx_Skip(1)
                    Loop

                    ' Worked example for a target whose last line is "005": Val gives 5, plus 1002
                    ' gives 1007, and Str gives " 1007" with its sign space. Mid from position 3
                    ' then yields "007". The 1000 offset keeps the number zero-padded to three
                    ' digits. An empty target starts at "002".
                    If Trim(lastline) = "" Then
                        lastline = "002"
                    Else
                        lastline = Str(Val(lastline) + 1002)
                        lastline = Mid(lastline, 3, 3)
                    End If

                    ' Each copy is a new blank record, locked before its fields are written.
                    Call sx_AppendBlank()
                    Call sx_Rlock(sx_RecNo)
                    Call sx_PutString("I_TYPE", mType)
                    ' The client comes from mCliCode, not from the source line. I_LINHA and
                    ' I_ORCAM take the new number and the target document; every other field is
                    ' copied as read.
                    Call sx_PutString("I_CLIENT", mCliCode)
                    Call sx_PutString("I_LINHA", lastline)
                    Call sx_PutString("I_ORCAM", mNumber)
                    Call sx_PutString("I_PRODUCT", mProduct)
                    Call sx_PutString("I_DESC_1", mDescr1)
                    Call sx_PutString("I_DESC_2", mDescr2)
                    Call sx_PutString("I_DESC_3", mDescr3)
                    Call sx_PutString("I_DESC_4", mDescr4)
                    Call sx_PutString("I_SERIAL", mSerial)
                    Call sx_PutString("I_STATUS", mStatus)
                    Call sx_PutString("I_CONDIT", mCondit)
                    Call sx_PutDateString("I_DATE", mData)
                    Call sx_PutDouble("I_QUANT", mQuant)
                    Call sx_PutString("I_UN", mUn)
                    Call sx_PutString("I_KM", mKm)
                    Call sx_PutDouble("I_UNIT", mUnit)
                    Call sx_PutDouble("I_ORIGINAL", mOriginal)
                    Call sx_PutDouble("I_CAMBIO", mCambio)
                    Call sx_PutString("I_MOEDA", mMoeda)
                    Call sx_PutString("I_TAXA", mTaxa)
                    Call sx_PutDouble("I_ROUND", mRound)
                    Call sx_PutString("I_TP_DESC", mTp_Desc)
                    Call sx_PutString("I_DOC_TP", mDocTp)
                    Call sx_PutDouble("I_DESCT", mDesct)
                    Call sx_PutDouble("I_DESCT2", mDesct2)
                    Call sx_PutDouble("I_DESCT3", mDesct3)
                    Call sx_PutDouble("I_DESCT4", mDesct4)
                    Call sx_PutDouble("I_IVA", mIva)
                    Call sx_PutString("I_IVA_TP", mIva_Tp)
                    Call sx_PutString("I_VEND", mVend)
                    Call sx_PutDouble("I_RATE", mRate)
                    Call sx_PutString("I_LOC", mLoc)
                    Call sx_PutDouble("I_CUSTO", mCusto)
                    Call sx_PutString("I_PRAZO", mPrazo)
                    Call sx_PutString("I_OBS_EXT", mObsExt)
                    Call sx_PutDouble("I_PRAZOENT", mPrazoEnt)
                    Call sx_PutString("I_OBS", mObs)
                    Call sx_PutDateString("I_PREVISTA", mPrevista)
                    Call sx_PutString("I_RUBRIC", mRubric)
                    Call sx_PutString("I_EMBALA", mEmbala)
                    Call sx_PutString("I_FLAG", mFlag)
                    Call sx_PutString("I_ORIGIN", mOrigin)
                    Call sx_PutString("I_EXPORT", mExport)

                    ' The cursor now sits on the appended record, which belongs to mNumber. Going
                    ' back to xRecno and skipping once moves to the next source line. Without this
                    ' step the loop test would fail on the target record and end after one line.
                    i = i + 1
                    Call sx_Go(xRecno)
                    Call sx_Skip(1)
                End While
                ' Closes the item table before reporting how many lines were appended, then closes
                ' the form.
                Call sx_Close()
                MsgBox(CStr(i) & " items do Orçamento " & sOrcNum.Text & " foram copiados para o Orçamento " & mNumber)
                Dispose()
            End If
        End If
    End Sub
End Class
