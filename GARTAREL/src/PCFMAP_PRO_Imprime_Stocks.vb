' Builds a temporary dBase table of products from the product file and then opens a report over
' it, based on the options chosen on the form. The Load handler fills the family pickers and the
' generic-reference list. If the table of generic references has no entries yet, it first builds
' them from the products. The print button picks one of three extractors (detail, per-family
' summary, or random sample). Each extractor needs its matching create routine to run first, on
' the path held in w_file. The extractor leaves its outcome in Dranovik1.mResult, and that value
' decides whether the report viewer is shown.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_PRO_Imprime_Stocks
    ''' <summary>
    ''' Path of the temporary table without its extension. btnPrint_Click sets it, and the create
    ''' routine and the extractor both use it, so it must be set before either of them runs.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Prepares the form in three steps: it loads the family lists, sets the default options, and
    ''' makes sure generic references exist before it lists them.
    ''' </summary>
    Private Sub PCFMAP_PRO_Imprime_Stocks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w_ind As Object
        Dim w_empty As Object

        ' Walks PCFFAM in PCFFAM1 order and adds each family to both the "from" and "to" pickers.
        ' Column 0 holds the code and column 1 the name. Row index w_ind is the same in both
        ' pickers.
        DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8
        sx_GoTop()
        w_ind = 0
        Do While sx_Eof() = 0
            sFamFrom.AddRow()
            sFamFrom.ItemText(w_ind, 0) = sx_GetString("F_CODE")
            sFamFrom.ItemText(w_ind, 1) = sx_GetString("F_NAME")
            sFamTo.AddRow()
            sFamTo.ItemText(w_ind, 0) = sx_GetString("F_CODE")
            sFamTo.ItemText(w_ind, 1) = sx_GetString("F_NAME")
            w_ind = w_ind + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Only when mContrib equals this one value is the exclusion box prefilled with a
        ' comma-separated list of two-letter prefixes. In every other case it starts empty.
        If Dranovik1.mContrib = "502012595" Then
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ,EC"
        End If

        ' Defaults: map type 1 (non-zero stock only), all families, price tier 0, and total stock
        ' across warehouses.
        sMapType.CheckedIndex = 1
        sSelType.CheckedIndex = 0
        sPrice.CheckedIndex = 0
        sArm.CheckedIndex = 0


        ' Seeks the first PCFTAB row for table "X". An end-of-file result means no generic
        ' references exist yet, so they are built before the list below is filled.
        DranovikX.XUSE(Dranovik1.fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sx_Seek("X")
        If sx_Eof() = -1 Then
            w_empty = True
        Else
            w_empty = False
        End If
        sx_Close()
        If w_empty = True Then
            xLoadRefGenericas()
        End If

        ' Reopens PCFTAB so the rows just written by xLoadRefGenericas are included, then adds
        ' each generic-reference code to the sGen dropdown.
        DranovikX.XUSE(Dranovik1.fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sx_Seek("X")
        ' The loop ends at the first row whose T_TABELA is not "X". It therefore reads only the X
        ' rows that follow the seek position one after another.
        Do While sx_GetString("T_TABELA") = "X" And sx_Eof() = 0
            Dim w_code As Object = sx_GetString("T_CODE")

            sGen.AddItem(w_code)

            sx_Skip(1)
        Loop
        sx_Close()
    End Sub
    ''' <summary>
    ''' Sends the extraction to the right routine, then picks the report file and sort key from the
    ''' map type and the summary flag. The report only opens if the extraction set mResult to "1".
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor


        ' Map type 6 builds a random sample. It ignores the summary checkbox and reuses the
        ' 11-field detail layout.
        If sMapType.CheckedIndex = 6 Then
            w_file = Dranovik1.mTempFolder & "T0000PR2"
            xCriaTempFile(w_file)
            xExtraiDadosRandom()

        Else

            ' The summary writes a separate 7-field table, T0000PR6, which matches CR_PCFPRO6 and
            ' its FAM_COD sort.
            If sSumario.Checked = False Then
                w_file = Dranovik1.mTempFolder & "T0000PR2"
                xCriaTempFile(w_file)
                xExtraiDados()
            Else
                w_file = Dranovik1.mTempFolder & "T0000PR6"
                xCriaTempFileSum(w_file)
                xExtraiDadosSum()
            End If
        End If


        ' When the result is "1", the report settings are stored on Dranovik1 before CRPrint
        ' opens. Only the detail report (CR_PCFPRO2) sets mChangeSeq to True, and the summary
        ' report sorts by FAM_COD instead of FAM.
        If Dranovik1.mResult = "1" Then
            Dranovik1.mChangeSeq = False
            If sMapType.CheckedIndex = 5 Then
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFPRO8.rpt"
                Dranovik1.mSelectedSort = "FAM"
            ElseIf sMapType.CheckedIndex = 6 Then
                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFPRO9.rpt"
                Dranovik1.mSelectedSort = "FAM"
                ' Map type 6 overwrites the title typed by the user with a fixed one.
                sMapName.Text = "Conferência de Produtos"
            Else
                If sSumario.Checked = False Then
                    Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFPRO2.rpt"
                    Dranovik1.mSelectedSort = "FAM"
                    Dranovik1.mChangeSeq = True
                Else
                    Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFPRO6.rpt"
                    Dranovik1.mSelectedSort = "FAM_COD"
                End If
            End If
            Dranovik1.mSubRep = ""
            Dranovik1.mPrtFilter = ""
            Dranovik1.mRepName = Trim(sMapName.Text)
            Cursor = Cursors.Default

            ' A missing report file shows an error and leaves the form visible, with the buttons
            ' in whatever state the extractor left them.
            If File.Exists(Dranovik1.mReport) = False Then
                MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' The form is hidden while the report dialog runs modally, and the dialog is disposed
            ' once the user closes it.
            Me.Hide()
            Dim w_rep = New CRPrint
            w_rep.ShowDialog()
            w_rep.Dispose()
        Else
            ' A failed validation or an empty extraction lands here. Because the extractor may
            ' have disabled Print and Return before it found no rows, both buttons are re-enabled
            ' so the user can try again.
            Cursor = Cursors.Default
            Me.btnPrint.Enabled = True
            Me.btnReturn.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Creates the detail table again from scratch, an empty table with 11 fields plus an index
    ''' file. w_file is the base path without an extension.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String) As Object
        Dim w_fileCDX As String
        Dim w_num_fields As Integer
        Dim w_result As Object

        ' Removes the table and index from any earlier run. File.Delete does not throw when the
        ' file is already absent.
        File.Delete(w_file & ".DBF")
        w_fileCDX = w_file & ".CDX"
        File.Delete(w_fileCDX)

        ' The count passed to sx_CreateNew must equal the number of sx_CreateField calls that
        ' follow (11 here). Adding a column means changing both.
        w_num_fields = 11
        w_result = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, w_num_fields)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAM", "C", 40, 0)
        sx_CreateField("STOCK", "N", 10, 0)
        ' The number of decimals for prices comes from Dranovik1.mDec, so the report shows prices
        ' to that precision.
        sx_CreateField("PVP", "N", 12, Dranovik1.mDec)
        sx_CreateField("PMC", "N", 12, Dranovik1.mDec)
        sx_CreateField("REF_GEN", "C", 20, 0)
        sx_CreateField("LAST_DT", "D", 10, 0)
        sx_CreateField("PESO_CU", "N", 10, 5)
        sx_CreateField("REF", "C", 20, 0)
        sx_CreateField("NAME_ENG", "C", 40, 0)
        sx_CreateExec()
        sx_Close()

        ' The table is reopened exclusively to build the TmpCdx1 tag on FAM+PRODUTO. Rows then
        ' read in family-label order, and by product within a family.
        w_result = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        w_result = sx_IndexTag(w_fileCDX, "TmpCdx1", "FAM+PRODUTO", 0, 0, "")
        sx_Close()

    End Function
    ''' <summary>
    ''' Creates the summary table again from scratch: 7 fields, one row per family prefix, with the
    ''' prices holding stock-weighted totals instead of unit prices.
    ''' </summary>
    Function xCriaTempFileSum(ByRef w_file As String) As Object
        Dim w_fileCDX As String
        Dim w_num_fields As Integer
        Dim w_result As Object

        File.Delete(w_file & ".DBF")
        w_fileCDX = w_file & ".CDX"
        File.Delete(w_fileCDX)

        w_num_fields = 7
        w_result = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, CShort(w_num_fields))
        ' FAM_COD is 5 characters wide. This matches the five-character limit that the extractors
        ' enforce on a family code typed alone.
        sx_CreateField("FAM_COD", "C", 5, 0)
        sx_CreateField("FAM", "C", 40, 0)
        sx_CreateField("PVP", "N", 12, CShort(Dranovik1.mDec))
        sx_CreateField("PMC", "N", 12, CShort(Dranovik1.mDec))
        sx_CreateField("PESO_CU", "N", 10, 5)
        sx_CreateField("REF", "C", 20, 0)
        sx_CreateField("NAME_ENG", "C", 40, 0)
        sx_CreateExec()
        sx_Close()

        w_result = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' Indexed on the family label only, since each family prefix gets exactly one row.
        w_result = sx_IndexTag(w_fileCDX, "TmpCdx1", "FAM", 0, 0, "")
        sx_Close()

    End Function
    ''' <summary>
    ''' Detail extraction. It validates the family selection, copies each qualifying product from
    ''' PCFPRO into the temp table, and then deletes excluded prefixes. Any validation failure sets
    ''' mResult to "0" and jumps to TrataErro before any file is opened.
    ''' </summary>
    Function xExtraiDados() As Object
        Dim w_ncab As Object
        Dim w_len As Object
        Dim w_len_exclude As Object
        Dim w_first As Object
        Dim w_nf_proj As Object
        Dim w_total_rec As Object
        Dim w_year As Object

        Dim w_descr As Object
        Dim w_cabo As Object
        Dim w_stock As Object
        Dim w_PVP As Object
        Dim w_PMC As Object
        Dim w_order As Object
        Dim w_stk_min As Object
        Dim w_ref_gen As Object
        Dim w_last_dt As Object
        Dim w_weight As Object
        Dim w_produtoF As Object
        Dim w_accept As Object
        Dim w_ref As Object
        Dim w_nome_ing As Object
        Dim w_FAM As Object
        Dim w_g As Object
        Dim w_gen As Object
        Dim w_imp As Object


        ' w_len is the product-code prefix length that defines a family. Mode 0 uses the
        ' configured mClassLen. Mode 1 uses the length of the typed range bounds. Mode 2 uses the
        ' length of the first list entry, so for "AL,BK" w_len is 2.
        If sSelType.CheckedIndex = 0 Then
            w_len = Dranovik1.mClassLen

        ElseIf sSelType.CheckedIndex = 1 Then

            ' Range mode needs both bounds, both of the same length, and "from" not above "to" in
            ' string order. Products are compared against these bounds by string comparison of
            ' equal-length prefixes.
            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / até", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            ElseIf Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / até têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            ElseIf (Trim(sFamFrom.EditText) > Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde não pode ser menor que Familia até", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            End If

            w_len = Len(Trim(sFamFrom.EditText))


        ElseIf sSelType.CheckedIndex = 2 Then

            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            End If

            ' Only the first entry of a comma list sets the length, so every entry is assumed to
            ' be that long. A single entry without a comma is rejected if it is longer than 5, for
            ' example "ABCDEF".
            If InStr(sFam.Text, ",") > 0 Then
                w_len = InStr(sFam.Text, ",") - 1
            Else
                w_len = Len(Trim(sFam.Text))
                If w_len > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                    Dranovik1.mResult = "0"
                    GoTo TrataErro
                End If
            End If


        End If


        ' Works the same way for the exclusion list. An empty box gives a length of 0, and the
        ' exclusion pass below is skipped entirely.
        If InStr(sExclude.Text, ",") > 0 Then
            w_len_exclude = InStr(sExclude.Text, ",") - 1
        Else
            w_len_exclude = Len(Trim(sExclude.Text))
            If w_len_exclude > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            End If
        End If


        ' The buttons are disabled only after validation passes. On an empty result,
        ' btnPrint_Click re-enables them.
        Me.btnPrint.Enabled = False
        Me.btnReturn.Enabled = False

        ' XUSE returns work-area handles. sx_Select switches between the product file, the family
        ' file and the temp table (w_g), and each sx_ call acts on the area selected at that
        ' moment.
        w_nf_proj = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_first = DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        w_g = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_nf_proj)
        Call sx_GoTop()

        w_total_rec = 0
        w_ncab = 0
        w_year = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_year
        Me.UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        ' Progress counter. Every 50 products, the bar is set to the total divided by 50. When
        ' that reaches the maximum of 250 (at 12,500 products), the phase label increases and the
        ' counter is reset to 50. The next update, at 100, then shows 2.
        Do While sx_Eof() = 0
            w_total_rec = w_total_rec + 1
            If (w_total_rec Mod 50) = 0 Then
                w_imp = CInt(w_total_rec / 50)
                If w_imp >= Me.UltraProgressBar1.Maximum Then
                    w_total_rec = 50
                    w_imp = 0
                    w_year = w_year + 1
                    lblFase.Text = "Fase " & w_year
                    lblFase.Refresh()
                End If
                Me.UltraProgressBar1.Value = w_imp
                UltraProgressBar1.Refresh()
            End If

            Dranovik1.mProduct = sx_GetString("P_PRODUCT")
            w_descr = sx_GetString("P_NAME")
            w_cabo = sx_GetString("P_CABO")
            ' Index 0 takes total stock (initial plus movements). Indexes 1 to 10 take warehouses
            ' A to J, using the matching P_INIT_x and P_QUAN_x pair.
            If sArm.CheckedIndex = 0 Then
                w_stock = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ElseIf sArm.CheckedIndex = 1 Then
                w_stock = sx_GetDouble("P_INIT_A") + sx_GetDouble("P_QUAN_A")
            ElseIf sArm.CheckedIndex = 2 Then
                w_stock = sx_GetDouble("P_INIT_B") + sx_GetDouble("P_QUAN_B")
            ElseIf sArm.CheckedIndex = 3 Then
                w_stock = sx_GetDouble("P_INIT_C") + sx_GetDouble("P_QUAN_C")
            ElseIf sArm.CheckedIndex = 4 Then
                w_stock = sx_GetDouble("P_INIT_D") + sx_GetDouble("P_QUAN_D")
            ElseIf sArm.CheckedIndex = 5 Then
                w_stock = sx_GetDouble("P_INIT_E") + sx_GetDouble("P_QUAN_E")
            ElseIf sArm.CheckedIndex = 6 Then
                w_stock = sx_GetDouble("P_INIT_F") + sx_GetDouble("P_QUAN_F")
            ElseIf sArm.CheckedIndex = 7 Then
                w_stock = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_G")
            ElseIf sArm.CheckedIndex = 8 Then
                w_stock = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_H")
            ElseIf sArm.CheckedIndex = 9 Then
                w_stock = sx_GetDouble("P_INIT_I") + sx_GetDouble("P_QUAN_I")
            ElseIf sArm.CheckedIndex = 10 Then
                w_stock = sx_GetDouble("P_INIT_J") + sx_GetDouble("P_QUAN_J")
            End If


            ' Price tiers 0 to 5 read P_VEN1E to P_VEN6E. P_EPMC is always the cost price that is
            ' compared against.
            Select Case sPrice.CheckedIndex
                Case 0
                    w_PVP = sx_GetDouble("P_VEN1E")
                Case 1
                    w_PVP = sx_GetDouble("P_VEN2E")
                Case 2
                    w_PVP = sx_GetDouble("P_VEN3E")
                Case 3
                    w_PVP = sx_GetDouble("P_VEN4E")
                Case 4
                    w_PVP = sx_GetDouble("P_VEN5E")
                Case 5
                    w_PVP = sx_GetDouble("P_VEN6E")
            End Select

            w_PMC = sx_GetDouble("P_EPMC")
            w_order = sx_GetDouble("P_ORDER")
            w_stk_min = sx_GetDouble("P_STK_MIN")

            w_ref_gen = sx_GetString("P_REF_GEN")
            w_last_dt = xx_GetDateString("P_LAST_DT")
            w_weight = sx_GetDouble("P_WEIGHT")
            w_ref = sx_GetString("P_REF")
            w_nome_ing = sx_GetString("P_NAME_ENG")


            ' The family key is the first w_len characters of the product code. For example,
            ' product "BK1234" with w_len 2 gives "BK".
            w_produtoF = Mid(Dranovik1.mProduct, 1, w_len)


            ' Looks the prefix up in PCFFAM to build a label such as "BK - name". An unmatched
            ' prefix is used bare. The label is what the temp index sorts on.
            sx_Select(w_first)
            sx_Seek(w_produtoF)
            If sx_Eof() = 0 Then
                w_FAM = Trim(w_produtoF) & " - " & sx_GetString("F_NAME")
            Else
                w_FAM = w_produtoF
            End If

            ' The product area must be selected again before any further sx_GetDouble reads,
            ' because the seek left the family area active.
            sx_Select(w_nf_proj)

            w_accept = True


            ' The range test compares prefixes as strings. The list test accepts a prefix found
            ' anywhere in the list text, so "BK" passes for the list "AL,BK".
            If sSelType.CheckedIndex = 1 Then
                If (w_produtoF < Trim(sFamFrom.EditText)) Or (w_produtoF > Trim(sFamTo.EditText)) Then
                    w_accept = False
                End If
            ElseIf sSelType.CheckedIndex = 2 Then
                If InStr(Trim(sFam.Text), w_produtoF) = 0 Then
                    w_accept = False
                End If
            End If



            ' Map types: 1 keeps non-zero stock, 2 keeps negative stock, 3 keeps stock below
            ' P_ORDER, 4 keeps stock below P_STK_MIN, and 5 keeps products within a margin limit.
            ' Type 0 applies no stock filter.
            If sMapType.CheckedIndex = 1 Then
                If w_stock = 0 Then
                    w_accept = False
                End If
            ElseIf sMapType.CheckedIndex = 2 Then
                If w_stock >= 0 Then
                    w_accept = False
                End If
            ElseIf sMapType.CheckedIndex = 3 Then
                If w_stock >= w_order Then
                    w_accept = False
                End If
            ElseIf sMapType.CheckedIndex = 4 Then
                If w_stock >= w_stk_min Then
                    w_accept = False
                End If
            ElseIf sMapType.CheckedIndex = 5 Then
                w_PMC = sx_GetDouble("P_EPMC")

                Select Case sPrice.CheckedIndex
                    Case 0
                        w_PVP = sx_GetDouble("P_VEN1E")
                    Case 1
                        w_PVP = sx_GetDouble("P_VEN2E")
                    Case 2
                        w_PVP = sx_GetDouble("P_VEN3E")
                    Case 3
                        w_PVP = sx_GetDouble("P_VEN4E")
                    Case 4
                        w_PVP = sx_GetDouble("P_VEN5E")
                    Case 5
                        w_PVP = sx_GetDouble("P_VEN6E")
                End Select
                ' The margin is the percentage of PVP over PMC, rounded to 2 places, and products
                ' above sLim are dropped. For example, PVP 12.50 and PMC 10.00 give 25.00, which
                ' is above a limit of 10, so the product is excluded. A zero in either price also
                ' excludes the product, which avoids dividing by zero.
                If (w_PMC <> 0) And (w_PVP <> 0) Then
                    If Round(((w_PVP * 100) / w_PMC) - 100, 2) > sLim.Text Then
                        w_accept = False
                    End If
                Else
                    w_accept = False
                End If
            End If

            ' A non-blank generic reference in sGen keeps only products whose trimmed P_REF_GEN
            ' equals it exactly.
            If Len(Trim(sGen.EditText)) > 0 Then
                w_gen = Trim(sGen.EditText)
                If Trim(w_ref_gen) <> w_gen Then
                    w_accept = False
                End If
            End If

            ' When the checkbox is ticked, only products with P_CABO equal to "S" pass.
            If cbSoCabos.Checked And w_cabo <> "S" Then
                w_accept = False
            End If
            ' Accepted rows are appended to the temp area and committed one at a time. w_ncab
            ' counts them so an empty result can be detected.
            If w_accept = True Then
                w_ncab = w_ncab + 1
                sx_Select(w_g)
                sx_AppendBlank()
                sx_PutString("PRODUTO", Dranovik1.mProduct)
                sx_PutString("NOME", w_descr)
                sx_PutString("FAM", w_FAM)
                sx_PutDouble("STOCK", w_stock)
                sx_PutDouble("PVP", w_PVP)
                sx_PutDouble("PMC", w_PMC)
                sx_PutString("REF_GEN", w_ref_gen)
                sx_PutDateString("LAST_DT", w_last_dt)
                sx_PutDouble("PESO_CU", w_weight)
                sx_PutString("NAME_ENG", w_nome_ing)
                sx_PutString("REF", w_ref)
                sx_Commit()
            End If

            ' Goes back to the product area before skipping. Otherwise sx_Skip would move the temp
            ' or family cursor instead.
            sx_Select(w_nf_proj)
            sx_Skip(1)

        Loop

        ' Closes every area, including the temp table. It is reopened below only if exclusions
        ' apply.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' Exclusion pass: each temp row whose product prefix, of the first-entry length, occurs in
        ' the exclusion text is marked deleted, and the table is then packed.
        If Trim(sExclude.Text) <> "" Then
            Dim w_exclude As String
            w_exclude = Trim(sExclude.Text)
            w_g = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            ' Deleted records are hidden from navigation, so the loop does not revisit rows it has
            ' just marked.
            sx_SetDeleted(-1)
            sx_GoTop()
            Do While sx_Eof() = 0
                w_produtoF = Mid(sx_GetString("PRODUTO"), 1, w_len_exclude)
                ' For example, exclusion "AL,BK" with length 2 and product "BK55" gives prefix
                ' "BK", which is found, so the row is deleted.
                If InStr(w_exclude, w_produtoF) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            ' Packing physically removes the deleted rows. The count is then taken from the table
            ' itself, because the appended count no longer holds.
            sx_Pack()
            w_ncab = sx_RecCount()
            sx_Close()
        End If

        ' btnPrint_Click reads mResult: "1" opens the report and "0" re-enables the buttons.
        If w_ncab = 0 Then
            Dranovik1.mResult = "0"
        Else
            Dranovik1.mResult = "1"
        End If

        MsgBox("Extraiu " + Str(w_ncab) + " registos", MsgBoxStyle.Information)
