' Lets the user print a report of products whose stock is below a threshold, either the reorder
' point or the stock minimum, limited to all families, a range of families or a list of families.
' On load, both family pickers are filled from the family table. Printing first rebuilds an empty
' indexed temporary DBF. It then scans every product and appends the ones that pass the filters,
' along with their open customer and supplier order quantities. If extraction sets mResult to "1",
' the report globals are set and the print dialog is opened.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_PRO_Minimos
    Dim w_file As String

    Private Sub PCFMAP_PRO_Minimos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each family record adds one row to both pickers, so row i holds the same code and name
        ' in sFamFrom and sFamTo.
        XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        sx_GoTop()
        Dim i As Object = 0
        Do While (sx_Eof() = 0)
            sFamFrom.AddRow()
            sFamFrom.ItemText(i, 0) = sx_GetString("F_CODE")
            sFamFrom.ItemText(i, 1) = sx_GetString("F_NAME")
            sFamTo.AddRow()
            sFamTo.ItemText(i, 0) = sx_GetString("F_CODE")
            sFamTo.ItemText(i, 1) = sx_GetString("F_NAME")
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()
        ' sMapType 1 and sValor checked make the default report compare stock with P_STK_MIN and
        ' skip products whose minimum is zero.
        sMapType.CheckedIndex = 1
        sSelType.CheckedIndex = 0
        sValor.Checked = True
        sMapName.Text = "Lista de Stocks Minímos"
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' The field is passed to both helpers. xCriaTempFile gets the base name, and xExtraiDados
        ' reopens the same file by that name.
        w_file = mTempFolder & "T0000PR3"
        'Ficheiro de saida
        xCriaTempFile(w_file)
        'Extracao de dados
        xExtraiDados()
        ' xExtraiDados sets mResult to "0" after a validation message and to "1" after a full
        ' scan. Only "1" leads to printing.
        If mResult <> "1" Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        'Codigo para impressao do mapa
        mReport = mPath8 & "CR_PCFPRO3.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = "FAM"
        mRepName = Trim(sMapName.Text)
        Me.Cursor = Cursors.Default
        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", vbCritical)
            Exit Sub
        End If
        Me.Hide()
        Dim oPrint As New CRPrint
        oPrint.ShowDialog()
        oPrint.Dispose()
    End Sub

    Function xCriaTempFile(ByRef w_file As String)
        Dim xtmp1, xTagName As Object
        Dim xLen As Integer
        ' Eliminar ficheiro anterior
        File.Delete(w_file & ".DBF")
        xTagName = w_file & ".CDX"
        File.Delete(xTagName)
        xLen = 8
        xtmp1 = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, xLen)
        ' Definir a estrutura do ficheiro temporário
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAM", "C", 5, 0)
        sx_CreateField("STOCK", "N", 10, 0)
        sx_CreateField("MINIMO", "N", 12, 0)
        sx_CreateField("PONTOENC", "N", 12, 0)
        sx_CreateField("ENCCLI", "N", 12, 0)
        sx_CreateField("ENCFOR", "N", 12, 0)
        sx_CreateExec()
        sx_Close()
        ' The new table is closed and reopened exclusively to build tag TmpCdx1 on FAM+PRODUTO.
        ' Rows written later are then ordered by family and product.
        xtmp1 = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        xtmp1 = sx_IndexTag(xTagName, "TmpCdx1", "FAM+PRODUTO", 0, 0, "")
        sx_Close()
        Return True
    End Function

    Function xExtraiDados()
        ' Validar dados
        Dim mLen, xTmp1, xTmp2, xTmp3, xTmp4, xTmp5, xTmp6, xTmp7, xTmp8, xTmp9, xTmp10, xTmp11, xTmp12, xTmp13, mGravar As Object
        ' mLen is the number of leading characters of the product code that act as its family.
        ' Mode 0 uses mClassLen.
        If sSelType.CheckedIndex = 0 Then
            mLen = mClassLen
        ElseIf sSelType.CheckedIndex = 1 Then ' Desde / Até
            If (Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "") Then
                MsgBox("Tem de entrar familia desde / até", vbExclamation)
                mResult = "0"
                Return True
            End If
            ' Range mode compares prefixes as strings. With From "01" and To "03", product "02123"
            ' gives prefix "02" and is kept.
            If Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / até têm de ter o mesmo comprimento", vbExclamation)
                mResult = "0"
                Return True
            End If
            If Trim(sFamFrom.EditText) > Trim(sFamTo.EditText) Then
                MsgBox("Familia desde não pode ser menor que Familia até", vbExclamation)
                mResult = "0"
                Return True
            End If
            mLen = Len(Trim(sFamFrom.EditText))
        ElseIf sSelType.CheckedIndex = 2 Then
            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", vbExclamation)
                mResult = "0"
                Return True
            End If
            ' In list mode, the first entry sets the prefix length. For "01,02" the comma is at
            ' position 3, so mLen is 2.
            If InStr(sFam.Text, ",") > 0 Then
                mLen = InStr(sFam.Text, ",") - 1
            Else
                mLen = Len(Trim(sFam.Text))
                'Grupo de Familias
                If mLen > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", vbExclamation)
                    mResult = "0"
                    Return True
                End If
            End If
        End If
        btnPrint.Enabled = False
        btnReturn.Enabled = False
        xTmp1 = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        xTmp2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        xTmp3 = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL8"))
        xTmp4 = XUSE(fPCFEIT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEIT8"))
        sx_Select(xTmp1)
        sx_GoTop()
        xTmp5 = 0
        xTmp6 = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & xTmp6
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        ' The bar advances once every 50 products. When count/50 reaches 250, that is after 12,500
        ' products, the phase number goes up, the bar restarts at 0 and the counter goes back to
        ' 50.
        Do While sx_Eof() = 0
            xTmp5 = xTmp5 + 1
            If xTmp5 Mod 50 = 0 Then
                xTmp7 = CInt(xTmp5 / 50)
                If xTmp7 >= UltraProgressBar1.Maximum Then
                    xTmp5 = 50
                    xTmp7 = 0
                    xTmp6 = xTmp6 + 1
                    lblFase.Text = "Fase " & xTmp6
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = xTmp7
                UltraProgressBar1.Refresh()
            End If
            mProduct = sx_GetString("P_PRODUCT")
            xTmp7 = sx_GetString("P_NAME")
            ' Stock is the initial stock plus the stock quantity. The test below needs it strictly
            ' under the threshold: stock 3 against minimum 5 is kept, stock 5 is not.
            xTmp8 = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            xTmp9 = sx_GetDouble("P_ORDER")
            xTmp10 = sx_GetDouble("P_STK_MIN")
            xTmp11 = Mid(mProduct, 1, mLen)
            mGravar = True
            If sSelType.CheckedIndex = 1 Then
                If xTmp11 < Trim(sFamFrom.EditText) Or xTmp11 > Trim(sFamTo.EditText) Then
                    mGravar = False
                End If
            ElseIf sSelType.CheckedIndex = 2 Then
                ' A prefix is accepted if it appears anywhere in the list text, not only as a
                ' whole comma-separated entry.
                If InStr(Trim(sFam.Text), xTmp11) = 0 Then
                    mGravar = False
                End If
            End If
            ' Map type 0 uses P_ORDER, which is stored as PONTOENC. Type 1 uses P_STK_MIN. With
            ' sValor checked, a threshold of zero excludes the product.
            If sMapType.CheckedIndex = 0 Then
                If sValor.Checked = True And xTmp9 = 0 Then
                    mGravar = False
                End If
            ElseIf sMapType.CheckedIndex = 1 Then
                If sValor.Checked = True And xTmp10 = 0 Then
                    mGravar = False
                End If
            End If
            If sMapType.CheckedIndex = 0 Then
                If xTmp8 >= xTmp9 Then
                    mGravar = False
                End If
            ElseIf sMapType.CheckedIndex = 1 Then
                If xTmp8 >= xTmp10 Then
                    mGravar = False
                End If
            End If
            If mGravar = True Then
                xTmp12 = 0
                sx_Select(xTmp3)
                ' The seek key is "A" plus the product code. The loop adds up I_QUANT minus
                ' I_ENTREGUE, so a line of 10 with 4 delivered adds 6. It stops at the first
                ' record with another status or product, or at end of file.
                sx_Seek("A" & mProduct)
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct And sx_Eof() = 0
                    xTmp12 = xTmp12 + sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                    sx_Skip(1)
                Loop
                xTmp13 = 0
                sx_Select(xTmp4)
                sx_Seek("A" & mProduct)
                Do While sx_GetString("I_STATUS") = "A" And sx_GetString("I_PRODUCT") = mProduct And sx_Eof() = 0
                    xTmp13 = xTmp13 + sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                    sx_Skip(1)
                Loop
                sx_Select(xTmp2)
                sx_AppendBlank()
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("NOME", xTmp7)
                sx_PutString("FAM", xTmp11)
                sx_PutDouble("STOCK", xTmp8)
                sx_PutDouble("MINIMO", xTmp10)
                sx_PutDouble("PONTOENC", xTmp9)
                sx_PutDouble("ENCCLI", xTmp12)
                sx_PutDouble("ENCFOR", xTmp13)
            End If
            ' The seeks moved other work areas, so the product area must be selected again before
            ' skipping. Otherwise the loop would advance the wrong table.
            sx_Select(xTmp1)
            sx_Skip(1)
        Loop
        ' Closing every area, the temp table included, leaves the file complete on disk for the
        ' report that reads it next.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        mResult = "1"
        Return True
    End Function

    Private Sub sSelType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sSelType.ValueChanged
        ' Mode 0 locks all family inputs, mode 1 enables only the range pickers, and mode 2 makes
        ' only the list box editable.
        If sSelType.CheckedIndex = 0 Then
            sFamFrom.Enabled = False
            sFamTo.Enabled = False
            sFam.ReadOnly = True
        ElseIf sSelType.CheckedIndex = 1 Then
            sFamFrom.Enabled = True
            sFamTo.Enabled = True
            sFam.ReadOnly = True
        ElseIf sSelType.CheckedIndex = 2 Then
            sFamFrom.Enabled = False
            sFamTo.Enabled = False
            sFam.ReadOnly = False
        End If
    End Sub
End Class
