' Builds a stock-by-warehouse list for printing. Each product record gets its stock for one group
' of five warehouses (A to E or F to J), a chosen price and a family label, and is written to a
' temporary indexed table; rows whose product code starts with an excluded family code are then
' removed. btnPrint_Click runs the steps in order: xCriaTempFile recreates the empty table and
' index, xExtraiDados fills it and sets the shared mResult, and the report opens through CRPrint
' only when mResult is "1". The form field w_file holds the temporary table path for all three
' steps.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_PRO_Stocks_Armazem
    Dim w_file As String

    ''' <summary>
    ''' Sets the defaults: first price option, zero-stock products excluded, first warehouse group.
    ''' The exclusion list is a fixed comma list for one mContrib value, otherwise the first
    ''' mClassLen characters of mEcoProd.
    ''' </summary>
    Private Sub PCFMAP_PRO_Stocks_Armazem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sPrice.CheckedIndex = 0
        sExcluiZeros.Checked = True
        sArm.CheckedIndex = 0
        If mContrib = "502012595" Then
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ,EC"
        Else
            sExclude.Text = Mid(mEcoProd, 1, mClassLen)
        End If
        mMsg = "Este mapa imprime uma lista de stocks por Armazém." + vbCrLf + vbCrLf
        mMsg += "O operador pode valorizar a lista de stocks com base em qualquer do preços disponíveis na ficha  de Produto" + vbCrLf + vbCrLf
        mMsg += "Devido a limitações de espaço no papel, o operador tem de escolher os Armazéns A a E ou F a J" + vbCrLf + vbCrLf
        mMsg += "Para armazéns individuais, use antes a Lista de Stocks simples e indique o Armazém que pretende imprimir na Tab Formato"
        Label1.Text = mMsg
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor
        ' The same base name is used for the .DBF and the .CDX index, so each print replaces the
        ' previous extraction.
        w_file = mTempFolder + "T0000PR7"
        xCriaTempFile(w_file)
        xExtraiDados()
        If mResult = "1" Then
            mReport = mPath8 + "CR_PCFPRO7.rpt"

            ' These shared report fields are set before CRPrint opens, and the title comes from
            ' sMapName, which sArm_ValueChanged keeps in step with the warehouse group.
            mSelectedSort = ""
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = False
            mRepName = Trim(sMapName.Text)

            Cursor = Cursors.Default
            If File.Exists(mReport) = False Then
                MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Else
                Me.Hide()
                Dim rpt As New CRPrint
                Dim Crp = New CRPrint
                Crp.ShowDialog()
                Crp.Dispose()
                rpt.Dispose()
            End If
        Else
            ' Nothing to print: the buttons that the extraction turned off work again.
            Cursor = Cursors.Default
            btnPrint.Enabled = True
            btnReturn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any old table and index are deleted first, so the table always starts empty with this field
    ''' layout.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_fileX As Object
        Dim nf As Object
        Dim SizField As Integer

        File.Delete(w_file & ".DBF")
        w_fileX = w_file + ".CDX"
        File.Delete(w_fileX)
        SizField = 15
        nf = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, SizField)
        ' Campos do TMP
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 32, 0)
        sx_CreateField("FAM", "C", 40, 0)
        sx_CreateField("STOCK_TOT", "N", 10, 0)
        sx_CreateField("PRC", "N", 12, mDec)

        ' Each row has five fixed warehouse slots, each a one-letter code plus its stock, so one
        ' report layout serves both warehouse groups.
        sx_CreateField("ARM1", "C", 1, 0)
        sx_CreateField("STOCK1", "N", 10, 0)
        sx_CreateField("ARM2", "C", 1, 0)
        sx_CreateField("STOCK2", "N", 10, 0)
        sx_CreateField("ARM3", "C", 1, 0)
        sx_CreateField("STOCK3", "N", 10, 0)
        sx_CreateField("ARM4", "C", 1, 0)
        sx_CreateField("STOCK4", "N", 10, 0)
        sx_CreateField("ARM5", "C", 1, 0)
        sx_CreateField("STOCK5", "N", 10, 0)

        sx_CreateExec()
        sx_Close()
        ' The index is built on the reopened table. Its FAM+PRODUTO key orders the rows by family
        ' label, then by product code.
        nf = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        nf = sx_IndexTag(w_fileX, "TmpCdx1", "FAM+PRODUTO", 0)
        sx_Close()

    End Function

    Function xExtraiDados()

        Dim nf As Object
        Dim ncont As Object
        Dim ncont1 As Object
        Dim ClassLen As Object
        Dim fStk As Object
        Dim fFam As Object
        Dim fTmp As Object
        Dim mNome As Object
        Dim stk_tot As Object
        Dim stk_A As Object
        Dim stk_B As Object
        Dim stk_C As Object
        Dim stk_D As Object
        Dim stk_E As Object
        Dim stk_F As Object
        Dim stk_G As Object
        Dim stk_H As Object
        Dim stk_I As Object
        Dim stk_J As Object
        Dim mtit As Object
        Dim w_conta As Object
        Dim w_prc As Object
        Dim w_edi As Object
        Dim w_fam As Object

        ' ClassLen is the length of the first exclusion entry, e.g. "AL,BK,DV" gives InStr 3, so
        ' ClassLen is 2. Without a comma, the whole trimmed text is one code of at most 5
        ' characters.
        If InStr(sExclude.Text, ",") > 0 Then
            ClassLen = InStr(sExclude.Text, ",") - 1
        Else
            ClassLen = Len(Trim(sExclude.Text))
            If ClassLen > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        ' The buttons are disabled only after validation passes, so a rejected exclusion length
        ' leaves them usable.
        btnPrint.Enabled = False
        btnReturn.Enabled = False

        fStk = DranovikX.XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        fFam = DranovikX.XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        ' The sx_ calls act on the selected work area, so each table is selected before it is
        ' read, sought or written.
        fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(fStk)
        sx_GoTop()
        ncont = 0
        ncont1 = 0
        Dim fase As Object
        fase = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & fase
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        ' Bar units are blocks of 50 records, so with a maximum of 250 one phase covers 12,500
        ' products.
        UltraProgressBar1.Maximum = 250

        Do While sx_Eof() = 0
            ncont = ncont + 1
            ' At record 12,500, mtit reaches 250, so the counter restarts at 50, the bar drops to
            ' 0 and the phase label moves to the next number.
            If ncont Mod 50 = 0 Then
                mtit = CInt(ncont / 50)
                If mtit >= UltraProgressBar1.Maximum Then
                    ncont = 50
                    mtit = 0
                    fase += 1
                    lblFase.Text = "Fase " & fase
                    lblFase.Refresh()
                End If
                UltraProgressBar1.Value = mtit                  'incrementa a Bar
                UltraProgressBar1.Refresh()
            End If
            mProduct = sx_GetString("P_PRODUCT")
            mNome = sx_GetString("P_NAME")
            ' Each stock is the initial quantity plus the movement quantity. The total uses its
            ' own fields and is not the sum of the warehouses.
            stk_tot = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            stk_A = sx_GetDouble("P_INIT_A") + sx_GetDouble("P_QUAN_A")
            stk_B = sx_GetDouble("P_INIT_B") + sx_GetDouble("P_QUAN_B")
            stk_C = sx_GetDouble("P_INIT_C") + sx_GetDouble("P_QUAN_C")
            stk_D = sx_GetDouble("P_INIT_D") + sx_GetDouble("P_QUAN_D")
            stk_E = sx_GetDouble("P_INIT_E") + sx_GetDouble("P_QUAN_E")

            stk_F = sx_GetDouble("P_INIT_F") + sx_GetDouble("P_QUAN_F")
            stk_G = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_G")
            stk_H = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_H")
            stk_I = sx_GetDouble("P_INIT_I") + sx_GetDouble("P_QUAN_I")
            stk_J = sx_GetDouble("P_INIT_J") + sx_GetDouble("P_QUAN_J")

            ' The price option picks which product price field values the row, stored with mDec
            ' decimals.
            Select Case sPrice.CheckedIndex
                Case 0
                    w_prc = sx_GetDouble("P_EPMC")
                Case 1
                    w_prc = sx_GetDouble("P_VEN1E")
                Case 2
                    w_prc = sx_GetDouble("P_VEN2E")
                Case 3
                    w_prc = sx_GetDouble("P_VEN3E")
                Case 4
                    w_prc = sx_GetDouble("P_VEN4E")
                Case 5
                    w_prc = sx_GetDouble("P_VEN5E")
                Case 6
                    w_prc = sx_GetDouble("P_VEN6E")
            End Select

            ' The family label uses mClassLen, which can differ from the ClassLen taken from the
            ' exclusion text and used in the deletion pass.
            w_edi = Mid(mProduct, 1, mClassLen) 'extrai o código da família
            sx_Select(fFam)
            sx_Seek(w_edi)
            ' A missing family still gives a label, the bare code, so the row still sorts under
            ' its code.
            If sx_Eof() = 0 Then
                w_fam = Trim(w_edi) & " - " & sx_GetString("F_NAME")
            Else
                w_fam = w_edi
            End If


            ' The seek moved the family table, so the product table is selected again before it is
            ' tested and skipped.
            sx_Select(fStk)
            w_conta = True
            If sArm.CheckedIndex = 0 Then
                ' With zeros excluded, a product is kept only if at least one of the five
                ' warehouses in the chosen group has non-zero stock, negative stock included. The
                ' total stock is not checked here.
                If sExcluiZeros.Checked And stk_A = 0 And stk_B = 0 And stk_C = 0 And stk_D = 0 And stk_E = 0 Then
                    w_conta = False
                End If
            Else
                If sExcluiZeros.Checked And stk_F = 0 And stk_G = 0 And stk_H = 0 And stk_I = 0 And stk_J = 0 Then
                    w_conta = False
                End If
            End If

            If w_conta = True Then
                ncont1 = ncont1 + 1
                sx_Select(fTmp)
                sx_AppendBlank()
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("NOME", mNome)
                sx_PutString("FAM", w_fam)
                sx_PutDouble("STOCK_TOT", stk_tot)
                sx_PutDouble("PRC", w_prc)
                ' The warehouse letters are written as constants, so the report shows which group
                ' each slot holds.
                If sArm.CheckedIndex = 0 Then
                    sx_PutString("ARM1", "A")
                    sx_PutDouble("STOCK1", stk_A)
                    sx_PutString("ARM2", "B")
                    sx_PutDouble("STOCK2", stk_B)
                    sx_PutString("ARM3", "C")
                    sx_PutDouble("STOCK3", stk_C)
                    sx_PutString("ARM4", "D")
                    sx_PutDouble("STOCK4", stk_D)
                    sx_PutString("ARM5", "E")
                    sx_PutDouble("STOCK5", stk_E)
                Else
                    sx_PutString("ARM1", "F")
                    sx_PutDouble("STOCK1", stk_F)
                    sx_PutString("ARM2", "G")
                    sx_PutDouble("STOCK2", stk_G)
                    sx_PutString("ARM3", "H")
                    sx_PutDouble("STOCK3", stk_H)
                    sx_PutString("ARM4", "I")
                    sx_PutDouble("STOCK4", stk_I)
                    sx_PutString("ARM5", "J")
                    sx_PutDouble("STOCK5", stk_J)
                End If
                sx_Commit()
            End If
            ' The product table is selected again after a write to the temporary table, so the
            ' skip always advances the product loop.
            sx_Select(fStk)                     'posiciona no artigo
            sx_Skip(1)
        Loop
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        'elimina familias que não pretende imprimir
        If Trim(sExclude.Text) <> "" Then
            Dim Tmp_Exclude As String
            Tmp_Exclude = Trim(sExclude.Text)
            fTmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            sx_SetDeleted(-1)
            sx_GoTop()
            Do While sx_Eof() = 0
                ' The code prefix is searched anywhere in the whole exclusion text, e.g. ClassLen
                ' 2 and product "BK0012" give "BK", found in "AL,BK,DV", so the row is deleted.
                w_edi = Mid(sx_GetString("PRODUTO"), 1, ClassLen) 'extrai o código da família
                If InStr(Tmp_Exclude, w_edi) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            ' Packing removes the deleted rows, and the count is then read again, so it reflects
            ' the rows left after exclusion.
            sx_Pack()
            ncont1 = sx_RecCount()
            sx_Close()
        End If

        ' mResult tells btnPrint_Click whether there are rows to print. The count message below
        ' shows even when it is zero.
        If ncont1 = 0 Then
            mResult = "0"
        Else
            mResult = "1"
        End If

        MsgBox("Extraiu " & Str(ncont1) & " registos", MsgBoxStyle.Information)

    End Function

    ''' <summary>
    ''' Keeps the report title in step with the warehouse group that the extraction will use.
    ''' </summary>
    Private Sub sArm_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sArm.ValueChanged
        If sArm.CheckedIndex = 0 Then
            sMapName.Text = "Lista de Stocks Armazéns A a E"
        Else
            sMapName.Text = "Lista de Stocks Armazéns F a J"
        End If
    End Sub
End Class