' Target for every validation failure. mResult is already "0" by this point, and no file has been
' opened.
TrataErro:
    End Function
    ''' <summary>
    ''' Random-sample extraction. It picks product records at random positions until sLim of them
    ''' qualify, and writes them to the detail table without family, price or date columns.
    ''' </summary>
    Function xExtraiDadosRandom() As Object
        Dim w_first As Object

        Dim w_g As Object
        Dim w_year As Object
        Dim w_descr As Object
        Dim w_stock As Object
        Dim w_weight As Object
        Dim w_accept As Object
        Dim w_ref As Object
        Dim w_nome_ing As Object
        Dim w_rec As Object
        Dim w_ren As Object

        Dim w_lim As Integer
        Dim w_ind As Integer
        Dim w_num_reg As Integer

        Me.btnPrint.Enabled = False
        Me.btnReturn.Enabled = False

        w_first = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_g = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_first)

        w_ind = 0
        w_num_reg = 0
        ' sLim is converted to an integer. It is both the number of products to collect and the
        ' progress-bar maximum.
        w_lim = sLim.Text
        w_year = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_year
        Me.UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = w_lim
        ' The loop only ends when w_lim products have been accepted, so it depends on enough
        ' qualifying products existing in the file.
        Do While w_ind < w_lim
            w_rec = sx_RecCount()
            ' Randomize reseeds from the system timer on every pass. Int(w_rec * Rnd() + 1) gives
            ' a record number from 1 to w_rec. For example, 1000 records and Rnd 0.4567 give
            ' record 457.
            Randomize()
            sx_Go(Int((w_rec * Rnd()) + 1))

            Dranovik1.mProduct = sx_GetString("P_PRODUCT")
            w_descr = sx_GetString("P_NAME")
            w_stock = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            w_weight = sx_GetDouble("P_WEIGHT")
            w_ref = sx_GetString("P_REF")
            w_nome_ing = sx_GetString("P_NAME_ENG")

            ' A record qualifies only if its total stock is non-zero, P_STATUS is "A", and its
            ' code does not start with mBobId. A blank mBobId skips that last test.
            w_accept = "S"

            If w_stock = 0 Then
                w_accept = "N"
            End If

            If sx_GetString("P_STATUS") <> "A" Then
                w_accept = "N"
            End If

            w_ren = Len(Trim(Dranovik1.mBobId))
            If w_ren > 0 Then
                If Mid(Dranovik1.mProduct, 1, w_ren) = Trim(Dranovik1.mBobId) Then
                    w_accept = "N"
                End If
            End If
            ' On acceptance the counter advances, and the product area is selected again so the
            ' next sx_Go acts on PCFPRO.
            If w_accept = "S" Then
                sx_Select(w_g)
                sx_AppendBlank()
                sx_PutString("PRODUTO", Dranovik1.mProduct)
                sx_PutString("NOME", w_descr)
                sx_PutDouble("STOCK", w_stock)
                sx_PutDouble("PESO_CU", w_weight)
                sx_PutString("NAME_ENG", w_nome_ing)
                sx_PutString("REF", w_ref)
                sx_Commit()
                w_ind = w_ind + 1
                sx_Select(w_first)
                w_num_reg = 0
            Else
                w_num_reg = w_num_reg + 1
            End If

            ' The skip only moves the current record. The next pass repositions with sx_Go anyway.
            sx_Skip(1)
        Loop
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        ' Unlike the other extractors, this one always reports success, whatever was collected.
        Dranovik1.mResult = "1"

        MsgBox("Extraiu " + Str(w_ind) + " registos", MsgBoxStyle.Information)

    End Function
    ''' <summary>
    ''' Summary extraction. It walks products in groups that share a family prefix and writes one
    ''' row per group, holding the stock-weighted cost and sale totals. Validation is the same as
    ''' for the detail extraction.
    ''' </summary>
    Function xExtraiDadosSum() As Object
        Dim w_ncab As Object
        Dim w_len As Object
        Dim w_len_exclude As Object
        Dim w_first As Object
        Dim w_nf_proj As Object
        Dim w_total_rec As Object
        Dim w_year As Object

        Dim w_exclude As String
        Dim w_produtoF As Object
        Dim w_stock As Object
        Dim w_PVP As Object
        Dim w_PMC As Object
        Dim w_order As Object
        Dim w_stk_min As Object
        Dim w_weight As Object
        Dim w_accept As Object
        Dim w_ref As Object
        Dim w_nome_ing As Object
        Dim w_FAM As Object
        Dim w_g As Object
        Dim w_prev_PVP As Object
        Dim w_prev_PMC As Object
        Dim w_imp As Object


        If sSelType.CheckedIndex = 0 Then
            w_len = Dranovik1.mClassLen
        ElseIf sSelType.CheckedIndex = 1 Then

            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / até", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            ElseIf Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / até têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            ElseIf (Trim(sFamFrom.EditText) > Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde não pode ser menor que Familia até", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            End If

            w_len = Len(Trim(sFamFrom.EditText))

        ElseIf sSelType.CheckedIndex = 2 Then

            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            End If

            If InStr(sFam.Text, ",") > 0 Then
                w_len = InStr(sFam.Text, ",") - 1
            Else
                w_len = Len(Trim(sFam.Text))
                If w_len > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                    Dranovik1.mResult = "0"
                    GoTo TrataErro
                End If
            End If


        End If

        If InStr(sExclude.Text, ",") > 0 Then
            w_len_exclude = InStr(sExclude.Text, ",") - 1
        Else
            w_len_exclude = Len(Trim(sExclude.Text))
            If w_len_exclude > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                Dranovik1.mResult = "0"
                GoTo TrataErro
            End If
        End If


        Me.btnPrint.Enabled = False
        Me.btnReturn.Enabled = False
        w_nf_proj = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        w_first = DranovikX.XUSE(Dranovik1.fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        w_g = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(w_nf_proj)
        Call sx_GoTop()

        w_total_rec = 0
        w_ncab = 0
        w_year = 1
        lblFase.Visible = True
        lblFase.Text = "Fase " & w_year
        Me.UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        ' Each pass of the outer loop handles one prefix group. Products with the same prefix must
        ' be adjacent in PCFPRO1 order, or a family will appear in several rows.
        Do While sx_Eof() = 0


            ' The prefix is taken from the current product, which becomes the first product of a
            ' new group.
            w_produtoF = Mid(sx_GetString("P_PRODUCT"), 1, w_len)

            sx_Select(w_first)
            sx_Seek(w_produtoF)
            If sx_Eof() = 0 Then
                w_FAM = Trim(w_produtoF) & " - " & sx_GetString("F_NAME")
            Else
                w_FAM = w_produtoF
            End If


            ' The totals restart at zero for each group.
            w_prev_PVP = 0
            w_prev_PMC = 0
            sx_Select(w_nf_proj)

            ' The inner loop consumes every following product with the same prefix, leaving the
            ' cursor on the first product of the next group (or at end of file) for the outer
            ' loop.
            Do While Mid(sx_GetString("P_PRODUCT"), 1, w_len) = w_produtoF And sx_Eof() = 0

                w_total_rec = w_total_rec + 1
                If (w_total_rec Mod 50) = 0 Then
                    w_imp = CInt(w_total_rec / 50)
                    If w_imp >= Me.UltraProgressBar1.Maximum Then
                        w_total_rec = 50
                        w_imp = 0
                        w_year = w_year + 1
                        lblFase.Text = "Fase " & w_year
                        lblFase.Refresh()
                    End If
                    Me.UltraProgressBar1.Value = w_imp
                    UltraProgressBar1.Refresh()
                End If

                ' The same family and stock filters as the detail mode, applied per product. Map
                ' type 5 has no filter here, because sMapType_ValueChanged clears the summary flag
                ' for types 5 and 6.
                w_accept = True
                If sSelType.CheckedIndex = 1 Then
                    If (w_produtoF < Trim(sFamFrom.EditText)) Or (w_produtoF > Trim(sFamTo.EditText)) Then
                        w_accept = False
                    End If
                ElseIf sSelType.CheckedIndex = 2 Then
                    If InStr(Trim(sFam.Text), w_produtoF) = 0 Then
                        w_accept = False
                    End If
                End If

                If sArm.CheckedIndex = 0 Then
                    w_stock = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
                ElseIf sArm.CheckedIndex = 1 Then
                    w_stock = sx_GetDouble("P_INIT_A") + sx_GetDouble("P_QUAN_A")
                ElseIf sArm.CheckedIndex = 2 Then
                    w_stock = sx_GetDouble("P_INIT_B") + sx_GetDouble("P_QUAN_B")
                ElseIf sArm.CheckedIndex = 3 Then
                    w_stock = sx_GetDouble("P_INIT_C") + sx_GetDouble("P_QUAN_C")
                ElseIf sArm.CheckedIndex = 4 Then
                    w_stock = sx_GetDouble("P_INIT_D") + sx_GetDouble("P_QUAN_D")
                ElseIf sArm.CheckedIndex = 5 Then
                    w_stock = sx_GetDouble("P_INIT_E") + sx_GetDouble("P_QUAN_E")
                ElseIf sArm.CheckedIndex = 6 Then
                    w_stock = sx_GetDouble("P_INIT_F") + sx_GetDouble("P_QUAN_F")
                ElseIf sArm.CheckedIndex = 7 Then
                    w_stock = sx_GetDouble("P_INIT_G") + sx_GetDouble("P_QUAN_G")
                ElseIf sArm.CheckedIndex = 8 Then
                    w_stock = sx_GetDouble("P_INIT_H") + sx_GetDouble("P_QUAN_H")
                ElseIf sArm.CheckedIndex = 9 Then
                    w_stock = sx_GetDouble("P_INIT_I") + sx_GetDouble("P_QUAN_I")
                ElseIf sArm.CheckedIndex = 10 Then
                    w_stock = sx_GetDouble("P_INIT_J") + sx_GetDouble("P_QUAN_J")
                End If

                ' These are read for every product, accepted or not. The values written to the
                ' group row are therefore those of the last product read in the group.
                w_weight = sx_GetDouble("P_WEIGHT")
                w_ref = sx_GetString("P_REF")
                w_nome_ing = sx_GetString("P_NAME_ENG")
                w_order = sx_GetDouble("P_ORDER")
                w_stk_min = sx_GetDouble("P_STK_MIN")
                If sMapType.CheckedIndex = 1 Then
                    If w_stock = 0 Then
                        w_accept = False
                    End If
                ElseIf sMapType.CheckedIndex = 2 Then
                    If w_stock >= 0 Then
                        w_accept = False
                    End If
                ElseIf sMapType.CheckedIndex = 3 Then
                    If w_stock >= w_order Then
                        w_accept = False
                    End If
                ElseIf sMapType.CheckedIndex = 4 Then
                    If w_stock >= w_stk_min Then
                        w_accept = False
                    End If
                End If

                ' Accepted products add stock times price to the totals. For example, stock 3 at
                ' PMC 2.00 and stock 5 at PMC 1.50 give a PMC total of 13.50. w_ncab counts
                ' accepted products, not rows.
                If w_accept = True Then
                    w_PMC = sx_GetDouble("P_EPMC")
                    Select Case sPrice.CheckedIndex
                        Case 0
                            w_PVP = sx_GetDouble("P_VEN1E")
                        Case 1
                            w_PVP = sx_GetDouble("P_VEN2E")
                        Case 2
                            w_PVP = sx_GetDouble("P_VEN3E")
                        Case 3
                            w_PVP = sx_GetDouble("P_VEN4E")
                        Case 4
                            w_PVP = sx_GetDouble("P_VEN5E")
                        Case 5
                            w_PVP = sx_GetDouble("P_VEN6E")
                    End Select
                    w_prev_PMC = w_prev_PMC + (w_stock * w_PMC)
                    w_prev_PVP = w_prev_PVP + (w_stock * w_PVP)
                    w_ncab = w_ncab + 1
                End If
                sx_Skip(1)
            Loop

            ' One row is written per group, even when every product in it was rejected, in which
            ' case both totals are 0.
            sx_Select(w_g)
            sx_AppendBlank()
            sx_PutString("FAM_COD", w_produtoF)
            sx_PutString("FAM", w_FAM)
            sx_PutDouble("PVP", w_prev_PVP)
            sx_PutDouble("PMC", w_prev_PMC)
            sx_PutDouble("PESO_CU", w_weight)
            sx_PutString("NAME_ENG", w_nome_ing)
            sx_PutString("REF", w_ref)
            sx_Commit()

            sx_Select(w_nf_proj)

        Loop

        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        ' The exclusion pass works as in the detail mode, but tests the stored family code instead
        ' of the product code.
        If Trim(sExclude.Text) <> "" Then

            w_exclude = Trim(sExclude.Text)

            w_g = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
            sx_SetOrder(sx_TagArea("TmpCdx1"))
            sx_SetDeleted(-1)
            sx_GoTop()
            Do While sx_Eof() = 0
                w_produtoF = Mid(sx_GetString("FAM_COD"), 1, w_len_exclude)

                If InStr(w_exclude, w_produtoF) > 0 Then
                    sx_Delete()
                End If
                sx_Skip(1)
            Loop
            sx_Pack()
            ' With exclusions applied, the result becomes the number of remaining summary rows
            ' instead of the number of accepted products.
            w_ncab = sx_RecCount()
            sx_Close()

        End If

        If w_ncab = 0 Then
            Dranovik1.mResult = "0"
        Else
            Dranovik1.mResult = "1"
        End If

        MsgBox("Extraiu " + Str(w_ncab) + " registos", MsgBoxStyle.Information)

TrataErro:
    End Function
    ''' <summary>
    ''' Closes the form by disposing it. No temp file is removed.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub
    ''' <summary>
    ''' Enables only the input that matches the selection mode: the range pickers for mode 1 and the
    ''' editable list for mode 2. Mode 0 locks both.
    ''' </summary>
    Private Sub sSelType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sSelType.ValueChanged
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

    ''' <summary>
    ''' Sets the default report title from the warehouse choice. For total stock it also checks
    ''' whether the map type is 6, which is tested against "6" through implicit conversion.
    ''' </summary>
    Private Sub sArm_ValueChanged(sender As Object, e As EventArgs) Handles sArm.ValueChanged
        If sArm.CheckedIndex = 0 Then
            If sMapType.CheckedIndex = "6" Then
                sMapName.Text = "Conferência de Stocks"
            Else
                sMapName.Text = "Lista de Stocks"
            End If
        ElseIf sArm.CheckedIndex = 1 Then
            sMapName.Text = "Lista de Stocks - Armazém A"
        ElseIf sArm.CheckedIndex = 2 Then
            sMapName.Text = "Lista de Stocks - Armazém B"
        ElseIf sArm.CheckedIndex = 3 Then
            sMapName.Text = "Lista de Stocks - Armazém C"
        ElseIf sArm.CheckedIndex = 4 Then
            sMapName.Text = "Lista de Stocks - Armazém D"
        ElseIf sArm.CheckedIndex = 5 Then
            sMapName.Text = "Lista de Stocks - Armazém E"
        ElseIf sArm.CheckedIndex = 6 Then
            sMapName.Text = "Lista de Stocks - Armazém F"
        ElseIf sArm.CheckedIndex = 7 Then
            sMapName.Text = "Lista de Stocks - Armazém G"
        ElseIf sArm.CheckedIndex = 8 Then
            sMapName.Text = "Lista de Stocks - Armazém H"
        ElseIf sArm.CheckedIndex = 9 Then
            sMapName.Text = "Lista de Stocks - Armazém I"
        ElseIf sArm.CheckedIndex = 10 Then
            sMapName.Text = "Lista de Stocks - Armazém J"
        End If
    End Sub

    ''' <summary>
    ''' Map types 5 and 6 show the limit field and reset it to 10, which serves as the margin
    ''' percentage for type 5 and the sample size for type 6. They also untick the summary flag,
    ''' since neither uses the summary path.
    ''' </summary>
    Private Sub sMapType_ValueChanged(sender As Object, e As EventArgs) Handles sMapType.ValueChanged
        If sMapType.CheckedIndex = 5 Or sMapType.CheckedIndex = 6 Then
            Label5.Visible = True
            sSumario.Checked = False
            sLim.Visible = True
            sLim.Text = 10
        Else
            Label5.Visible = False
            sLim.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills PCFTAB table "X" with one row per generic reference found in the products. The code
    ''' and the description are both set to the reference itself.
    ''' </summary>
    Function xLoadRefGenericas() As Object
        Dim w_g As Object
        Dim w_first As Object
        Dim w_cod As Object


        ' PCFTAB is opened read-write because rows are appended to it. Products are read in
        ' PCFPRO4 order.
        w_g = DranovikX.XUSE(Dranovik1.fPCFTAB, "RW")
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        w_first = DranovikX.XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO4"))

        sx_Select(w_g)
        sx_Seek("X")
        ' Checks again that no X rows exist, so a second call does not duplicate the list.
        If sx_Eof() = -1 Then
            sx_Select(w_first)
            sx_GoTop()
            Dranovik1.mLast = ""
            Do While sx_Eof() = 0
                w_cod = sx_GetString("P_REF_GEN")
                ' A reference is skipped only if it is blank or equal to the one just written.
                ' Equal values must therefore be adjacent in PCFPRO4 order: A, A, B, A would
                ' produce rows A, B, A.
                If w_cod <> Dranovik1.mLast And Trim(w_cod) <> "" Then
                    sx_Select(w_g)
                    sx_AppendBlank()
                    sx_PutString("T_TABELA", "X")
                    sx_PutString("T_CODE", w_cod)
                    sx_PutString("T_DESCR", w_cod)
                    sx_Commit()
                    Dranovik1.mLast = w_cod
                    sx_Select(w_first)
                End If
                sx_Skip(1)
            Loop
        End If
        ' Closes both areas. The caller reopens PCFTAB afterwards to read the new rows.
        sx_CloseAll()

    End Function


End Class
