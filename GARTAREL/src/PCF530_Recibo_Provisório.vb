Imports Apollo.ApolloAPI

''' <summary>
''' Provisional receipt for a client invoice still in the receivables (F_STATUS "B" or "C"): printed
''' through xPrintRec with an invoice origin (xExtraiRecibo2, reports CR_PCFRC1 two a page or CR_PCFRC2
''' one a page), as PCF129 prints its series of provisional receipts.
''' </summary>
Public Class PCF530_Recibo_Provisório

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim wNum As String = Mid(Trim(sNumber.Text) & Space(8), 1, 8)
        If Trim(wNum) = "" Then
            MsgBox("Por favor, entre o número da Fatura", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT1"))
        sx_Seek(wNum)
        Dim wFound As Boolean = sx_Found()
        Dim wStatus As String = IIf(wFound, sx_GetString("F_STATUS"), "")
        Dim wType As String = IIf(wFound, sx_GetString("F_TYPE"), "")
        sx_Close()
        If Not wFound Or (wType <> "F" And wType <> "D") Then
            MsgBox("Fatura não existe", MsgBoxStyle.Exclamation)
            Exit Sub
        ElseIf wStatus <> "B" And wStatus <> "C" Then
            MsgBox("Documento não está em Contas a Receber", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        xPrintRec(wNum, IIf(rbFormat1.Checked, "1", "2"), sCopias.Value, "Fat")
    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
