' Handles the buttons and keys of a document edit form: it checks and writes the header record,
' copies shared fields to the document's movement lines, steps between documents, prints, closes
' the document, and fills the delivery address. On save, data goes from the form controls into the
' header record at mPointer1, then into each type "2" movement line with the same number, and
' finally to xRecalcula and xSaveNotes when the stock flag or the notes changed. Each handler
' opens its table with XUSE, positions by an index tag, and closes the table before reloading the
' form. The handlers share state through module fields such as mPointer1, mNumber, mType, mStatus
' and mCliCode.
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Any answer other than Yes cancels before anything is checked or written.
        If MsgBox("Tem a certeza que quer guardar as alterações?", vbYesNo) <> vbYes Then Exit Sub
        mMsg = ""
        ' Errors are collected in mMsg rather than stopping at the first, so the user sees every
        ' problem in one box. Only the payment method is checked for every document type.
        If Trim(sMethod.EditText) = "" Then mMsg = mMsg & "Método de Pagamento tem de ser introduzido" & vbCrLf
        ' The taxpayer number and name rules apply only when mDocTp is "$". For Portugal a
        ' non-empty number must be exactly 9 characters long after trimming, so an 8-character
        ' entry fails.
        If mDocTp = "$" Then
            If Len(Trim(sSin.Text)) > 0 Then
                If InStr(Trim(sSin.Text), Space(1)) > 0 Then mMsg = mMsg & "Nº de Contribuinte não pode conter espaços" & vbCrLf
            End If
            If Trim(sCountry.Text) = "PORTUGAL" And Len(Trim(sSin.Text)) > 0 And Len(Trim(sSin.Text)) <> 9 Then mMsg = mMsg & "Nº de Contribuinte tem de ter 9 caracteres" & vbCrLf
            If Len(Trim(sName.Text)) = 0 Then mMsg = mMsg & "Introduza o nome do Cliente ou CONSUMIDOR FINAL" & vbCrLf
            ' For EUR the exchange rate is forced to 1 instead of being reported, so it never
            ' blocks saving.
            If sMoeda.Text = "EUR" And sCambio.Text <> 1 Then sCambio.Text = 1
        End If

        ' The record is opened only after validation passes, so a rejected save leaves the file
        ' untouched.
        If Trim(mMsg) <> "" Then MsgBox(mMsg, vbCritical) : Exit Sub

        ' The order here is go to the record, lock it, write the fields, commit, then unlock. The
        ' writes happen between the lock and the commit.
        XUSE(fPCFFCT, "RW")
        sx_Go((mPointer1))
        sx_Rlock(sx_RecNo)
        sx_PutString("F_CONTACT", sContact.Text)
        sx_PutString("F_REF", sRef.Text)
        sx_PutDouble("F_DAYS_PP", sPrazo.Text)
        sx_PutString("F_METHOD", sMethod.EditText)
        sx_PutDateString("F_INV_DT", sDate.Text)
        sx_PutString("F_NAME", sName.Text)
        sx_PutString("F_ADDR_1", sAddr1.Text)
        sx_PutString("F_ADDR_2", sAddr2.Text)
        sx_PutString("F_CITY", sCity.Text)
        sx_PutString("F_POSTAL", sPostal.Text)
        sx_PutString("F_PTL_NM", sPtlNm.Text)
        sx_PutString("F_COUNTRY", sCountry.Text)
        sx_PutString("F_MOEDA", sMoeda.EditText)
        sx_PutDouble("F_CAMBIO", sCambio.Text)
        sx_PutString("F_TAXA", "C")
        ' The tax code and rounding are written as the fixed values "C" and 2 whatever the form
        ' shows. The payment term from sPrazo goes into both F_DAYS_PP and F_PRAZO.
        sx_PutDouble("F_ROUND", 2)
        sx_PutDouble("F_PRAZO", sPrazo.Text)
        sx_PutString("F_VEND", sVend.EditText)
        sx_PutString("F_GROUP", sGroup.Text)
        sx_PutString("F_CLASS", sClass.EditText)
        sx_PutString("F_DEPT", sDept.EditText)
        sx_PutString("F_REGION", sRegion.Text)

        sx_PutString("F_COMM_1", sObs1.Text)
        sx_PutString("F_COMM_2", sObs2.Text)
        sx_PutString("F_COMM_3", sObs3.Text)

        ' Selecting the first option gives "S", anything else gives "N". mStk is reused for the
        ' movement lines and compared with mStocksOriginal at the end.
        If sStocks.CheckedIndex = 0 Then mStk = "S" Else mStk = "N"
        sx_PutString("F_STOCK_TP", mStk)

        ' Type "P" always stores down-payment type "1", even when the amount is 0. Other types
        ' store "2" only for a non-zero amount. Otherwise the fields are blanked, with one space,
        ' 0 and 30 spaces.
        If sx_GetString("F_TYPE") = "P" Then
            sx_PutString("F_DOWN_TP", "1")
            sx_PutDouble("F_DOWN", sDown.Text)
            sx_PutString("F_DOWN_X", sDownX.Text)
        Else
            If sDown.Text <> 0 Then
                sx_PutString("F_DOWN_TP", "2")
                sx_PutDouble("F_DOWN", sDown.Text)
                sx_PutString("F_DOWN_X", sDownX.Text)
            Else
                sx_PutString("F_DOWN_TP", Space(1))
                sx_PutDouble("F_DOWN", 0)
                sx_PutString("F_DOWN_X", Space(30))
            End If
        End If
        sx_PutDouble("F_PROFORMA", sProforma.Text)

        sx_PutString("F_TRANSP", sTransp.Text)
        sx_PutString("F_CARG", sLocCarg.Text)
        sx_PutDateString("F_CARG_DT", sCargDt.Text)
        sx_PutString("F_CARG_HR", sCargHr.Text)
        sx_PutString("F_DCARG", sLocDecarg.Text)
        sx_PutDateString("F_DCARG_DT", sDcargDt.Text)
        sx_PutString("F_DCARG_HR", sDCargHr.Text)
        sx_PutString("F_PED_MTV", sMotivo.Text)
        sx_PutString("F_PED_OPER", sPedidoPor.Text)
        sx_PutDateString("F_PED_DT", sDataPedido.Text)
        sx_PutDateString("F_RES_DT", sDataResolvido.Text)

        sx_PutString("F_LOCAL", sEntregaLocal.Text)
        sx_PutString("F_LADDR_1", sEntregaAddr1.Text)
        sx_PutString("F_LADDR_2", sEntregaAddr2.Text)
        sx_PutString("F_LCITY", sEntregaCity.Text)
        sx_PutString("F_LPOSTAL", sEntregaPostal.Text)
        sx_PutString("F_LPTL_NM", sEntregaPtlNm.Text)
        sx_PutString("F_LCOUNTRY", sEntregaCountry.Text)

        ' A checked box stores "N" and an unchecked one stores a single space.
        If cbContasReceber.Checked = True Then
            sx_PutString("F_C_REC", "N")
        Else
            sx_PutString("F_C_REC", Space(1))
        End If

        sx_Commit()
        sx_Unlock(sx_RecNo)

        ' The header table is closed before the movement table is opened.
        sx_Close()

        XUSE(fPCFMOV, "RW")

        sx_SetOrder(sx_TagArea("PCFMOV2"))
        ' The PCFMOV2 key is "2" followed by the document number. The loop stops at the first
        ' record whose type or number differs, or at end of file.
        sx_Seek("2" & mNumber)
        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = False
            ' Each line is locked, updated with the header's date, stock flag, currency, rate,
            ' seller, group, class, department and region, committed and unlocked before moving
            ' on.
            sx_Rlock(sx_RecNo)
            sx_PutDateString("A_DATE", sDate.Text)
            sx_PutString("A_STOCK_TP", mStk)
            sx_PutString("A_MOEDA", sMoeda.EditText)
            sx_PutDouble("A_CAMBIO", sCambio.Text)
            sx_PutString("A_VEND", sVend.EditText)
            sx_PutString("A_GROUP", sGroup.Text)
            sx_PutString("A_CLASS", sClass.EditText)
            sx_PutString("A_DEPT", sDept.EditText)
            sx_PutString("A_REGION", sRegion.Text)
            sx_Commit()
            sx_Unlock(sx_RecNo)
            sx_Skip(1)
        End While

        ' Every open table is closed here so that xRecalcula can open its own.
        sx_CloseAll()

        ' The recalculation runs only when the stock flag differs from its value at load. The
        ' notes are saved only when their trimmed text changed.
        If mStk <> mStocksOriginal Then xRecalcula()

        If mOrigNotes <> Trim(sNotes.Text) Then
            xSaveNotes("F", mNumber, Trim(sNotes.Text))
        End If

    End Sub

    ''' <summary>
    ''' Collects the product codes of this document's type "2" movement lines, using the PCFMOV1 key
    ''' of "2", client, number and document type. It skips lines with no product and the line whose
    ''' product matches mEcoProd, if mEcoProd is set. It then walks the collected codes from last to
    ''' first. It always returns 0.
    ''' </summary>
    Function xRecalcula()
        Dim mCount As Integer = 0
        Dim a, mDocNumber As Object
        Dim vProdS As Array

        a = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek("2" & mCliCode & mNumber & mType)
        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_CLIENT") = mCliCode And sx_GetString("A_NUMBER") = mNumber And sx_GetString("A_DOC_TP") = mType And Not sx_Eof()
            If Len(Trim(sx_GetString("A_PRODUCT"))) = 0 Then GoTo PULAR0
            If Len(Trim(mEcoProd)) <> 0 And Trim(sx_GetString("A_PRODUCT")) = Trim(mEcoProd) Then GoTo PULAR0

            mCount = mCount + 1
            ' The array grows by one element per product and index 0 is never filled. After three
            ' products it has length 4, with the codes at indexes 1 to 3.
            Dim vNew As Array = Array.CreateInstance(GetType(Object), mCount + 1)
            If vProdS IsNot Nothing Then Array.Copy(vProdS, vNew, vProdS.Length)
            vProdS = vNew
            vProdS(mCount) = sx_GetString("A_PRODUCT")

