' Applies stock movements to product records and removes a transformation together with its
' movement lines. xDeleteTransformação looks up the transformation at mPointerG2, deletes it, and
' then takes each movement carrying its number. It stamps each movement with audit data, deletes
' it and, for some types, reverses its stock through xUpdatePro. Both routines share module
' globals with the rest of Lasernet1. Because xUpdatePro closes its own work area, the caller has
' to reselect its table and seek again.
Option Strict Off
Option Explicit On
Imports Apollo.ApolloAPI

Partial Module Lasernet1
  Structure VenRec
    <VBFixedString(1)> Public delflag As String
    <VBFixedString(4)> Public A_CODE As String
    <VBFixedString(30)> Public A_NAME As String
    <VBFixedString(18)> Public A_ACCUM1 As String
    <VBFixedString(18)> Public A_ACCUM2 As String
    <VBFixedString(8)> Public A_SOCIAL As String
    <VBFixedString(8)> Public A_IVA As String
    <VBFixedString(8)> Public A_IRS As String
    <VBFixedString(2)> Public A_DEPT As String
    <VBFixedString(6)> Public A_EXT As String
  End Structure
  ' (these globals are declared once, in Lasernet1.vb)
  Public Function xUpdatePro(mFunc, mProd, mType, mQuant, mLoc, mDocDt, xQuant, xLoc)

    ' For "Del" the quantity is negated, so the same branch reverses the movement. For "Mod" only
    ' the difference from the old quantity xQuant is applied. For example, 10 with an old 7
    ' applies 3.
    If mFunc = "Del" Then
      mQuant = mQuant * -1
    ElseIf mFunc = "Mod" Then
      mQuant = mQuant - xQuant
    End If

    Dim workarea As Object = XUSE(fPCFPRO, "RW")

    sx_SetOrder(sx_TagArea("PCFPRO1"))
    sx_Seek(Trim(mProd))
    ' If the product is not found, nothing is written, but the commit and close below still run.
    If sx_Eof() = False Then
      Dim dStockqua As Object = sx_GetDouble("P_STK_QUA")
      Dim dStockout As Object = sx_GetDouble("P_STK_OUT")
      Dim dStockact As Object = sx_GetDouble("P_STK_ACT")
      Dim mPMC As Object = sx_GetDouble("P_PMC")

      sx_Rlock(sx_RecNo())
      Dim mquancdp As Object
      ' Types listed here take stock out. They lower P_STK_QUA and the location quantity and raise
      ' P_STK_OUT. An empty mType also lands here, because InStr returns 1 for an empty search
      ' string.
      If InStr("F$DGT3", mType) > 0 Then
        Call sx_PutDouble("P_STK_QUA", dStockqua - mQuant)
        Call sx_PutDouble("P_STK_OUT", dStockout + mQuant)
        ' A location outside A–J changes the totals but no P_QUAN_ field.
        If mLoc = "A" Then
          mquancdp = sx_GetDouble("P_QUAN_A")
          Call sx_PutDouble("P_QUAN_A", mquancdp - mQuant)
        ElseIf mLoc = "B" Then
          mquancdp = sx_GetDouble("P_QUAN_B")
          Call sx_PutDouble("P_QUAN_B", mquancdp - mQuant)
        ElseIf mLoc = "C" Then
          mquancdp = sx_GetDouble("P_QUAN_C")
          Call sx_PutDouble("P_QUAN_C", mquancdp - mQuant)
        ElseIf mLoc = "D" Then
          mquancdp = sx_GetDouble("P_QUAN_D")
          Call sx_PutDouble("P_QUAN_D", mquancdp - mQuant)
        ElseIf mLoc = "E" Then
          mquancdp = sx_GetDouble("P_QUAN_E")
          Call sx_PutDouble("P_QUAN_E", mquancdp - mQuant)
        ElseIf mLoc = "F" Then
          mquancdp = sx_GetDouble("P_QUAN_F")
          Call sx_PutDouble("P_QUAN_F", mquancdp - mQuant)
        ElseIf mLoc = "G" Then
          mquancdp = sx_GetDouble("P_QUAN_G")
          Call sx_PutDouble("P_QUAN_G", mquancdp - mQuant)
        ElseIf mLoc = "H" Then
          mquancdp = sx_GetDouble("P_QUAN_H")
          Call sx_PutDouble("P_QUAN_H", mquancdp - mQuant)
        ElseIf mLoc = "I" Then
          mquancdp = sx_GetDouble("P_QUAN_I")
          Call sx_PutDouble("P_QUAN_I", mquancdp - mQuant)
        ElseIf mLoc = "J" Then
          mquancdp = sx_GetDouble("P_QUAN_J")
          Call sx_PutDouble("P_QUAN_J", mquancdp - mQuant)
        End If
        ' The stock value drops by the quantity times P_PMC. For example, 5 × 2.5 takes 12.5 off
        ' P_STK_ACT.
        Call sx_PutDouble("P_STK_ACT", dStockact - (mQuant * mPMC))
        If mFunc = "Add" Then
          ' Both dates go through DTOS as yyyyMMdd, so a plain text comparison follows date order.
          ' P_LAST_BUY only moves forward.
          If DTOS(xx_GetDateString("P_LAST_BUY")) < DTOS(mDocDt) Then
            Call sx_PutDateString("P_LAST_BUY", mDocDt)
          End If
        End If
      ElseIf InStr("CX0", mType) > 0 Then
        Call sx_PutDouble("P_STK_QUA", dStockqua + mQuant)
        Call sx_PutDouble("P_STK_OUT", dStockout - mQuant)
        If mLoc = "A" Then
          mquancdp = sx_GetDouble("P_QUAN_A")
          Call sx_PutDouble("P_QUAN_A", mquancdp + mQuant)
        ElseIf mLoc = "B" Then
          mquancdp = sx_GetDouble("P_QUAN_B")
          Call sx_PutDouble("P_QUAN_B", mquancdp + mQuant)
        ElseIf mLoc = "C" Then
          mquancdp = sx_GetDouble("P_QUAN_C")
          Call sx_PutDouble("P_QUAN_C", mquancdp + mQuant)
        ElseIf mLoc = "D" Then
          mquancdp = sx_GetDouble("P_QUAN_D")
          Call sx_PutDouble("P_QUAN_D", mquancdp + mQuant)
        ElseIf mLoc = "E" Then
          mquancdp = sx_GetDouble("P_QUAN_E")
          Call sx_PutDouble("P_QUAN_E", mquancdp + mQuant)
        ElseIf mLoc = "F" Then
          mquancdp = sx_GetDouble("P_QUAN_F")
          Call sx_PutDouble("P_QUAN_F", mquancdp + mQuant)
        ElseIf mLoc = "G" Then
          mquancdp = sx_GetDouble("P_QUAN_G")
          Call sx_PutDouble("P_QUAN_G", mquancdp + mQuant)
        ElseIf mLoc = "H" Then
          mquancdp = sx_GetDouble("P_QUAN_H")
          Call sx_PutDouble("P_QUAN_H", mquancdp + mQuant)
        ElseIf mLoc = "I" Then
          mquancdp = sx_GetDouble("P_QUAN_I")
          Call sx_PutDouble("P_QUAN_I", mquancdp + mQuant)
        ElseIf mLoc = "J" Then
          mquancdp = sx_GetDouble("P_QUAN_J")
          Call sx_PutDouble("P_QUAN_J", mquancdp + mQuant)
        End If
        Call sx_PutDouble("P_STK_ACT", dStockact + (mQuant * mPMC))
      End If
    End If

    sx_Commit()
    sx_Close()

    ' Undoes the sign change made at the top.
    If mFunc = "Del" Then
      mQuant = mQuant * -1
    ElseIf mFunc = "Mod" Then
      mQuant = mQuant + xQuant
    End If

  End Function

  Public Function xDeleteTransformação()

    ' The table is opened EXCLUSIVE, and the deleted record is packed away straight afterwards.
    Dim workarea As Object = XUSE(fPCFTRA, "EXCLUSIVE")

    sx_Go(mPointerG2)

    Dim mNumview As Object = sx_GetString("T_NUMBER")

    sx_Delete()
    sx_Pack()

    sx_Close()

    mMov = XUSE(fPCFMOV, "RW")
    sx_SetOrder(sx_TagArea("PCFMOVD"))
    sx_Seek(mNumview)

    ' Each pass seeks the same number again after a deletion. The loop therefore ends only when
    ' the seek lands at end of file.
    While sx_Eof() = False

      Dim mOperden As Object = sx_GetString("A_NUMBER")

      mNumber = sx_GetString("A_NUMBER")
      mDocTp = sx_GetString("A_DOC_TP")
      mType = sx_GetString("A_TYPE")
      Dim mTypeden As Object = ""
      ' Only document type "A" with type "0" or "3" leaves mTypeden set. Other movements are
      ' deleted without any stock change.
      If mDocTp = "A" And mType = "0" Then
        mTypeden = "0"
      End If
      If mDocTp = "A" And mType = "3" Then
        mTypeden = "3"
      End If

      Dim mProdden As Object = Trim(sx_GetString("A_PRODUCT"))
      Dim mLocden As Object = sx_GetString("A_LOC")
      mQuant = sx_GetDouble("A_QUANT")
      Dim mDocDtden As Object = xx_GetDateString("A_DATE")
      Dim mCodeden As Object = sx_GetString("A_CABO")

      sx_Rlock(sx_RecNo())

      ' The audit fields are written before deletion, so the deleted record keeps the operator,
      ' terminal and time.
      Call sx_PutString("A_UOPER", mOper)
      Call sx_PutString("A_UTERM", mTermId)
      Call sx_PutDateString("A_UDATE", Now.ToShortDateString)
      Call sx_PutString("A_UTIME", Now.ToLongTimeString)
      Call sx_PutString("A_UPROG", "W/TRF")

      sx_Delete()

      If Len(mTypeden) > 0 Then
        ' "Del" makes xUpdatePro negate the quantity. A type "3" movement of 4 therefore puts 4
        ' back into P_STK_QUA, and a type "0" movement takes 4 out.
        Call xUpdatePro("Del", mProdden, mTypeden, mQuant, mLocden, mDocDtden, 0, "")
      End If

      ' xUpdatePro closed its own work area, so the movement table is selected and positioned
      ' again.
      sx_Select(mMov)
      sx_Seek(mNumview)

    End While

    sx_CloseAll()

    MsgBox("Transformação eliminada!", MsgBoxStyle.Exclamation)

  End Function
  Public Function xSetSaftVersion()
    mSAFTVersion = "7.3.3"
  End Function

End Module
