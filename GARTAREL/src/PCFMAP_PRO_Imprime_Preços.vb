' Builds a printable price list from product records. On load it fills the family pickers, the
' price-column choices and the column headings. On print, btnPrint_Click runs the steps in a fixed
' order: xCriaTempFile creates an empty temporary table with its index, then xExtraiDados fills it
' with the products that qualify. xExtraiDados reports back through the shared mResult flag, which
' decides whether the headings are saved and the print dialog opens. The temp table path is kept
' in w_file, and every filter is read from the form controls at extraction time.
Imports VB = Microsoft.VisualBasic
Imports VFP = VFPToolkitNET.VFPToolkit
Imports System.IO
Imports St = Apollo.ApolloAPI

Imports Word = Microsoft.Office.Interop.Word

Imports Infragistics.Win
Imports Infragistics.Win.Utilities
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Imports FarPoint.Excel
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Util
Imports C1.Win.C1FlexGrid.Visual
Imports C1.Win.C1FlexGrid.Util.Unit

Imports PureComponents.NicePanel


Public Class PCFMAP_PRO_Imprime_Preços

    ''' <summary>
    ''' Path of the temporary table without its extension. btnPrint_Click sets it, xCriaTempFile
    ''' adds .DBF and .CDX to it, and xExtraiDados reopens the table through it.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Fills both family pickers from the family table in PCFFAM1 order, sets the default filters
    ''' and price columns, and loads the saved column headings for the current mOper.
    ''' </summary>
    Private Sub PCFMAP_PRO_Imprime_Preços_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call XUSE(fPCFFAM, "SHARE")
        Call St.sx_SetOrder(St.sx_TagArea("PCFFAM1"))

        sFamFrom.MaxVisible = 8
        sFamTo.MaxVisible = 8

        '...Load Fams

        St.sx_GoTop()
        ' One counter indexes both pickers, because each family is added to both as the same row.
        Dim l_row = 0
        Do While St.sx_Eof() = 0

            sFamFrom.AddRow()
            sFamFrom.ItemText(l_row, 0) = St.sx_GetString("F_CODE")
            sFamFrom.ItemText(l_row, 1) = St.sx_GetString("F_NAME")

            sFamTo.AddRow()
            sFamTo.ItemText(l_row, 0) = St.sx_GetString("F_CODE")
            sFamTo.ItemText(l_row, 1) = St.sx_GetString("F_NAME")

            l_row = l_row + 1

            St.sx_Skip(1)
        Loop
        ' The family table is closed here, so it has to be reopened later wherever a family name
        ' is needed.
        St.sx_Close()


        '...Especifico de um cliente
        If mContrib = "502012595" Then
            ' When mContrib has this value, the exclusion box starts out filled with this
            ' comma-separated list of codes.
            sExclude.Text = "AL,BK,DV,FM,MT,OB,PR,ZZ"
        End If

        sStock.Checked = True
        sSelType.CheckedIndex = 0

        '...ComboBox ComboEditor
        Dim l_cols(8) As String

        ' Entry 0 is blank. A blank choice matches none of the branches in xExtraiDados, so that
        ' PRC field is never written.
        l_cols(0) = "       "
        l_cols(1) = "Preço 1"
        l_cols(2) = "Preço 2"
        l_cols(3) = "Preço 3"
        l_cols(4) = "Preço 4"
        l_cols(5) = "Preço 5"
        l_cols(6) = "Preço 6"
        l_cols(7) = "PMC"

        sField1.Items.Clear()
        sField2.Items.Clear()
        sField3.Items.Clear()
        sField4.Items.Clear()
        sField5.Items.Clear()
        sField6.Items.Clear()

        '...Combos
        Dim i As Integer
        ' All six combos get the same eight entries. The default pairs Preço 1..6 with PRC1..6.
        For i = 0 To 7

            sField1.Items.Add(l_cols(i))
            sField2.Items.Add(l_cols(i))
            sField3.Items.Add(l_cols(i))
            sField4.Items.Add(l_cols(i))
            sField5.Items.Add(l_cols(i))
            sField6.Items.Add(l_cols(i))

        Next

        sField1.Text = l_cols(1)
        sField2.Text = l_cols(2)
        sField3.Text = l_cols(3)
        sField4.Text = l_cols(4)
        sField5.Text = l_cols(5)
        sField6.Text = l_cols(6)


        '...Le head PickList
        Call XUSE(fPCFOPE, "EXCLUSIVE")
        Call St.sx_SetOrder(St.sx_TagArea("PCFOPE"))
        Call St.sx_Reindex()

        ' The key is mOper padded with spaces and cut to 4 characters, so "AB" is sought as "AB  "
        ' and "ABCDE" as "ABCD".
        St.sx_Seek(Mid(mOper & Space(4), 1, 4))
        If St.sx_Found() <> 0 Then
            sCol1.Text = St.sx_GetString("O_LABEL1")
            sCol2.Text = St.sx_GetString("O_LABEL2")
            sCol3.Text = St.sx_GetString("O_LABEL3")
            sCol4.Text = St.sx_GetString("O_LABEL4")
            sCol5.Text = St.sx_GetString("O_LABEL5")
            sCol6.Text = St.sx_GetString("O_LABEL6")
            St.sx_Close()
        Else
            St.sx_Close()

            sCol1.Text = ""
            sCol2.Text = ""
            sCol3.Text = ""
            sCol4.Text = ""
            sCol5.Text = ""
            sCol6.Text = ""

        End If

        sMapName.Text = "Lista de Preços"
    End Sub

    ''' <summary>
    ''' Builds the temporary table, extracts the data, and continues only when xExtraiDados sets
    ''' mResult to "1".
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' Sets w_file here so that xCriaTempFile and xExtraiDados work on the same path.
        w_file = mTempFolder & "T0000PR1"
        Call xCriaTempFile(w_file)
        Call xExtraiDados()

        If mResult = "1" Then

            ' Headings are trimmed before they are saved, so leading or trailing spaces typed by
            ' the user are not stored.
            mCol1 = Trim(sCol1.Text)
            mCol2 = Trim(sCol2.Text)
            mCol3 = Trim(sCol3.Text)
            mCol4 = Trim(sCol4.Text)
            mCol5 = Trim(sCol5.Text)
            mCol6 = Trim(sCol6.Text)

            Call XUSE(fPCFOPE, "EXCLUSIVE")
            Call St.sx_SetOrder(St.sx_TagArea("PCFOPE"))
            Call St.sx_Reindex()

            ' Same 4-character key as in the load, so the headings go back to the record they were
            ' read from. If no record is found, nothing is saved.
            St.sx_Seek(Mid(mOper & Space(4), 1, 4))
            If St.sx_Found() <> 0 Then
                St.sx_PutString("O_LABEL1", mCol1)
                St.sx_PutString("O_LABEL2", mCol2)
                St.sx_PutString("O_LABEL3", mCol3)
                St.sx_PutString("O_LABEL4", mCol4)
                St.sx_PutString("O_LABEL5", mCol5)
                St.sx_PutString("O_LABEL6", mCol6)
                St.sx_Close()
            Else
                St.sx_Close()
            End If

            ' These module-level values are filled in before the print dialog is created.
            mReport = mPath8 & "CR_PCFPRO1.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSelectedSort = "FAM"
            mRepName = Trim(sMapName.Text)

            Me.Cursor = Cursors.Default

            ' If the report file is missing, the buttons that xExtraiDados disabled are turned
            ' back on, so the user can retry or leave.
            If Not File.Exists(mReport) Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                btnPrint.Enabled = True
                btnReturn.Enabled = True
                Exit Sub
            End If

            ' The form stays hidden while the modal print dialog runs.
            Me.Hide()

            Dim RPT As New CRPrint

            Dim KK As New CRPrint

            KK.ShowDialog()
            KK.Dispose()
            RPT.Dispose()

        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Recreates the temporary table from scratch. Any old .DBF and .CDX with the same stem are
    ''' deleted first, so sx_CreateNew never meets leftover files.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        '...File Temp
        Dim w_filecdx As String
        File.Delete(w_file & ".DBF")
        w_filecdx = w_file & ".CDX"
        File.Delete(w_filecdx)

        Dim w_result
        Dim Nf As Integer
        ' Nf is the field count handed to sx_CreateNew. It equals the nine sx_CreateField calls
        ' below, so adding or removing a field means changing it too.
        Nf = 9

        '...Temp 
        w_result = St.sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, Nf)
        Call St.sx_CreateField("PRODUTO", "C", 12, 0)
        Call St.sx_CreateField("NOME", "C", 40, 0)
        ' FAM is 55 wide because it holds "code - family name", not just the code.
        Call St.sx_CreateField("FAM", "C", 55, 0)
        ' Each price field is 12 wide with mDec decimal places.
        Call St.sx_CreateField("PRC1", "N", 12, mDec)
        Call St.sx_CreateField("PRC2", "N", 12, mDec)
        Call St.sx_CreateField("PRC3", "N", 12, mDec)
        Call St.sx_CreateField("PRC4", "N", 12, mDec)
        Call St.sx_CreateField("PRC5", "N", 12, mDec)
        Call St.sx_CreateField("PRC6", "N", 12, mDec)
        Call St.sx_CreateExec()
        Call St.sx_Close()

        '...Open Temp File
        w_result = St.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        '...Cria Indices
        w_result = St.sx_IndexTag(w_filecdx, "TmpCdx1", "FAM+PRODUTO", False, 0, "")

        Call St.sx_Close()
    End Function

    ''' <summary>
    ''' Checks the selection inputs, copies the qualifying products into the temp table, applies the
    ''' exclusions, and sets mResult to "1" on success or "0" when a check fails. w_len is how many
    ''' leading characters of a product code are taken as its family.
    ''' </summary>
    Function xExtraiDados()

        Dim w_len, w_sel, w_len_excl As Object

        ' Mode 0 takes every product and uses mClassLen as the family prefix length.
        If sSelType.CheckedIndex = 0 Then

            '...Todos
            w_len = mClassLen

        ElseIf sSelType.CheckedIndex = 1 Then

            If Trim(sFamFrom.EditText) = "" Or Trim(sFamTo.EditText) = "" Then
                MsgBox("Tem de entrar familia desde / até", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If

            ' Both limits must be the same length, because products are compared by a prefix of
            ' that length. For example, from "01" to "05" keeps product "03XY" because its prefix
            ' "03" falls between them.
            If Len(Trim(sFamFrom.EditText)) <> Len(Trim(sFamTo.EditText)) Then
                MsgBox("Familia desde / até têm de ter o mesmo comprimento", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If

            ' The limits are compared as strings, not numbers.
            If Trim(sFamFrom.EditText) > Trim(sFamTo.EditText) Then
                MsgBox("Familia desde não pode ser menor que Familia até", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If

            w_len = Len(Trim(sFamFrom.EditText))

        ElseIf sSelType.CheckedIndex = 2 Then

            If Trim(sFam.Text) = "" Then
                MsgBox("Tem de entrar lista de familias", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If

            ' With a list, the prefix length comes from the first entry only. For "A1,B2" the
            ' first comma is at position 3, so w_len is 2.
            If InStr(sFam.Text, ",") > 0 Then
                w_len = InStr(sFam.Text, ",") - 1
            Else
                w_len = Len(Trim(sFam.Text))
                If w_len > 5 Then
                    MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                    mResult = "0"
                    Exit Function
                End If
            End If

        End If

        '...Exclusões
        If InStr(sExclude.Text, ",") > 0 Then
            w_len_excl = InStr(sExclude.Text, ",") - 1
        Else
            w_len_excl = Len(Trim(sExclude.Text))
            If w_len_excl > 5 Then
                MsgBox("Comprimento máximo da Família é 5", MsgBoxStyle.Exclamation)
                mResult = "0"
                Exit Function
            End If
        End If

        ' The buttons are disabled only after every check has passed, so the early exits above
        ' leave them usable.
        btnPrint.Enabled = False
        btnReturn.Enabled = False

        '...opens
        Dim sels_PRO, sels_FAM, sels_TMP As Object
        sels_PRO = XUSE(fPCFPRO, "SHARE")
        Call St.sx_SetOrder(St.sx_TagArea("PCFPRO1"))

        sels_FAM = XUSE(fPCFFAM, "SHARE")
        Call St.sx_SetOrder(St.sx_TagArea("PCFFAM1"))

        ' The temp table is opened with its index tag active, so each appended record is indexed
        ' as it is written.
        sels_TMP = St.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Call St.sx_SetOrder(St.sx_TagArea("TmpCdx1"))

        '...Le Produtos
        St.sx_Select(sels_PRO)
        St.sx_GoTop()
        Dim w_cnt, w_tot, w_fase As Object
        Dim pro_name, pro_stock, pro_cod, pro_fam As Object
        Dim r1, r2, r3, r4, r5, r6, pmc As Object
        Dim w_b As Boolean

        w_cnt = 0
        w_tot = 0
        w_fase = 1

        lblFase.Visible = True
        lblFase.Text = "Fase " & w_fase

        UltraProgressBar1.Visible = True
        UltraProgressBar1.Step = 10
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        Do While St.sx_Eof() = 0

            w_cnt = w_cnt + 1

            ' The bar moves one step every 50 products. At 250 steps (12,500 products) the count
            ' restarts at 50 and the phase number goes up, so the bar starts over instead of
            ' overflowing.
            If w_cnt Mod 50 = 0 Then
                Dim w_pbar As Integer
                w_pbar = w_cnt / 50

                If w_pbar >= UltraProgressBar1.Maximum Then
                    w_cnt = 50
                    w_pbar = 0
                    w_fase = w_fase + 1
                    lblFase.Text = "Fase " & w_fase
                    lblFase.Refresh()
                End If

                UltraProgressBar1.Value = w_pbar
                UltraProgressBar1.Refresh()

            End If

            mProduct = St.sx_GetString("P_PRODUCT")
            pro_name = St.sx_GetString("P_NAME")
            ' Stock is the sum of the two stock fields. Only a sum of exactly zero counts as no
            ' stock, so negative stock still passes the filter.
            pro_stock = St.sx_GetDouble("P_STK_INI") + St.sx_GetDouble("P_STK_QUA")

            ' The family code is the first w_len characters of the product code. With w_len 2,
            ' product "03XY" gives "03".
            pro_cod = Mid(mProduct, 1, w_len)

            '...Le nome da familia
            St.sx_Select(sels_FAM)
            St.sx_Seek(pro_cod)

            ' The family name is used unless the seek leaves the cursor at end of file. Otherwise
            ' the bare code stands in as the label.
            If St.sx_Eof() = 0 Then
                pro_fam = Trim(pro_cod) & " - " & St.sx_GetString("F_NAME")
            Else
                pro_fam = pro_cod
            End If

            ' The product area is selected again before the prices are read, because the family
            ' seek switched the current area.
            St.sx_Select(sels_PRO)

            '...Os preços
            r1 = St.sx_GetDouble("P_VEN1E")
            r2 = St.sx_GetDouble("P_VEN2E")
            r3 = St.sx_GetDouble("P_VEN3E")
            r4 = St.sx_GetDouble("P_VEN4E")
            r5 = St.sx_GetDouble("P_VEN5E")
            r6 = St.sx_GetDouble("P_VEN6E")
            pmc = St.sx_GetDouble("P_EPMC")

            w_b = True

            If sSelType.CheckedIndex = 1 Then
                If pro_cod < Trim(sFamFrom.EditText) Or pro_cod > Trim(sFamTo.EditText) Then
                    w_b = False
                End If
            ElseIf sSelType.CheckedIndex = 2 Then
                ' List mode keeps a product when its family code appears anywhere in the list
                ' text. For example, "01,02" keeps products starting "02".
                If InStr(Trim(sFam.Text), pro_cod) = 0 Then
                    w_b = False
                End If
            End If

            ' The stock filter applies on top of every selection mode.
            If sStock.Checked = True And pro_stock = 0 Then
                w_b = False
            End If

            '...Write
            If w_b = True Then

                w_tot = w_tot + 1

                St.sx_Select(sels_TMP)
                St.sx_AppendBlank()

                St.sx_PutString("PRODUTO", mProduct)
                St.sx_PutString("NOME", pro_name)
                St.sx_PutString("FAM", pro_fam)

                ' Each PRC field takes whichever price its combo names, so one price can fill
                ' several columns.
                If sField1.Text = "Preço 1" Then
                    St.sx_PutDouble("PRC1", r1)
                ElseIf sField1.Text = "Preço 2" Then
                    St.sx_PutDouble("PRC1", r2)
                ElseIf sField1.Text = "Preço 3" Then
                    St.sx_PutDouble("PRC1", r3)
                ElseIf sField1.Text = "Preço 4" Then
                    St.sx_PutDouble("PRC1", r4)
                ElseIf sField1.Text = "Preço 5" Then
                    St.sx_PutDouble("PRC1", r5)
                ElseIf sField1.Text = "Preço 6" Then
                    St.sx_PutDouble("PRC1", r6)
                ElseIf sField1.Text = "PMC" Then
                    St.sx_PutDouble("PRC1", pmc)
                End If

                If sField2.Text = "Preço 1" Then
                    St.sx_PutDouble("PRC2", r1)
                ElseIf sField2.Text = "Preço 2" Then
                    St.sx_PutDouble("PRC2", r2)
                ElseIf sField2.Text = "Preço 3" Then
                    St.sx_PutDouble("PRC2", r3)
                ElseIf sField2.Text = "Preço 4" Then
                    St.sx_PutDouble("PRC2", r4)
                ElseIf sField2.Text = "Preço 5" Then
                    St.sx_PutDouble("PRC2", r5)
                ElseIf sField2.Text = "Preço 6" Then
                    St.sx_PutDouble("PRC2", r6)
                ElseIf sField2.Text = "PMC" Then
                    St.sx_PutDouble("PRC2", pmc)
                End If

                If sField3.Text = "Preço 1" Then
                    St.sx_PutDouble("PRC3", r1)
                ElseIf sField3.Text = "Preço 2" Then
                    St.sx_PutDouble("PRC3", r2)
                ElseIf sField3.Text = "Preço 3" Then
                    St.sx_PutDouble("PRC3", r3)
                ElseIf sField3.Text = "Preço 4" Then
                    St.sx_PutDouble("PRC3", r4)
                ElseIf sField3.Text = "Preço 5" Then
                    St.sx_PutDouble("PRC3", r5)
                ElseIf sField3.Text = "Preço 6" Then
                    St.sx_PutDouble("PRC3", r6)
                ElseIf sField3.Text = "PMC" Then
                    St.sx_PutDouble("PRC3", pmc)
                End If

                If sField4.Text = "Preço 1" Then
                    St.sx_PutDouble("PRC4", r1)
                ElseIf sField4.Text = "Preço 2" Then
                    St.sx_PutDouble("PRC4", r2)
                ElseIf sField4.Text = "Preço 3" Then
                    St.sx_PutDouble("PRC4", r3)
                ElseIf sField4.Text = "Preço 4" Then
                    St.sx_PutDouble("PRC4", r4)
                ElseIf sField4.Text = "Preço 5" Then
                    St.sx_PutDouble("PRC4", r5)
                ElseIf sField4.Text = "Preço 6" Then
                    St.sx_PutDouble("PRC4", r6)
                ElseIf sField4.Text = "PMC" Then
                    St.sx_PutDouble("PRC4", pmc)
                End If

                If sField5.Text = "Preço 1" Then
                    St.sx_PutDouble("PRC5", r1)
                ElseIf sField5.Text = "Preço 2" Then
                    St.sx_PutDouble("PRC5", r2)
                ElseIf sField5.Text = "Preço 3" Then
                    St.sx_PutDouble("PRC5", r3)
                ElseIf sField5.Text = "Preço 4" Then
                    St.sx_PutDouble("PRC5", r4)
                ElseIf sField5.Text = "Preço 5" Then
                    St.sx_PutDouble("PRC5", r5)
                ElseIf sField5.Text = "Preço 6" Then
                    St.sx_PutDouble("PRC5", r6)
                ElseIf sField5.Text = "PMC" Then
                    St.sx_PutDouble("PRC5", pmc)
                End If

                If sField6.Text = "Preço 1" Then
                    St.sx_PutDouble("PRC6", r1)
                ElseIf sField6.Text = "Preço 2" Then
                    St.sx_PutDouble("PRC6", r2)
                ElseIf sField6.Text = "Preço 3" Then
                    St.sx_PutDouble("PRC6", r3)
                ElseIf sField6.Text = "Preço 4" Then
                    St.sx_PutDouble("PRC6", r4)
                ElseIf sField6.Text = "Preço 5" Then
                    St.sx_PutDouble("PRC6", r5)
                ElseIf sField6.Text = "Preço 6" Then
                    St.sx_PutDouble("PRC6", r6)
                ElseIf sField6.Text = "PMC" Then
                    St.sx_PutDouble("PRC6", pmc)
                End If

            End If

            ' The write branch left the temp area selected, so the product area has to be selected
            ' again before skipping.
            St.sx_Select(sels_PRO)
            St.sx_Skip(1)
        Loop

        ' Closes all three areas. The temp table is reopened below only if there are exclusions.
        St.sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        '...exclusoes 
        If Trim(sExclude.Text) <> "" Then

            Dim excl As String
            excl = Trim(sExclude.Text)

            sels_TMP = St.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Call St.sx_SetOrder(St.sx_TagArea("TmpCdx1"))
            ' Deleted records are set up here so the loop can mark them, and sx_Pack then removes
            ' them for good.
            Call St.sx_SetDeleted(-1)

            '...Le Produto
            St.sx_GoTop()
            Do While St.sx_Eof() = 0
                ' The exclusion prefix is compared against the whole exclusion text. With "AL,BK",
                ' any product starting "BK" is removed.
                pro_cod = Mid(St.sx_GetString("PRODUTO"), 1, w_len_excl)
                If InStr(excl, pro_cod) > 0 Then
                    St.sx_Delete()
                End If
                St.sx_Skip(1)
            Loop
            St.sx_Pack()

            ' After packing, the total shown is the number of records actually left, not the
            ' number written.
            w_tot = St.sx_RecCount()
            St.sx_Close()

        End If

        MsgBox("Extraiu " + Str(w_tot) + " registos", MsgBoxStyle.Information)
        ' This flag is what btnPrint_Click checks before it saves the headings and prints.
        mResult = "1"

    End Function

    ''' <summary>
    ''' Switches which family inputs are usable: none in mode 0, the from/to pickers in mode 1, and
    ''' the free-text list in mode 2.
    ''' </summary>
    Private Sub sSelType_ValueChanged(sender As Object, e As EventArgs) Handles sSelType.ValueChanged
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

    Private Sub btnReturn_Click(sender As System.Object, e As System.EventArgs) Handles btnReturn.Click
        Call Me.Dispose()
    End Sub

    Private Sub TabPage3_Click(sender As System.Object, e As System.EventArgs) Handles TabPage3.Click

    End Sub
End Class
