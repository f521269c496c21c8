Imports Apollo.ApolloAPI

''' <summary>
''' New invoice from a delivery note (Guia de Remessa, PCFFCT type G) or a client order (PCFECL): checks
''' the source, creates the invoice header for the source's client through pcf110 (as PCF111 does), then
''' copies the source's lines into it through PCF128_Copia_Itens and recomputes the document totals.
''' </summary>
Public Class PCF130_Novo_a_Partir_de

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim wNum As String = Mid(Trim(sFromNum.Text) & Space(8), 1, 8)
        Dim wFound As Boolean = False
        If Trim(wNum) = "" Then
            MsgBox("Por favor, entre o número de documento", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If rbGR.Checked Then
            XUSE(fPCFFCT, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFCT1"))
            sx_Seek(wNum)
            If sx_Found() And sx_GetString("F_TYPE") = "G" Then
                wFound = True
                mCliCode = sx_GetString("F_CLIENT")
                mCliName = sx_GetString("F_NAME")
            End If
        Else
            XUSE(fPCFECL, "SHARE")
            sx_SetOrder(sx_TagArea("PCFECL1"))
            sx_Seek(wNum)
            If sx_Found() Then
                wFound = True
                mCliCode = sx_GetString("E_CLIENT")
                mCliName = sx_GetString("E_NAME")
            End If
        End If
        sx_Close()
        If Not wFound Then
            MsgBox(IIf(rbGR.Checked, "Guia de Remessa não existe", "Encomenda não existe"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The header: pcf110 saves it (mPointer1 = its record) and opens the lines screen.
        mDocTp = "F" : mStockTp = "S" : mFunction = "AddInv"
        mPointer1 = 0
        Dim wHdr As New pcf110
        wHdr.ShowDialog()
        If mPointer1 = 0 Then Exit Sub

        ' The lines: PCF128 copies from the source named here into the document at mPointer1.
        mFunction = IIf(rbGR.Checked, "GR", "Enc")
        Dim wCopy As New PCF128_Copia_Itens
        wCopy.sFromNum.Text = wNum
        wCopy.ShowDialog()
        xCalcDocCli(mNumber)
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

End Class