PULAR0:
            sx_Skip(1)
        End While
        sx_Close()
        ' The reverse walk runs from mCount down to 1 and reselects the area returned by XUSE on
        ' each pass. When no products were found, mCount is 0 and the loop is skipped.
        While mCount > 0
            If Len(Trim(vProdS(mCount))) <> 0 Then

            End If

            sx_Select(a)
            mCount = mCount - 1
        End While

        Return 0
    End Function

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A status of "C" blocks editing. A status of "B" only shows a warning.
        If mStatus = "C" Then MsgBox("Documento Fechado. Não pode ser editado", vbExclamation) : Exit Sub
        If mStatus = "B" Then MsgBox("Documento Pendente (de Cobrança). Não pode ser editado", vbExclamation)

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Dim a As Object
        a = XUSE(fPCFFCT, "SHARE")
        ' mSeq chooses the browse order: 1 uses PCFFCT3, 2 uses PCFFCT1 and 3 uses PCFFCT2. Any
        ' other value keeps the table's current order.
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        sx_Go((mPointer1))
        sx_Skip(-1)
        ' At the beginning of the file the table is closed and mPointer1 keeps its value, so the
        ' form still shows the same document.
        If sx_Bof Then sx_Close() : MsgBox("Início do Ficheiro", vbInformation) : Exit Sub
        ' The new record number is saved before the table closes, because the load routines that
        ' follow rely on mPointer1.
        mPointer1 = sx_RecNo
        sx_Close()
        xLoadDocumentData()
        xLoadClientData()
        xDefineDocName(mType)
        ' The header reads as document name, then trimmed client code, a hyphen and client name,
        ' then the number in brackets.
        NicePanel2.HeaderText = (mDocName & " " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")")
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim a As Object
        a = XUSE(fPCFFCT, "SHARE")
        Select Case mSeq
            Case 1
                sx_SetOrder(sx_TagArea("PCFFCT3"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFFCT1"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFFCT2"))
        End Select
        sx_Go((mPointer1))
        sx_Skip(1)
        ' This mirrors the previous-document button. At end of file nothing is reloaded and
        ' mPointer1 is unchanged.
        If sx_Eof Then sx_Close() : MsgBox("Fim do Ficheiro", vbInformation) : Exit Sub
        mPointer1 = sx_RecNo
        sx_Close()
        xLoadDocumentData()
        xLoadClientData()
        xDefineDocName(mType)
        NicePanel2.HeaderText = (mDocName & " " & Trim(mCliCode) & "-" & Trim(mCliName) & " (" & mNumber & ")")
    End Sub

    Private Sub btnItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItems.Click
        ' This form is disposed when the items dialog closes, so it does not come back afterwards
        ' (under Mono a ShowDialog that follows a modal form's Dispose returns at once).
        Call New PCF120().ShowDialog()
        Dispose()

    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dispose()

    End Sub

    Private Function xProtect()

    End Function

    Private Function xOpenEdit()
        UltraTabControl1.Focus()
        ' Focus first goes to the tab control and then to the first field of tab 0, 1 or 3. Any
        ' other tab leaves focus on the tab control.
        If UltraTabControl1.SelectedTab.Index = 0 Then
            sDate.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 1 Then
            sLocal.Focus()
        ElseIf UltraTabControl1.SelectedTab.Index = 3 Then
            sObs1.Focus()
        End If

    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Only documents whose status is not "A" (open) can be printed.
        If mStatus = "A" Then MsgBox("Documento Aberto - não pode ser impresso", vbCritical) : Exit Sub
        XUSE(fPCFCNF2, "SHARE")
        sx_GoTop()
        ' The custom form path comes from the first record of fPCFCNF2.
        mReport = Trim(sx_GetString("R_FORM_FCT"))
        sx_Close()
        ' With no custom form, two specific values of mContrib select layouts "2" and "3", and
        ' layout "3" passes True as the last argument. Every other value uses layout "1".
        If mReport = "" Then
            If Trim(mContrib) = "500000001" Then
                Call xPrintDoc("2", "1", False, False)
            ElseIf Trim(mContrib) = "500000002" Then
                Call xPrintDoc("3", "1", False, True)
            Else
                Call xPrintDoc("1", "1", False, False)
            End If
        Else
            ' A custom form is used (layout "X") only if its file exists. A missing file falls
            ' back to layout "1".
            If File.Exists((mReport)) Then
                Call xPrintDoc("X", "1", False, False)
            Else
                Call xPrintDoc("1", "1", False, False)
            End If

        End If

    End Sub

    Private Sub PCF112_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dispose()
        ElseIf e.KeyCode = Keys.Return Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Function xSetTooltips()
        Dim s1, s2, s3, s4, s5, s6, s7, s8, n9, s10, s11, s12, s13, s14, s15, s16 As Object
        s1 = "Data da Encomenda"
        s2 = "A n/referência"
        s3 = "EUR, USD, etc."
        s4 = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        s5 = "Prazo de Pagamento"
        s6 = "Modo de Pagamento (Cheque, Letra, etc.)"
        s7 = "Código de Vendedor"
        s8 = "Notas diversas. Faça clique com o botão direito para um menu de opções"
        s12 = "Documento anterior"
        s13 = "Documento seguinte"
        s14 = "Imprime o Documento"
        s15 = "Visualiza os items do Documento"
        ' Each tooltip text is attached to its control. Variables that are never assigned are
        ' never used.
        ToolTip1.SetToolTip(sDate, s1)
        ToolTip1.SetToolTip(sRef, s2)
        ToolTip1.SetToolTip(sMoeda, s3)
        ToolTip1.SetToolTip(sCambio, s4)
        ToolTip1.SetToolTip(sPrazo, s5)
        ToolTip1.SetToolTip(sMethod, s6)
        ToolTip1.SetToolTip(sVend, s7)
        ToolTip1.SetToolTip(sNotes, s8)
        ToolTip1.SetToolTip(btnPrev, s12)
        ToolTip1.SetToolTip(btnNext, s13)
        ToolTip1.SetToolTip(btnPrint, s14)
        ToolTip1.SetToolTip(btnItems, s15)
    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' The column keys must match the names of the grid's first band.
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 74
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 300
        Grid2.DisplayLayout.Bands(0).Columns("Quant").Width = 90
        Grid2.DisplayLayout.Bands(0).Columns("Valor").Width = 93
        Grid2.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Grid2.DisplayLayout.Bands(0).Columns("Valor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
    End Sub

    Private Sub btnCliObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCliObs.Click
        Call New NORVALIA_Ficha().ShowDialog()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The close prompt appears only for single-letter types in "FCD$GPT" whose status is "A".
        ' Cancelling or a failed xFecha jumps to SAIR0, which still closes the form.
        If InStr("FCD$GPT", mType) > 0 And mStatus = "A" Then
            If MsgBox("Fecha o Documento " & mNumber & "?", vbYesNo, mSystemName) <> vbYes Then GoTo SAIR0
            If xFecha(mNumber) <> True Then GoTo SAIR0
            ' The four leading characters of DTOS are compared as text, so only year strings
            ' greater than "2010" qualify. When that holds and the number begins with "ZZ",
            ' xPermNumber runs with mDocTp set to the type.
            If Mid(DTOS(mInvDt), 1, 4) > "2010" And Mid(mNumber, 1, 2) = "ZZ" Then
                mDocTp = mType
                xPermNumber()
            End If
        End If
SAIR0:
        Dispose()
    End Sub

    Private Sub Grid2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid2.Click
        Dim c As Integer = Grid2.Rows.Count
    End Sub

    Private Sub sLocal_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sLocal.ClickEvent
        Dim mCod As Object
        ' The entered code is appended to mCliCode to seek in PCFALT1.
        mCod = sLocal.EditText
        XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))
        sx_Seek(mCliCode & mCod)
        ' When no match is found the delivery fields keep their current text.
        If sx_Eof() = False Then
            sEntregaLocal.Text = sx_GetString("A_LOCAL")
            sEntregaAddr1.Text = sx_GetString("A_ADDR_1")
            sEntregaAddr2.Text = sx_GetString("A_ADDR_2")
            sEntregaCity.Text = sx_GetString("A_CITY")
            sEntregaPostal.Text = sx_GetString("A_POSTAL")
            sEntregaPtlNm.Text = sx_GetString("A_PTL_NM")
            sEntregaCountry.Text = sx_GetString("A_COUNTRY")
        End If
        sx_Close()
    End Sub

    Private Sub btnLocais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocais.Click
        Call New NORVALIA_Locais().ShowDialog()
    End Sub

End Class
