' Turns the temporary document number in mNumber into a permanent one and carries it through the
' related tables. The loop takes the next number from the counter field for mDocTp in the
' configuration table and saves it back. It repeats while that number already exists in the
' document table. The new number then replaces the old one in the cash, movement, current-account,
' line and correspondence tables, and in the record at mPointer1. For invoice years after 2010 the
' hash fields are refreshed, and only then is mNumber set to the new number.
Imports GARTAREL.lasernet1
Partial Module Lasernet2
   Public Function xPermNumber()
      Dim mDoc
      Dim mDocNumber
      Dim mHashStr1, mHashStr2
      '
      Dim mContinua As Boolean = True
      '
      While mContinua
         ' Each pass reopens the configuration table read-write at its first record. A candidate
         ' rejected as taken has already been written to the counter, so it stays used.
         xuse(fPCFCNF, "RW")
         '
         sx_GoTop()
         If mdoctp = "F" Then
            mDoc = sx_GetString("R_FACTNUM")
            '
         ElseIf mDocTp = "G" Then
            mDoc = sx_GetString("R_GUIANUM")
            '
         ElseIf mDocTp = "$" Then
            mDoc = sx_GetString("R_CASHNUM")
            '
         ElseIf mDocTp = "C" Then
            mDoc = sx_GetString("R_CREDNUM")
            '
         ElseIf mDocTp = "D" Then
            mDoc = sx_GetString("R_DEBNUM")
            '
         ElseIf mDocTp = "P" Then
            mDoc = sx_GetString("R_PROFNUM")

         ElseIf mDocTp = "T" Then
            mDoc = sx_GetString("R_TRPNUM")
         Else
            sx_Close()
            MsgBox("Código de Documento Inválido:" & mDocTp, vbCritical, mSystemName)
            ' An unknown type closes the table and returns False before any counter changes.
            Return False
         End If
         '
         mDocNumber = CInt(Mid(mDoc, 4, 5))
         ' Keeps the first three characters and adds one to characters 4 to 8, padded to five
         ' digits. For "XYZ00041", 100001 + 41 = 100042 and characters 2 to 6 give "00042"; at
         ' 99999 the sum 200000 gives "00000".
         xPermNumber = Mid(mDoc, 1, 3) & Mid(100001 + mDocNumber, 2, 5)
         '
         If mDocTp = "F" Then
            sx_PutString("R_FACTNUM", xPermNumber)
            '
         ElseIf mDocTp = "G" Then
            sx_PutString("R_GUIANUM", xPermNumber)
            '
         ElseIf mDocTp = "$" Then
            sx_PutString("R_CASHNUM", xPermNumber)
            '
         ElseIf mDocTp = "C" Then
            sx_PutString("R_CREDNUM", xPermNumber)
            '
         ElseIf mDocTp = "D" Then
            sx_PutString("R_DEBNUM", xPermNumber)
            '
         ElseIf mDocTp = "P" Then
            sx_PutString("R_PROFNUM", xPermNumber)

         ElseIf mDocTp = "T" Then
            sx_PutString("R_TRPNUM", xPermNumber)
         End If
         sx_Close()
         ' Eof means the candidate is unused and the loop ends; otherwise the loop draws the next
         ' number.
         xuse(fPCFFCT, "SHARE") : sx_SetOrder(sx_TagArea("PCFFCT1")) : sx_Seek(xPermNumber)
         If sx_Eof() = True Then
            sx_Close()
            mContinua = False
         Else
            sx_Close()
            mMsg = "Número de Documento já existe: " & xPermNumber
         End If
         sx_Close()
      End While
      '
      ' PCF99 - Guarda tbm o numero temporario no caso de L.Venda Cash ao Balcao
      '
      If mType = "$" And (Not mNumber = xPermNumber) Then
         ' Only the first cash record found under the temporary number is renamed.
         xUse(fPCF999, "RW") : sx_SetOrder(sx_TagArea("PCF9992")) : sx_Seek(mNumber)
         If sx_Eof() = False Then
            sx_Rlock(sx_RecNo())
            sx_PutString("C_NUMBER", xPermNumber)
            sx_PutDateString("C_DATE", Today.ToShortDateString)
         End If
         sx_Close()
      End If
      '
      ' Altera no Movimento
      '
      If (Not mNumber = xPermNumber) Then
         xuse(fPCFMOV, "RW")
         sx_SetOrder(sx_TagArea("PCFMOV2"))
         sx_Seek("2" & mNumber)
         ' Each pass rewrites A_NUMBER and seeks the old key again. The loop ends only once no
         ' record under "2" plus the old number remains, so each rewrite must take its record off
         ' that key.
         While sx_Eof() = False
            sx_Rlock(sx_RecNo())
            sx_PutString("A_NUMBER", xPermNumber)
            sx_PutDateString("A_DATE", Today.ToShortDateString)
            sx_PutDateString("A_DATE_DOC", Today.ToShortDateString)
            sx_Seek("2" & mNumber)
         End While
         sx_Close()
      End If
      '
      ' PCFCUR
      '
      If InStr("FCDP", mType) > 0 And (Not mNumber = xPermNumber) Then
         ' Only types F, C, D and P have a current-account entry keyed by type plus number, and
         ' only its first match is updated.
         xuse(fPCFCUR, "RW")
         sx_SetOrder(sx_TagArea("PCFCUR2"))
         sx_Seek(mType & mNumber)
         If sx_Eof() = False Then
            sx_Rlock(sx_RecNo())
            sx_PutString("C_DOCUM", xPermNumber)
            sx_PutDateString("C_ENTRY_DT", Today.ToShortDateString)
         End If
         sx_Close()
      End If
      '
      ' PCFICL
      '
      If (Not mNumber = xPermNumber) Then
         xuse(fPCFICL, "RW")
         sx_SetOrder(sx_TagArea("PCFICLD"))
         sx_Seek(mNumber)
         While sx_Eof() = False
            sx_Rlock(sx_RecNo())
            sx_PutString("I_DOC", xPermNumber)
            sx_PutDateString("I_DOC_DT", Today.ToShortDateString)
            sx_Seek(mNumber)
         End While
         sx_Close()
      End If
      '
      ' PCFCOR
      '
      If (Not mNumber = xPermNumber) Then
         xuse(fPCFCOR, "RW")
         sx_SetOrder(sx_TagArea("PCFCOR3"))
         sx_Seek(mNumber)
         While sx_Eof() = False
            sx_Rlock(sx_RecNo())
            sx_PutString("C_ENCNUM", xPermNumber)
            sx_Seek(mNumber)
         End While
         sx_Close()
      End If
      '
      ' Junta tb o numero do documento definitivo..
      '
      xuse(fPCFMOV, "RW") : sx_SetOrder(sx_TagArea("PCFMOVJ"))
      ' Unlike the steps above, this runs even when the number is unchanged, and uses the same
      ' re-seek loop to fill A_FACTNUM.
      sx_Seek(mNumber)
      While sx_Eof() = False
         sx_Rlock(sx_RecNo())
         sx_PutString("A_FACTNUM", xPermNumber)
         sx_Seek(mNumber)
      End While
      sx_Close()
      '
      ' Neste caso esta interligado com a tabela PCFAdm !!!!!  SO DE 2010 para a frente..
      '
      xuse(fPCFFCT, "RW")
      ' mPointer1 must already hold the record number of the document being renumbered. The stored
      ' F_INV_DT is read back into mInvDt for the year check.
      sx_Go(mPointer1)
      sx_Rlock(sx_RecNo())
      sx_PutString("F_NUMBER", xPermNumber)
      sx_PutDateString("F_INV_DT", Today.ToShortDateString)
      sx_PutString("F_TEMPNUM", mNumber)
      mInvDt = xx_GetDateString("F_INV_DT")
      sx_Close()
      '
      MsgBox("Alterou o número  " & mNumber & "  para  " & xPermNumber)
      '
      If Mid(DTOS(mInvDt), 1, 4) > "2010" Then
         mHashCode = ""
         mHashString = ""
         mHashStr1 = ""
         mHashStr2 = ""
         xOpenSSL()
         xuse(fPCFFCT, "RW")
         sx_Go(mPointer1)
         ' The old hash is read before the rewrite so it can be kept in F_HASH_ANT. mHashStr2 is
         ' still empty, so F_HASH_COM becomes just "/HASH-WIN".
         mHashStr1 = sx_GetString("F_HASH")
         sx_Rlock(sx_RecNo())
         sx_PutString("F_TEMPNUM", mNumber)
         sx_PutString("F_HASH", mHashCode)
         sx_PutString("F_HASH_ANT", mHashStr1)
         sx_PutString("F_HASH_COM", mHashStr2 & "/HASH-WIN")
         sx_PutString("F_HASH_VER", "1")
         ' F_HASH_ORI and F_HASH_STR are set only while F_HASH_ORI is blank.
         If Len(Trim(sx_GetString("F_HASH_ORI"))) = 0 Then
            sx_PutString("F_HASH_ORI", mHashCode)
            sx_PutString("F_HASH_STR", xHashStr)
         End If
         sx_Close()
         mNumber = xPermNumber
      End If
      ' The function name held the new number while running, but Return True replaces it, so
      ' callers receive only True or False.
      Return True
   End Function

End Module
