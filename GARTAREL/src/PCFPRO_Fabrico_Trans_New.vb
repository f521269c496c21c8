Imports Apollo.ApolloAPI

Partial Public Class PCFPRO_Fabrico_Trans_New

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim DT1 As New DataTable("Produtos")
    Dim DT2 As New DataTable("Estruturas")
    Dim mRecNo As Double
    Dim mLoadingGrid As Boolean
    Dim mTotal As Double
    Dim mLoaded As Boolean = False

    'Dados da STRUTURA
    Dim w_file As String = mTempFolder + "F0000STR"

    Private Sub PCFPRO_Fabrico_Trans_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim w_transnum, w_num, w_nseq, w_new_num As Object
        Dim RC As Boolean
        Dim ColTemp As DataColumn

        NicePanel2.HeaderText = "Transformação Directa"

        'Estrutura da DataTable DT1
        '---------------------------------------------------------------------
        ColTemp = New DataColumn("Produto", GetType(String))
        ' The length 12 matches the I_PRODUCT width in the temp file.
        ColTemp.MaxLength = 12      'VALOR MAXIMO A DEFINIR EM RELAÇÃO A BASE DE DADOS
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Nome", GetType(String))
        ColTemp.MaxLength = 35      'VALOR MAXIMO A DEFINIR EM RELAÇÃO A BASE DE DADOS
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Stock", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Preço1", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Preço2", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Preço3", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Preço4", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Preço5", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Preço6", GetType(Double))
        DT1.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Recno", GetType(Integer))
        DT1.Columns.Add(ColTemp)

        '---------------------------------------------------------------------

        'Estrutura da DataTable DT2
        '---------------------------------------------------------------------
        ColTemp = New DataColumn("Estrutura", GetType(String))
        ColTemp.MaxLength = 12      'VALOR MAXIMO A DEFINIR EM RELAÇÃO A BASE DE DADOS
        DT2.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Nome", GetType(String))
        ColTemp.MaxLength = 35      'VALOR MAXIMO A DEFINIR EM RELAÇÃO A BASE DE DADOS
        DT2.Columns.Add(ColTemp)

        ColTemp = New DataColumn("Recno", GetType(Integer))
        DT2.Columns.Add(ColTemp)
        '---------------------------------------------------------------------

        'vai formatar a grid do lookup
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 230
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70

        'Vai configurar a grid.
        '------------------------------------------------------------------------
        NumRows = 19
        With Grid1
            ' The designer creates 200 rows. Resetting to 1 leaves only the header row.
            .Rows.Count = 1             'Inicia a grid em branco
            .Rows.MinSize = 21          'Minimo da medida da linha para a formatação ficar OK  
            ' Only quantity (3) and unit cost (4) can be edited. Grid1_AfterEdit relies on those
            ' positions.
            .Cols(0).AllowEditing = False
            .Cols(1).AllowEditing = False
            .Cols(2).AllowEditing = False
            .Cols(3).AllowEditing = True
            .Cols(4).AllowEditing = True
            .Cols(5).AllowEditing = False
            .AllowSorting = False               'Não permite ordenação
            .SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row              'Selecção de linha inteira
            .ScrollBars = ScrollBars.Horizontal       'Só vai mostrar barra de deslocamento horizontal
            .FocusRect = False                  'Não vai ter rectangulo à volta da linha que tiver em edição
            .Highlight = False
            .ShowCursor = False
            .AllowDrop = True
        End With

        With Grid1
            .ContextMenu = ContextMenu1
        End With
        With GroupBox1
            .AllowDrop = True
        End With

        '***************************************************
        ' O transaction value vai buscar ao ficheiro de 
        ' configuração
        '***************************************************
        RC = True
        ' The loop repeats until the seek on tag PCFTRA1 ends at EOF. Every collision shows a
        ' message and uses up one more number from the configuration file.
        While RC
            XUSE(fPCFCNF2, "RW")
            sx_GoTop()

            w_transnum = sx_GetString("R_TRANSNUM")
            ' An empty counter is treated as "TRA00000", so the first number reserved is
            ' "TRA00001".
            If Len(Trim(w_transnum)) = 0 Then w_transnum = "TRA00000"
            w_num = CInt(Mid(w_transnum, 4, 5))                                 'O numero de Transação 
            ' The counter is the first three characters plus a five-digit number, incremented and
            ' zero-padded by adding to 100001 and dropping the leading digit. Example: "TRA00041"
            ' gives w_num 41, then 100001 + 41 = 100042, then Mid(…, 2, 5) = "00042", so the
            ' result is "TRA00042".
            w_nseq = Mid(w_transnum, 1, 3) + Mid(100001 + w_num, 2, 5)   'O numero de sequencia 
            ' The new value is written and committed back to the configuration record before the
            ' duplicate check. This reserves the number as soon as the form loads, and each pass
            ' of the loop moves the stored counter on by one.
            sx_Rlock(sx_RecNo)
            sx_PutString("R_TRANSNUM", w_nseq)
            sx_Commit()
            sx_Close()

            XUSE(fPCFTRA, "SHARE")          'Verifica se o numero está repetido
            sx_SetOrder(sx_TagArea("PCFTRA1"))
            sx_Seek(w_nseq)
            If sx_Eof = True Then
                w_new_num = w_nseq
                sx_Close()
                RC = False
            Else
                sx_Close()
                mMsg = "Número de Transformação já existe: " + w_nseq
                MsgBox(mMsg, MsgBoxStyle.Exclamation)
            End If

        End While

        'Define o Nome do ficheiro temporario
        '--------------------------------------------------------
        xCriaTempFile(w_file)

        'Ajusta a medida do campo do produto ao punho na PCFPRDLib
        sProd.MaxLength = mProdlen      'Atribui o valor necessário da variavel mprodlen - que está no Dranovik1

        'Atribui valor ao numero da transformação
        sTransf.Text = w_new_num        'Número de Transformação
        '------------------------------------------

        'Assumo a Data de Hoje para a Transformação
        sDateTransf.Text = Today

        ' sQuant is set while mLoaded is still False, so sQuant_Change does not run during load.
        ' With quantity 1, the unit cost equals the total until the user changes the quantity.
        sQuant.Text = 1             'Faço com que a Entrada seja a 1 para depois o preço ficar de acordo
        sUnit.Enabled = False       'a quantidade de entrada
        sCustoTot.Enabled = False
        'Passou a '1', já podemos trabalhar no quant_changE
        mLoaded = True

    End Sub

    Private Sub PCFPRO_Fabrico_Trans_New_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        sNomeTransf.SetFocus()

    End Sub

    Function xCriaTempFile(ByRef w_file As String)
        'ESTA FUNÇAO VAI CRIAR O FICHEIRO TEMPORARIO
        Dim wFields As Integer
        Dim RC As Object

        ' The old DBF and CDX are removed first so that sx_CreateNew starts from an empty table.
        System.IO.File.Delete(w_file & ".DBF")
        System.IO.File.Delete(w_file & ".CDX")
        wFields = 4

        RC = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, wFields)

        ' The widths 12 and 35 match the MaxLength of the Produto and Nome columns in DT1.
        sx_CreateField("I_PRODUCT", "C", 12, 0)
        sx_CreateField("I_NAME", "C", 35, 0)
        sx_CreateField("I_QUANT", "N", 12, 3)
        sx_CreateField("I_UNIT", "N", 12, 5)

        sx_CreateExec()
        sx_Close()
    End Function

    Private Function Show_Data()
        Dim w_produto, w_nome As String
        Dim quant As Object
        Dim count As Integer

        With Grid1
            ' Only the header row is kept here, because the grid and mTotal are rebuilt entirely
            ' from the temp file on every call.
            .Rows.Count = 1
            '************************************************
            ' Inicializa os Totais
            '************************************************
            mTotal = 0
        End With

        sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        count = 0
        Do While sx_Eof() = False
            quant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            ' The line cost is unit × quantity, and mTotal is the sum of all line costs. Example:
            ' 2.5 × 4 = 10.
            mCusto = mUnit * quant
            mTotal = mTotal + mCusto
            ' Each grid row is one tab-separated string: an empty first cell, then product, name,
            ' quantity, unit cost, line cost and record number. Columns 3 and 4 are the only
            ' editable ones and must stay the quantity and the unit cost.
            w_produto = "" + Chr(9)
            w_produto = w_produto + sx_GetString("I_PRODUCT") + Chr(9)
            w_nome = sx_GetString("I_NAME") + Chr(9)
            w_produto = w_produto + w_nome
            w_produto = w_produto & quant & Chr(9)
            ' When mDec is "2", values are shown with two decimals. Any other value shows five
            ' decimals, which matches the five decimals of I_UNIT.
            If mDec = "2" Then
                w_produto = w_produto + Format(mUnit, "###,##0.00") + Chr(9)
                w_produto = w_produto + Format(mCusto, "###,##0.00") + Chr(9)
            Else
                w_produto = w_produto + Format(mUnit, "###,##0.00000") + Chr(9)
                w_produto = w_produto + Format(mCusto, "###,##0.00000") + Chr(9)
            End If
            ' The temp-file record number always goes in the last column. AfterEdit and
            ' xDecideWhatToDo read it through Cols.Count - 1, so any column added to the row must
            ' come before it.
            w_produto = w_produto & sx_RecNo()
            Grid1.AddItem(w_produto)    'vai adicionar a linha com os dados do componente
            sx_Skip(1)
            count = count + 1
        Loop


        ' The per-unit cost of the output is the component total divided by the output quantity.
        ' Example: a total of 30 with sQuant 4 gives 7.5. A quantity of zero or less skips the
        ' division and leaves sUnit as it was.
        If sQuant.Text > 0 Then
            'ACERTO DE CUSTOS
            mCusto = (mTotal / sQuant.Text)
            If mDec = "2" Then
                sUnit.Text = Format(mCusto, "###,##0.00")
            Else
                sUnit.Text = Format(mCusto, "###,##0.00000")
            End If
        End If

        If mDec = "2" Then
            sCustoTot.Text = Format(mTotal, "###,##0.00")
        Else
            sCustoTot.Text = Format(mTotal, "###,##0.00000")
        End If


        sx_Close()

        Grid1.Focus()

        If Grid1.Rows.Count = 1 Or Trim(sProd.Text) = "" Or sQuant.Text = 0 Then
            Return True
        Else
            Return True
        End If

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        'Devolve o número de transformação reservado ao abrir o formulário
        Dim w_transnum, w_num, w_nseq As Object

        XUSE(fPCFCNF2, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo)
        w_transnum = sx_GetString("R_TRANSNUM")
        If Len(Trim(w_transnum)) > 0 Then
            w_num = CInt(Mid(w_transnum, 4, 5))                                       'O numero de Transação 
            ' This subtracts 2 from the stored digits before the same padding is applied. Example:
            ' a stored "TRA00042" gives 100001 + 42 - 2 = 100041, which is written back as
            ' "TRA00041". Nothing is written when the stored counter is blank, nor when another form
            ' has taken a later number since.
            w_nseq = Mid(w_transnum, 1, 3) + Mid(100001 + w_num - 2, 2, 5)   'O numero de sequencia 
            If Trim(w_transnum) = Trim(sTransf.Text) Then sx_PutString("R_TRANSNUM", w_nseq)
        End If
        sx_Close()

        Me.Dispose() 'para o formulario

    End Sub

    Function xShowProducts()
        Dim w_len, w_product As Object
        Cursor = Windows.Forms.Cursors.WaitCursor
        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")
        Select Case mFilter
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        sx_Seek(Trim(sProduct.Text))
        w_len = Len(Trim(sProduct.Text))
        Select Case mFilter
            Case "Fam"
                w_product = Mid(sx_GetString("P_PRODUCT"), 1, w_len)
            Case "Gen"
                w_product = Mid(sx_GetString("P_REF_GEN"), 1, w_len)
            Case "Nom"
                w_product = Mid(sx_GetString("P_NAME"), 1, w_len)
        End Select
        ' The loop stops at the first key whose leading w_len characters differ from the typed
        ' text. This depends on the index chosen above, which keeps all matching keys together
        ' after the seek.
        Do While w_product = Trim(sProduct.Text) And Not sx_Eof()
            Dim tempRow As DataRow = DT1.NewRow()

            tempRow("Produto") = Trim(sx_GetString("P_PRODUCT"))
            tempRow("Nome") = Trim(sx_GetString("P_NAME"))
            ' Stock shown in the list is P_STK_INI plus P_STK_QUA.
            tempRow("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            tempRow("Preço1") = sx_GetDouble("P_VEN1E")
            tempRow("Preço2") = sx_GetDouble("P_VEN2E")
            tempRow("Preço3") = sx_GetDouble("P_VEN3E")
            tempRow("Preço4") = sx_GetDouble("P_VEN4E")
            tempRow("Preço5") = sx_GetDouble("P_VEN5E")
            tempRow("Preço6") = sx_GetDouble("P_VEN6E")
            ' The record number is kept so that a dropped row can be reopened directly in PCFPRO.
            tempRow("Recno") = sx_RecNo()

            DT1.Rows.Add(tempRow)       'Adiciona o tempRow da nova estrutura de dados para a ATINGIR

            sx_Skip(1)

            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        w_product = Mid(sx_GetString("P_PRODUCT"), 1, w_len)
                    Case "Gen"
                        w_product = Mid(sx_GetString("P_REF_GEN"), 1, w_len)
                    Case "Nom"
                        w_product = Mid(sx_GetString("P_NAME"), 1, w_len)
                End Select

            End If

        Loop

        sx_Close()
        Grid2.DataSource = DT1

        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Blue     'Na font da linha activa
        Grid2.Focus()
        ' Selecting the first row gives the grid an ActiveRow. The drag handlers read
        ' Grid2.ActiveRow without checking it.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If
        Cursor = Windows.Forms.Cursors.Default
    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout

        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag      'Vai permitir selecção de 1 linha
    End Sub

    ''' <summary>
    ''' DoDragDrop does not return until the drop has finished, so the assignment below runs only
    ''' after the DragDrop handlers. The DragOver handlers set mRecNo first, so the drop reads the
    ''' record of the row being dragged.
    ''' </summary>
    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Dim w_row As Object

        'vai iniciar o processo de Drag and Drop
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        'determina qual a primeira linha seleccionada
        w_row = Grid2.ActiveRow.Index

        'guarda o RecNo do ficheiro. Esta operação vai ser usada mais tarde para identificar a posição em que
        'termina o Drag and Drop.

        mRecNo = Grid2.Rows(w_row).Cells("Recno").Text
        Exit Sub

    End Sub

    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        'Identificação do produto para acerto de composição
        '-----------------------------------------------------
        Dim w_produto, w_nome As Object

        XUSE(fPCFPRO, "SHARE")
        ' I_UNIT is filled from P_EPMC. P_VEN1E only goes into mUnit, which Show_Data resets for
        ' each row it reads.
        sx_Go(mRecNo)
        w_produto = sx_GetString("P_PRODUCT")
        w_nome = sx_GetString("P_NAME")
        mUnit = sx_GetDouble("P_VEN1E")
        mCusto = sx_GetDouble("P_EPMC")
        sx_Close()


        sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        '21-12-2004: Primeiros testes com problema: Só permite adicionar linha quando o dado existe
        'Ao tentar adicionar uma linha com um produto que não exista, ao fazer o Commit o programa bloqueia
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("I_PRODUCT", (w_produto))
        sx_PutString("I_NAME", w_nome)
        sx_PutDouble("I_QUANT", 1)
        sx_PutDouble("I_UNIT", mCusto)
        sx_Commit()
        sx_Unlock(sx_RecNo())
        sx_Close()

        Show_Data()

    End Sub

    ''' <summary>
    ''' A drop on the group box sets the output product fields only. Nothing is written to the temp
    ''' file.
    ''' </summary>
    Private Sub GroupBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox1.DragDrop
        'Identificação do produto para acerto de composição
        '-----------------------------------------------------
        Dim w_produto, w_nome As Object

        XUSE(fPCFPRO, "SHARE")
        sx_Go(mRecNo)
        w_produto = sx_GetString("P_PRODUCT")
        w_nome = sx_GetString("P_NAME")
        mUnit = sx_GetDouble("P_VEN1E")
        mCusto = sx_GetDouble("P_EPMC")
        sx_Close()

        sProd.Text = w_produto
        sName.Text = w_nome
        Show_Data()


    End Sub


    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver

        Dim w_row As Object

        'informa que se é possível fazer o Drop sobre esta área
        e.Effect = DragDropEffects.Copy

        'acerto de codigo para funcionar
        w_row = Grid2.ActiveRow.Index
        ' This sets mRecNo from the active lookup row while the drag is still over the grid.
        ' Grid1_DragDrop reads it to reopen the product record with sx_Go.
        mRecNo = Grid2.Rows(w_row).Cells("Recno").Text

    End Sub


    Private Sub GroupBox1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox1.DragOver

        Dim w_row As Object

        'informa que se é possível fazer o Drop sobre esta área
        e.Effect = DragDropEffects.Copy

        'acerto de codigo para funcionar
        w_row = Grid2.ActiveRow.Index
        ' This sets mRecNo the same way for drops on the output-product group box.
        mRecNo = Grid2.Rows(w_row).Cells("Recno").Text

    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If xSalvaEstrutura() = True Then Me.Dispose()
    End Sub
    Function xSalvaEstrutura()
        Dim i As Integer

        'E necessário por forçosamente uma descrição ao documento de transformação
        If Len(Trim(sNomeTransf.Text)) = 0 Then
            MsgBox("Por favor, dê um nome à transformação", MsgBoxStyle.Exclamation)
            sNomeTransf.Focus()
            Exit Function
        End If

        'A linha 0 é o cabeçalho da grid
        If Grid1.Rows.Count <= 1 Then
            MsgBox("Transformação sem produtos.", MsgBoxStyle.Exclamation)
            sNomeTransf.Focus()
            Exit Function
        End If

        '------------------------------------------------
        'Guarda os dados do documento no ficheiro de cabeçalhos
        mNumber = sTransf.Text

        ' The header record is written and closed before any movement line. All lines carry the
        ' same number in A_NUMBER.
        XUSE(fPCFTRA, "RW")
        sx_SetOrder(sx_TagArea("PCFTRA1"))
        sx_AppendBlank()
        sx_Rlock(sx_RecNo())
        sx_PutString("T_NUMBER", mNumber)
        sx_PutString("T_ORIGEM", "DIRECTO")
        sx_PutString("T_DESCR", sNomeTransf.Text)
        sx_PutString("T_OPER", mOper)
        sx_PutString("T_DATE", Today)
        sx_PutString("T_STATUS", "C")
        sx_Commit()
        sx_Close()

        'Guarda os dados do documento no ficheiro de movimento
        '-------------------------------------------------------
        Dim w_lote As Object
        Dim w_docdate As Object
        Dim w_product, w_pname As Object
        Dim w_quant As Object
        Dim w_unit As Object

        w_lote = "A"
        w_docdate = sDateTransf.Text

        mMov = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV1"))

        '***************************************
        ' Grava todos os items
        '***************************************
        For i = 1 To Grid1.Rows.Count ' the last pass is the output product dropped on the group box, if any
            If i = Grid1.Rows.Count Then
                If Trim(sProd.Text) = "" Then Exit For
                mType = "Produz" : w_product = sProd.Text : w_pname = sName.Text : w_quant = CDbl(sQuant.Text) : w_unit = CDbl(sUnit.Text)
            Else
                mType = Grid1.GetData(i, 0) ' Show_Data leaves column 0 blank: every line is consumed ("3")
                w_product = Grid1.GetData(i, 1)
                w_pname = Grid1.GetData(i, 2)
                w_quant = CDbl(Grid1.GetData(i, 3))
                w_unit = CDbl(Grid1.GetData(i, 4))
            End If
            sx_AppendBlank()
            sx_Rlock(sx_RecNo())
            ' The output product ("Produz") gets A_TYPE "0" and comes into stock; the lines get "3".
            If Trim(mType) = "Produz" Then
                sx_PutString("A_TYPE", "0")
            Else
                sx_PutString("A_TYPE", "3")
            End If
            sx_PutString("A_DOC_TP", "A")
            sx_PutString("A_NUMBER", mNumber)
            sx_PutString("A_CLIENT", Space(8))
            sx_PutString("A_PRODUCT", w_product)
            sx_PutString("A_DESC_1", w_pname)
            sx_PutDouble("A_QUANT", w_quant)
            sx_PutDouble("A_UNIT", w_unit)
            sx_PutDouble("A_IVA", "0")
            sx_PutString("A_IVA_TP", "+")

            sx_PutDateString("A_DATE", w_docdate)
            sx_PutDateString("A_DATE_DOC", w_docdate)
            sx_PutDouble("A_CUSTOS", w_unit)
            sx_PutDouble("A_PMC", w_unit)
            sx_PutString("A_MOEDA", "EUR")
            sx_PutDouble("A_CAMBIO", 1)
            sx_PutString("A_TAXA", "C")
            sx_PutInteger("A_ROUND", mDec)
            sx_PutString("A_STATUS", "C")
            sx_PutString("A_STOCK_TP", "S")
            sx_PutString("A_LOC", w_lote)
            sx_PutString("A_UOPER", mOper)
            sx_PutString("A_UTERM", mTermID)
            sx_PutDateString("A_UDATE", Now.ToLongDateString)
            sx_PutString("A_UTIME", Now.ToShortTimeString)
            sx_PutString("A_UPROG", "W/TRF")

            xUpdatePro("Add", w_product, If(Trim(mType) = "Produz", "0", "3"), w_quant, w_lote, w_docdate, 0, "")
            sx_Select(mMov) ' xUpdatePro closes the product table it opened
            sx_Commit()
        Next i
        sx_Commit()
        sx_Close()

        MsgBox("Aplicou a transformação indicada", MsgBoxStyle.Information)
        Me.Dispose()
        Return Nothing
    End Function


    Private Sub btnFam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFam.Click
        mFilter = "Fam"
        xOpenProd(mFilter)
    End Sub
    Private Sub btnNom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNom.Click
        mFilter = "Nom"
        xOpenProd(mFilter)
    End Sub
    Private Sub btnGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGen.Click
        mFilter = "Gen"
        xOpenProd(mFilter)
    End Sub

    Function xOpenProd(ByVal MyTypeSearch As String)

        ' An empty search code is rejected before the product file is opened.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Return True
        End If

        DT1.Clear()
        XUSE(fPCFPRO, "SHARE")

        Select Case MyTypeSearch
            Case "Fam"
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select

        ' When the seek ends at EOF, no list is loaded and the existing DT1 rows are already
        ' cleared.
        sx_Seek(Trim(sProduct.Text))
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If

        sx_Seek(Trim(sProduct.Text))
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        sx_Close()

        xShowProducts()

    End Function

    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub


    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim KeyPress As Short
        KeyPress = Asc(e.KeyChar)

        ' Escape leaves modify or delete mode and restores the normal row look.
        If KeyPress = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow       'altera a cor de fundo da Linha
            Exit Sub
        End If
        If e.KeyChar = "/" Then ContextMenu1.Show(Me, New Point(550, 300))
        If KeyPress = Keys.Enter Then
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
        End If
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    Function xDecideWhatToDo()
        Dim w_recno

        ' Double-click and Enter act only after a context-menu item has set mGridActive. Otherwise
        ' nothing happens.
        If mGridActive = True Then
            w_recno = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow       'altera a cor de fundo da Linha
            Select Case mFunction
                'salvaguardar para utilização futura
                Case "Modify"
            End Select

            Select Case mFunction
                Case "Delete"
                    If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then
                        ' The temp file is opened exclusively to remove the row located by the
                        ' record number from the last column.
                        sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                        sx_Go(w_recno)
                        sx_Delete()
                        sx_Close()
                        Show_Data()
                    End If
            End Select
        End If
        Return True
    End Function

    Private Sub sQuant_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sQuant.Change

        ' This keeps the total and recomputes the unit from it, as Show_Data does. Example: a
        ' total of 22.5 and a quantity of 3 show 7.5. A quantity that is no number becomes 0.
        If Not IsNumeric(sQuant.Text) Then sQuant.Text = 0 : Exit Sub
        If mLoaded = True Then
            'ACERTO DE CUSTOS
            If sQuant.Text > 0 Then
                If mDec = "2" Then
                    sUnit.Text = Format(mTotal / sQuant.Text, "###,##0.00")
                Else
                    sUnit.Text = Format(mTotal / sQuant.Text, "###,##0.00000")
                End If
            End If
        End If

    End Sub

    Private Sub Grid1_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit
        ' This handler writes the edited quantity and unit back to the temp record found by the
        ' last column, then rebuilds the grid from the file.
        If mLoaded = True Then


            Dim w_row = e.Row
            Dim w_recno, id_quant, id_unit As Object

            w_recno = Grid1.GetData(w_row, Grid1.Cols.Count - 1)
            id_quant = Grid1.GetData(w_row, 3)
            id_unit = Grid1.GetData(w_row, 4)
            sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
            sx_Go(w_recno)
            sx_Rlock(sx_RecNo())
            sx_PutDouble("I_QUANT", id_quant)
            sx_PutDouble("I_UNIT", id_unit)
            sx_Commit()
            sx_Unlock(sx_RecNo())
            sx_Close()

            Show_Data()
        End If
    End Sub

    Private Sub miLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLimpa.Click
        If MsgBox("Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
            ' This empties the component list only. The output product fields are kept.
            sx_Zap()
            sx_Close()
            Show_Data()
        End If
    End Sub

    Private Sub sProduct_KeyPressEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyPressEvent) Handles sProduct.KeyPressEvent
        'Filtro por Familia
        'Primeiro: Verifica qual é o filtro
        If e.keyAscii = Keys.Enter And Len(Trim(sProduct.Text)) > 0 Then
            ' Enter in the search box always searches by family, whatever filter was used last.
            mFilter = "Fam"
            xOpenProd(mFilter)
        End If
    End Sub

End Class
