' Drives the supplier order header form: tooltips, locking of the fields, moving between orders
' and the print panel. The Next and Previous buttons reopen the order table and move one record
' from the position kept in Dranovik1.mPointer1. They store the new position, supplier code and
' order number back there, then refresh through Dranovik1.xCalcEncFor and xLoadData. Printing
' takes two steps: btnPrint shows NicePanel5, then btnOK marks the current order's lines, picks a
' report layout and opens CRPrint once the user confirms.
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Partial Public Class PCFF22_EncHdr_Mod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Attaches help texts to the header fields; sContact is given an empty text, so it shows no
    ''' tooltip.
    ''' </summary>
    Public Function xSetTooltips()
        Dim cMsg6 As Object = "O nome do Fornecedor"
        Dim cMsg7 As Object = "Data da Encomenda"
        Dim cMsg8 As Object = "Data prevista de entrega para a totalidade da encomenda." & Chr(13) _
                            & Chr(10) & "A cada item da encomenda poderá ser atribuida uma data de" & Chr(13) _
                            & Chr(10) & "entrega, diferente desta data."
        Dim cMsg9 As Object = "A n/referência"
        Dim cMsg12 As Object = "EUR, USD, etc."
        Dim cMsg13 As Object = "Para moedas diferentes de EUR entrar aqui o câmbio em relação ao EUR"
        Dim cMsg15 As Object = "Prazo de Pagamento"
        Dim cMsg16 As Object = "Modo de Pagamento (Cheque, Letra, etc.)"
        ToolTip1.SetToolTip(sCompany, cMsg6)
        ToolTip1.SetToolTip(sContact, "")
        ToolTip1.SetToolTip(sDate, cMsg7)
        ToolTip1.SetToolTip(sPrevista, cMsg8)
        ToolTip1.SetToolTip(sObs1, cMsg9)
        ToolTip1.SetToolTip(sMoeda, cMsg12)
        ToolTip1.SetToolTip(sCambio, cMsg13)
        ToolTip1.SetToolTip(sPrazoPag, cMsg15)
        ToolTip1.SetToolTip(sMethod, cMsg16)
    End Function
    Private Sub sPrazoEnt_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sPrazoEnt.Change
        Dim Pedido As Double
        ' Val reads only the leading number of the text, so "30 dias" adds 30 days, and text
        ' without a number adds 0, giving sDate's own date.
        Pedido = Val(sPrazoEnt.Text)
        ' If sDate does not hold a valid date, the lead time is not applied.
        If Not IsDate(sDate.Text) Then Exit Sub
        Dim Data As Date = sDate.Text
        sPrevista.Text = DateAdd(DateInterval.Day, Pedido, Data)
        sPrevista.Refresh()
    End Sub


    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Each click reopens the order header table in shared mode and repositions from the stored
        ' record number, so mPointer1 must hold the record last loaded.
        DranovikX.XUSE(Dranovik1.fPCFENC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENC1"))
        sx_Go(CInt(Dranovik1.mPointer1))
        ' This moves one record forward in PCFENC1 order; at end of file the table is closed and
        ' the stored position is left unchanged.
        sx_Skip(1)
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The position and key fields are read before sx_Close, while the table is still the open
        ' work area.
        Dranovik1.mPointer1 = sx_RecNo
        Dranovik1.mForCode = sx_GetString("E_SUPPLIER")
        Dim mForName As String
        mForName = sx_GetString("E_NAME")
        Dranovik1.mNumber = Trim(sx_GetString("E_NUMBER"))
        sx_Close()
        Dranovik1.xCalcEncFor(Dranovik1.mNumber)

        xLoadData()

    End Sub

    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        DranovikX.XUSE(Dranovik1.fPCFENC, "SHARE")
        sx_SetOrder(sx_TagArea("PCFENC1"))
        sx_Go(CInt(Dranovik1.mPointer1))
        ' Mirrors btnNext one record back; at the start of the file the stored position is kept.
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dranovik1.mPointer1 = sx_RecNo
        Dranovik1.mForCode = sx_GetString("E_SUPPLIER")
        Dim mForName As String
        mForName = sx_GetString("E_NAME")
        Dranovik1.mNumber = Trim(sx_GetString("E_NUMBER"))
        sx_Close()
        Dranovik1.xCalcEncFor(Dranovik1.mNumber)

        xLoadData()

    End Sub

    ''' <summary>
    ''' Disables the editable header fields; xUnProtect re-enables all of them except sPrevista,
    ''' which stays disabled and is set only by sPrazoEnt_Change.
    ''' </summary>
    Public Function xProtect()

        sContact.Enabled = False
        sDate.Enabled = False
        sMethod.Enabled = False
        sClass.Enabled = False
        sPrazoPag.Enabled = False
        sPrazoEnt.Enabled = False
        sPrevista.Enabled = False
        sObs1.Enabled = False
        sMoeda.Enabled = False
        sCambio.Enabled = False
        sRound.Enabled = False
        sEntregaAddr1.Enabled = False
        sEntregaAddr2.Enabled = False
        sEntregaAddr3.Enabled = False
        sEntregaAddr4.Enabled = False
        sTransp.Enabled = False
        sSeguro.Enabled = False
        sEmbala.Enabled = False

    End Function

    Public Function xUnProtect()

        sContact.Enabled = True
        sDate.Enabled = True
        sMethod.Enabled = True
        sClass.Enabled = True
        sPrazoPag.Enabled = True
        sPrazoEnt.Enabled = True
        sObs1.Enabled = True
        sMoeda.Enabled = True
        sCambio.Enabled = True
        sRound.Enabled = True
        sEntregaAddr1.Enabled = True
        sEntregaAddr2.Enabled = True
        sEntregaAddr3.Enabled = True
        sEntregaAddr4.Enabled = True
        sTransp.Enabled = True
        sSeguro.Enabled = True
        sEmbala.Enabled = True

    End Function

    Private Sub btnEdita_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdita.Click

        xUnProtect()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' This only opens the print options panel; the marking and printing happen in btnOK_Click.
        NicePanel5.Visible = True
    End Sub

    ' Itens: the order's lines (PCFF23), as the lines' Cabeçalho button comes here.
    Private Sub btnItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItems.Click
        ' The header form is hidden rather than closed, so it keeps its state while PCFF23 runs
        ' modally.
        Me.Hide()
        Dim F23 As New PCFF23_ListItems
        F23.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel5.Visible = False
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        NicePanel5.Visible = False
        Dranovik2.xCriaEncForHeader()
        DranovikX.XUSE(Dranovik1.fPCFEIT, "RW")
        sx_SetOrder(sx_TagArea("PCFEIT5"))
        ' With deleted records hidden, the seek and loop reach only live order lines.
        sx_SetDeleted(True)
        sx_Seek(Dranovik1.mNumber)
        ' Relies on PCFEIT5 keeping one order's lines together: it starts at the first match for
        ' mNumber and stops at the first record whose trimmed I_NUMBER differs, or at end of file.
        Do While (sx_Eof() = 0) And (Trim(sx_GetString("I_NUMBER")) = Dranovik1.mNumber)
            sx_Rlock(sx_RecNo)
            ' Each line gets "F" when cbRefFor is checked, else "I"; this happens before the
            ' confirmation, so cancelling keeps the marks.
            If cbRefFor.Checked Then
                sx_PutString("I_MAP", "F")
            Else
                sx_PutString("I_MAP", "I")
            End If

            sx_Skip(1)
        Loop
        sx_Close()
        ' If no format button is checked, mReport and mRepName keep their earlier values.
        If rbFormat1.Checked = True Then
            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFF70.rpt"
            Dranovik1.mRepName = "ENCª A FORNECEDOR"
        ElseIf rbFormat2.Checked = True Then
            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFF70_Spa.rpt"
            Dranovik1.mRepName = "PEDIDO A PROVEEDOR"
        ElseIf rbFormat3.Checked = True Then
            Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFF70_Eng.rpt"
            Dranovik1.mRepName = "SUPPLIER ORDER:"
        End If
        Dranovik1.mPrtFilter = ""
        ' For order number 123 this builds {PCFEIT.I_NUMBER}='123', limiting SubReport1 to that
        ' order's lines.
        Dranovik1.mSubFilter = "{PCFEIT.I_NUMBER}" & "=" & "'" & Dranovik1.mNumber & "'"
        Dranovik1.mSubRep = "SubReport1"
        Dranovik1.mChangeSeq = False
        Dranovik1.rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, "Dranovik")
        If Dranovik1.rc = MsgBoxResult.Ok Then
            Dim CRPrint As New CRPrint
            CRPrint.ShowDialog()
            CRPrint.Dispose()
        End If
        NicePanel5.Visible = False
    End Sub

End Class
