' Load shows the header from PCFENT and the document's type "1" lines from PCFMOV in a read-only
' grid. On a Yes confirmation, btnOK removes the lines, then the header, then the payables
' entries, and finally recalculates each supplier order it touched. Each file area is opened, used
' and closed within one step, so no area stays open between steps. Cancel and Escape close the
' form without changing anything.
Imports Apollo.ApolloAPI

' Deletes the purchase document at mPointer1 (PCFENT; mForCode, mNumber, mDocTp, mConta set by
' PCF280_Lista): its lines (PCFMOV type "1") with their stock and the quantities received on the
' supplier orders they came from, the document, and its item in accounts payable (PCFPAY).
Public Class PCF225_Delete
    ''' <summary>
    ''' Every column holds preformatted text. The table is filled once, on Load.
    ''' </summary>
    Dim dataTable2 As New DataTable("Items")

    Private Sub PCF225_Delete_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each c As String In New String() {"Linha", "Produto", "Nome", "Quant", "Valor"}
            dataTable2.Columns.Add(c)
        Next
        XUSE(fPCFENT, "SHARE")
        sx_Go(mPointer1)
        sNumber.Text = Trim(sx_GetString("F_NUMBER")) & " (" & sx_GetString("F_TYPE") & ")"
        sForn.Text = Trim(sx_GetString("F_CLIENT")) & " - " & Trim(sx_GetString("F_NAME"))
        sDate.Text = Format(xx_GetDateString("F_INV_DT"), "dd/MM/yyyy")
        sTot.Text = Format(sx_GetDouble("F_TOTLIQ"), "###,###,##0.00")
        sx_Close()

        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        ' The seek key joins type "1", supplier code, document number and document type. The loop
        ' takes matching records in PCFMOV1 order and stops at the first record that differs.
        sx_Seek("1" & mForCode & mNumber & mDocTp)
        Do While sx_Eof() = 0 And sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = mNumber And sx_GetString("A_DOC_TP") = mDocTp
            Dim r As DataRow = dataTable2.NewRow()
            r("Linha") = sx_GetString("A_LINHA")
            r("Produto") = sx_GetString("A_PRODUCT")
            r("Nome") = sx_GetString("A_DESC_1")
            r("Quant") = Format(sx_GetDouble("A_QUANT"), "###,###,##0")
            ' Valor is the quantity times the unit price. For example, 3 × 12.50 shows 37.50.
            r("Valor") = Format(sx_GetDouble("A_QUANT") * sx_GetDouble("A_UNIT"), "###,###,##0.00")
            dataTable2.Rows.Add(r)
            sx_Skip(1)
        Loop
        sx_Close()
        Grid2.DataSource = dataTable2
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub PCF225_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If MsgBox("Elimina o documento " & sNumber.Text & "?", MsgBoxStyle.YesNo, mSystemName) <> MsgBoxResult.Yes Then Exit Sub
        Dim zEncs As New List(Of String)

        ' The lines' record numbers are taken first; each line is then deleted, taken out of stock
        ' and out of the supplier order line it was received on.
        Dim zRecs As New List(Of Integer)
        ' The lines are walked in a separate read pass, so no record is deleted while the index is
        ' being walked.
        XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV1"))
        sx_Seek("1" & mForCode & mNumber & mDocTp)
        Do While sx_Eof() = 0 And sx_GetString("A_TYPE") = "1" And sx_GetString("A_CLIENT") = mForCode And sx_GetString("A_NUMBER") = mNumber And sx_GetString("A_DOC_TP") = mDocTp
            zRecs.Add(sx_RecNo())
            sx_Skip(1)
        Loop
        sx_Close()
        For Each zRec As Integer In zRecs
            XUSE(fPCFMOV, "RW")
            sx_Go(zRec)
            ' Every field the later steps need is read here, before the record is deleted and the
            ' area closed.
            Dim oProd = Trim(sx_GetString("A_PRODUCT"))
            Dim oLoc = sx_GetString("A_LOC")
            Dim oQuant As Double = sx_GetDouble("A_QUANT")
            Dim oDate = xx_GetDateString("A_DATE")
            Dim oEncNum As String = sx_GetString("A_ENCNUM")
            Dim oEncLin As String = sx_GetString("A_ENCLIN")
            sx_Rlock(zRec)
            sx_Delete()
            sx_Commit()
            sx_Close()
            ' The stock type code is "3" for documents of type "C" and "0" for all other types.
            xUpdatePro("Del", oProd, IIf(mDocTp = "C", "3", "0"), oQuant, oLoc, oDate, 0, "") ' as the line's purchase moved it
            If Trim(oEncNum) <> "" Then
                XUSE(fPCFEIT, "RW")
                sx_SetOrder(sx_TagArea("PCFEIT5"))
                sx_Seek(oEncNum & oEncLin & oProd)
                ' If the order line is not found, it is left unchanged, but its order is still
                ' recalculated at the end.
                If sx_Eof() = 0 Then
                    sx_Rlock(sx_RecNo())
                    sx_PutDouble("I_ENTREGUE", sx_GetDouble("I_ENTREGUE") - oQuant)
                    ' For example, ordered 10, delivered 10 and a deleted line of 4 leave 6
                    ' delivered. Since 6 is below 10, the status becomes "A".
                    If sx_GetDouble("I_ENTREGUE") >= sx_GetDouble("I_QUANT") Then sx_PutString("I_STATUS", "C") Else sx_PutString("I_STATUS", "A")
                    sx_Commit()
                End If
                sx_Close()
                ' Each order is listed only once, so it is recalculated only once.
                If Not zEncs.Contains(oEncNum) Then zEncs.Add(oEncNum)
            End If
        Next

        XUSE(fPCFENT, "RW")
        sx_Go(mPointer1)
        sx_Rlock(mPointer1)
        sx_Delete()
        sx_Commit()
        sx_Close()

        XUSE(fPCFPAY, "RW")
        sx_SetOrder(sx_TagArea("PCFPAY4"))
        ' Every consecutive payables record with this document number and supplier code is
        ' deleted, stepping to the next one after each delete.
        sx_Seek(mNumber & mForCode)
        Do While sx_Eof() = 0 And sx_GetString("P_DOCUM") = mNumber And sx_GetString("P_ACCOUNT") = mForCode
            sx_Rlock(sx_RecNo())
            sx_Delete()
            sx_Commit()
            sx_Skip(1)
        Loop
        sx_Close()

        ' The orders are recalculated only after all deletions, so their totals reflect every
        ' removed line.
        For Each zEnc As String In zEncs
            xCalcEncFor(zEnc)
        Next
        MsgBox("Documento eliminado!", MsgBoxStyle.Information, mSystemName)
        Me.Dispose()
    End Sub
End Class
