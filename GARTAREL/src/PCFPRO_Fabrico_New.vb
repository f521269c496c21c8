' Builds a manufacturing structure: a list of component products that together make one output
' product, with a quantity and a unit cost. On load the form reserves the next structure number
' from the configuration table and creates a temporary table for the components. The user searches
' products into Grid2 and drags rows onto Grid1, which adds a component, or onto GroupBox1, which
' sets the output product. Every change to the temporary table ends with Show_Data, which rebuilds
' Grid1 and the totals. On Apply the components and the output are copied to the permanent tables.
Option Strict Off
Option Explicit On

Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFPRO_Fabrico_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the product search results shown in Grid2. Its Recno column carries each product's
    ''' record number so a drag can reopen that record.
    ''' </summary>
    Dim DT1 As New DataTable("Produtos")
    Dim DT2 As New DataTable("Estruturas")
    ''' <summary>
    ''' Product-table record number of the row being dragged from Grid2, set by the DragOver
    ''' handlers and read by both DragDrop handlers.
    ''' </summary>
    Dim mRecNo As Double
    Dim mLoadingGrid As Boolean
    ''' <summary>
    ''' Sum of quantity times unit cost over all components, left by the last Show_Data and reused
    ''' by sQuant_Change to recompute the unit cost.
    ''' </summary>
    Dim mTotal As Double
    ''' <summary>
    ''' Stays False until Load finishes, so change and edit events raised while the controls are
    ''' being filled do nothing.
    ''' </summary>
    Dim mLoaded As Boolean = False
    ''' <summary>
    ''' The name is fixed, so each opening of the form deletes and recreates the same temporary
    ''' file.
    ''' </summary>
    Dim w_file As String = mTempFolder & "F0000STR"

    ''' <summary>
    ''' Defines the search-grid schema, configures Grid1 for row selection and dropping, reserves a
    ''' structure number, creates the temporary file and fills in default values. The number must be
    ''' reserved before the form is shown, because sEstrutura displays it and the save writes it.
    ''' </summary>
    Private Sub PCFPRO_Fabrico_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NicePanel2.HeaderText = "Estrutura de Produto Composto"

        Dim w_NumeroSeq, w_idstru, F1, F2 As Object
        Dim Acolumn As DataColumn

        ' Primeiro Grid
        Acolumn = New DataColumn("Produto", GetType(System.String))
        Acolumn.MaxLength = 12
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Nome", GetType(System.String))
        Acolumn.MaxLength = 35
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Recno", GetType(System.Int32))
        DT1.Columns.Add(Acolumn)

        ' Segundo Grid
        Acolumn = New DataColumn("Estrutura", GetType(System.String))
        Acolumn.MaxLength = 12
        DT2.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Nome", GetType(System.String))
        Acolumn.MaxLength = 35
        DT2.Columns.Add(Acolumn)
        Acolumn = New DataColumn("Recno", GetType(System.Int32))
        DT2.Columns.Add(Acolumn)

        ' Inicializa a grid
        Grid2.DisplayLayout.Bands(0).Columns("Produto").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Nome").Width = 230
        Grid2.DisplayLayout.Bands(0).Columns("Stock").Width = 65
        Grid2.DisplayLayout.Bands(0).Columns("Preço1").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Preço2").Width = 70

        NumRows = 19


        ' Leaves only the header row, so a count of 1 later means the structure has no components.
        ' Only columns 3 (quantity) and 4 (unit cost) can be edited.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.Cols(0).AllowEditing = False
        Grid1.Cols(1).AllowEditing = False
        Grid1.Cols(2).AllowEditing = False
        Grid1.Cols(3).AllowEditing = True
        Grid1.Cols(4).AllowEditing = True
        Grid1.Cols(5).AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        ' Both drop targets must accept drops for the DragOver and DragDrop handlers below to run.
        Grid1.AllowDrop = True
        Grid1.ContextMenu = ContextMenu1
        GroupBox1.AllowDrop = True

        Dim NeedNext As Boolean = True
        ' Repeats until it finds a number that has no header record in the transactions table.
        ' Each pass has already advanced the stored counter, so a number that is taken is skipped,
        ' not retried.
        Do While NeedNext

            '  ====================
            '  Obtém o Próximo Nº
            '  ====================
            XUSE(Dranovik1.fPCFCNF2, "RW")
            Call sx_GoTop()
            w_NumeroSeq = sx_GetString("R_STRUNUM")
            ' An empty counter starts from a prefix with a zero suffix, so the first number
            ' produced ends in 00001.
            If Len(Trim(w_NumeroSeq)) = 0 Then
                w_NumeroSeq = "XXT0000"
            End If

            ' Takes five characters from position 4 as the running number; a suffix that is not
            ' numeric makes CInt throw.
            F1 = CInt(Mid(w_NumeroSeq, 4, 5))
            ' Adding 100001 and dropping the leading digit gives the next number padded to five
            ' digits. Example: "XXT00005" gives F1 = 5, CStr(100006) = "100006", so the result is
            ' "XXT00006". At F1 = 99999 the sum is 200000, so the suffix becomes 00000.
            F2 = Mid$(w_NumeroSeq, 1, 3) & Mid$(CStr(100001 + F1), 2, 5)

            '  ==================================
            '  Actualiza o último no ficheiro CNF
            '  ==================================
            Call sx_Rlock(sx_RecNo())
            ' The counter is written back before the existence check, which reserves the number
            ' even if the loop runs again.
            Call sx_PutString("R_STRUNUM", CStr(F2))
            Call sx_Commit()
            Call sx_Close()

            'Verifica se já existe no transaccoes
            XUSE(Dranovik1.fPCFTRS, "SHARE")
            Call sx_SetOrder(sx_TagArea("PCFTRS1"))
            Call sx_Seek(F2)
            ' The code treats end of file after the seek as "no header with this number", so the
            ' number is free.
            If sx_Eof() = True Then
                'tudo OK
                w_idstru = F2
                Call sx_Close()
                NeedNext = False
            Else
                'ERRO - Registo já existe
                Call sx_Close()
                mMsg = "Número de Estrutura já existe: " + F2
                MsgBox(mMsg, MsgBoxStyle.Exclamation)
            End If
        Loop
        '  ==================================

        Call xCriaTempFile(w_file)

        sProd.MaxLength = mProdlen

        ' The reserved number becomes the structure identifier; the save writes it, and Return
        ' compares it with the counter.
        sEstrutura.Text = w_idstru
        sDateEstrutura.Text = Today
        sQuant.Text = 1


        sUnit.Enabled = False
        sCustoTot.Enabled = False

        ' Set last, so that setting sQuant.Text just above did not trigger a recalculation.
        mLoaded = True

    End Sub


    ''' <summary>
    ''' Puts the cursor in the structure-name field each time the form becomes active.
    ''' </summary>
    Private Sub PCFPRO_Fabrico_New_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Dá SetFocus
        Me.sNomeEstrutura.SetFocus()

    End Sub


    ''' <summary>
    ''' Recreates the empty component table: product code, name, quantity (up to 3 decimals) and
    ''' unit cost (up to 5 decimals). Show_Data, the drop handlers, the edit handler, delete, clear
    ''' and save all open this file by the same name.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim w_ok As Object

        '  ===================================================
        'Elimina ficheiro temporário se já existia anteriormente
        '  ===================================================
        System.IO.File.Delete((w_file & ".DBF"))
        ' The table and its index file are both removed. File.Delete does not throw when a file is
        ' absent, so the first run works too.
        System.IO.File.Delete(CObj(w_file & ".CDX"))

        Dim w_len1 As Integer = 4
        w_ok = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_len1)
        Call sx_CreateField("I_PRODUCT", "C", 12, 0)        'Cod.Produto
        Call sx_CreateField("I_NAME", "C", 35, 0)        'Descricao
        Call sx_CreateField("I_QUANT", "N", 12, 3)        'Quantidade
        Call sx_CreateField("I_UNIT", "N", 12, 5)        'Custo
        Call sx_CreateExec()
        Call sx_Close()
    End Function

    ''' <summary>
    ''' Reads every temporary-table row into Grid1, adding up quantity times unit cost into mTotal.
    ''' It then fills the unit-cost and total-cost fields, formatted with 2 or 5 decimals depending
    ''' on mDec.
    ''' </summary>
    Private Function Show_Data()

        Dim w_quant As Object
        Dim mTextLine As String
        Dim w_ok As Object
        Grid1.Rows.Count = 1

        ' mTotal is reset on every refresh so it reflects only the rows now in the file.
        mTotal = 0


        '  =================================
        '  Obtem os dados da tabela temporaria
        '  =================================
        w_ok = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)

        Dim n As Integer
        ' Example: rows of 2 × 3.5 and 1 × 4.25 give mTotal = 11.25; with sQuant = 3 the unit cost
        ' shown is 3.75.
        Do While sx_Eof() = False
            w_quant = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")
            mCusto = mUnit * w_quant
            mTotal = mTotal + mCusto

            ' The leading tab leaves column 0 empty, so product, name, quantity, unit and cost
            ' fall into columns 1 to 5, matching the editable columns 3 and 4 that Grid1_AfterEdit
            ' reads.
            mTextLine = Chr(9)
            mTextLine = mTextLine & sx_GetString("I_PRODUCT") & Chr(9)
            mTextLine = mTextLine & sx_GetString("I_NAME") & Chr(9)
            mTextLine = mTextLine & w_quant & Chr(9)
            If mDec = "2" Then
                mTextLine = mTextLine & Format(mUnit, "###,##0.00") & Chr(9)
                mTextLine = mTextLine & Format(mCusto, "###,##0.00") & Chr(9)
            Else
                mTextLine = mTextLine & Format(mUnit, "###,##0.00000") & Chr(9)
                mTextLine = mTextLine & Format(mCusto, "###,##0.00000") & Chr(9)
            End If
            ' The record number goes in the last column; the delete and edit handlers read it back
            ' with Cols.Count - 1 to find the row in the temporary file.
            mTextLine = mTextLine & sx_RecNo()

            Grid1.AddItem(CStr(mTextLine))

            Call sx_Skip(1)
            n = n + 1
        Loop

        ' A quantity of zero or less leaves the unit-cost field unchanged, so there is no division
        ' by zero.
        If CDbl(sQuant.Text) > 0 Then
            mCusto = mTotal / CDbl(sQuant.Text)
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

        '  ======================
        '  Fecho as tabelas
        '  ======================
        Call sx_Close()

        Grid1.Focus()

        w_ok = Grid1.Rows.Count = 1 Or Trim(sProd.Text) = "" Or CDbl(sQuant.Text) = 0

        Return True

    End Function

    ''' <summary>
    ''' Closes without saving. It steps the counter back one number, but only if the counter still
    ''' equals this form's number, so a number taken by someone else since then is not reused.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Dim F1, F2 As Object
        Dim w_NumeroSeq As String

        '  ====================
        '  Obtém o Ultimo Nº
        '  ====================
        XUSE(Dranovik1.fPCFCNF2, "RW")
        Call sx_GoTop()
        w_NumeroSeq = sx_GetString("R_STRUNUM")
        ' Example: a stored "XXT00005" gives 100001 + 5 - 2 = 100004, which is written back as
        ' "XXT00004".
        F1 = CInt(Mid(w_NumeroSeq, 4, 5))
        F2 = Mid$(w_NumeroSeq, 1, 3) & Mid$(CStr(100001 + F1 - 2), 2, 5)

        '  ==================================
        '  Actualiza o último no ficheiro CNF
        '  ==================================
        If Trim(w_NumeroSeq) = Trim(sEstrutura.Text) Then
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("R_STRUNUM", CStr(F2))
            Call sx_Commit()
        End If
        Call sx_Close()
        ' The temporary file is left on disk; the next load deletes and recreates it.
        Me.Dispose()


    End Sub

    ''' <summary>
    ''' Fills DT1 with every product whose key, in the index chosen by mFilter, starts with the text
    ''' typed in sProduct, and binds it to Grid2.
    ''' </summary>
    Public Function xShowProducts()
        Dim mFrom, mCodIni, mCodPro, mCodName As Object
        Dim ri As DataRow
        Dim mRods As Object

        '
        '  ====================================
        '  Inicializações
        '  ====================================
        '
        Me.Cursor = Cursors.WaitCursor


        '  ====================================
        '  Limpa o DT1
        '  ====================================
        DT1.Clear()

        '  =================
        '  Produto em Custo
        '  =================
        Call XUSE(Dranovik1.fPCFPRO, "SHARE")

        '  =================
        '  Filtra pelo Codigo
        '  =================
        Select Case mFilter
            ' "Fam" searches by product code, "Gen" by the P_REF_GEN field, and "Nom" by name,
            ' each through its own index tag.
            Case "Fam"
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                Call sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        Call sx_Seek(Trim(sProduct.Text))
        ' Only the first mFrom characters of each key are compared, which turns the exact seek
        ' into a prefix scan.
        mFrom = Len(Trim(sProduct.Text))

        '  =================
        '  Filtra pela Familia
        '  =================
        Select Case mFilter
            Case "Fam"
                mCodIni = Mid(sx_GetString("P_PRODUCT"), 1, mFrom)
            Case "Gen"
                mCodIni = Mid(sx_GetString("P_REF_GEN"), 1, mFrom)
            Case "Nom"
                mCodIni = Mid(sx_GetString("P_NAME"), 1, mFrom)
        End Select

        ' Stops at the first key with a different prefix. Example: typing "AB" with codes AB01,
        ' AB02, AC01 loads two rows and stops at AC01.
        Do While mCodIni = Trim(sProduct.Text) And Not sx_Eof()

            ri = DT1.NewRow
            mCodPro = sx_GetString("P_PRODUCT")
            mCodName = sx_GetString("P_NAME")
            mRods = sx_GetDouble("P_VEN1E")

            ri("Produto") = Trim(sx_GetString("P_PRODUCT"))
            ri("Nome") = Trim(sx_GetString("P_NAME"))
            ' Stock shown is the opening stock plus the quantity moved, both read from the product
            ' record.
            ri("Stock") = sx_GetDouble("P_STK_INI") + sx_GetDouble("P_STK_QUA")
            ri("Preço1") = sx_GetDouble("P_VEN1E")
            ri("Preço2") = sx_GetDouble("P_VEN2E")
            ri("Preço3") = sx_GetDouble("P_VEN3E")
            ri("Preço4") = sx_GetDouble("P_VEN4E")
            ri("Preço5") = sx_GetDouble("P_VEN5E")
            ri("Preço6") = sx_GetDouble("P_VEN6E")
            ri("Recno") = sx_RecNo()

            DT1.Rows.Add(ri)
            Call sx_Skip(1)

            ' The prefix is recomputed only while records remain, so at end of file the loop ends
            ' on the Eof test.
            If Not sx_Eof() Then
                Select Case mFilter
                    Case "Fam"
                        mCodIni = Mid(sx_GetString("P_PRODUCT"), 1, mFrom)

                    Case "Gen"
                        mCodIni = Mid(sx_GetString("P_REF_GEN"), 1, mFrom)

                    Case "Nom"
                        mCodIni = Mid(sx_GetString("P_NAME"), 1, mFrom)
                End Select
            End If

        Loop

        Call sx_Close()

        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        Grid2.Focus()
        ' Selects the first result so Grid2.ActiveRow is set before any drag reads it.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If


        Me.Cursor = Cursors.Default

    End Function

    Private Sub Grid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' Single-row auto-drag selection is what raises SelectionDrag when the user drags a row.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
    End Sub

    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        Dim RowNo As Object

        ' DoDragDrop does not return until the drag ends, so the record number set below comes
        ' after the drop; the DragOver handlers set mRecNo before the drop instead.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        RowNo = Grid2.ActiveRow.Index()
        mRecNo = CDbl(Grid2.Rows(CInt(RowNo)).Cells("Recno").Text)

    End Sub

    ''' <summary>
    ''' Adds the dragged product as a new component. It reopens the product by record number,
    ''' appends it to the temporary table and refreshes the grid.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop
        Dim w_name, w_produto As Object
        Dim w_ok As Object
        Call XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_Go(CInt(mRecNo))
        w_produto = sx_GetString("P_PRODUCT")   'Codigo do Produto
        w_name = sx_GetString("P_NAME")     'Nome do Produto
        mUnit = sx_GetDouble("P_VEN1E") 'Preço de venda em euros
        mCusto = sx_GetDouble("P_EPMC") 'Custo Médio Ponderado
        Call sx_Close()

        '  ==========================
        '  Coloco o produto na Temp1
        '  ==========================
        w_ok = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
        Call sx_AppendBlank()
        Call sx_Rlock(sx_RecNo())
        Call sx_PutString("I_PRODUCT", CStr(w_produto))
        Call sx_PutString("I_NAME", CStr(w_name))
        ' Each drop adds a new row with quantity 1 and the weighted average cost P_EPMC as its
        ' unit cost. Dropping the same product twice gives two rows.
        Call sx_PutDouble("I_QUANT", 1)
        Call sx_PutDouble("I_UNIT", mCusto)
        Call sx_Commit()
        Call sx_Unlock(sx_RecNo())
        Call sx_Close()

        Call Show_Data()



    End Sub

    ''' <summary>
    ''' Sets the output product from the dragged record. Only the code and name go to the form; the
    ''' temporary table is unchanged.
    ''' </summary>
    Private Sub GroupBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox1.DragDrop
        Dim w_name, w_produto As Object
        Call XUSE(Dranovik1.fPCFPRO, "SHARE")
        sx_Go(CInt(mRecNo))
        w_produto = sx_GetString("P_PRODUCT")   'Codigo do Produto
        w_name = sx_GetString("P_NAME")     'Nome do Produto
        mUnit = sx_GetDouble("P_VEN1E") 'Preço de venda em euros
        mCusto = sx_GetDouble("P_EPMC") 'Custo Médio Ponderado
        Call sx_Close()
        sProd.Text = w_produto
        sName.Text = w_name

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Both DragOver handlers read the record number from Grid2's active row, so a drop always uses
    ''' the row selected in the search grid.
    ''' </summary>
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles Grid1.DragOver
        e.Effect = DragDropEffects.Copy
        Dim RowNo As Object
        RowNo = Grid2.ActiveRow.Index()
        mRecNo = CDbl(Grid2.Rows(CInt(RowNo)).Cells("Recno").Text)

    End Sub

    Private Sub GroupBox1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles GroupBox1.DragOver
        e.Effect = DragDropEffects.Copy
        Dim RowNo As Object
        RowNo = Grid2.ActiveRow.Index()
        mRecNo = CDbl(Grid2.Rows(CInt(RowNo)).Cells("Recno").Text)
    End Sub

    ''' <summary>
    ''' The form closes only if the save succeeded; a failed validation keeps it open for
    ''' correction.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If xSalvaEstrutura() = True Then
            Me.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Checks the form, makes sure the output product exists (offering to create it), then writes
    ''' one "I" line per component and one "O" line for the output to the lines table, followed by a
    ''' header record. Returns False on any stop, True after the header is saved.
    ''' </summary>
    Public Function xSalvaEstrutura()

        Dim y As Object
        Dim w_TMPI, w_TII As Object
        Dim w_PRODUCT, w_NAME, w_QUANT As Object
        'Verifica se falta o nome da estrutura
        If Len(Trim(sNomeEstrutura.Text)) = 0 Then
            MsgBox("Por favor, dê um nome à estrutura.", MsgBoxStyle.Exclamation)
            sNomeEstrutura.Focus()
            Return False
        End If

        'Verifica se existe algum produto na estrutura
        If Grid1.Rows.Count = 1 Then
            ' A row count of 1 is the header alone, as left by Show_Data when the temporary table
            ' is empty.
            MsgBox("Estrutura sem produtos. Tem de adicionar pelo menos um produto.", MsgBoxStyle.Exclamation)
            sNomeEstrutura.Focus()
            Return False
        End If

        'Verifica se falta o produto da estrutura
        If Len(Trim(sProd.Text)) = 0 Then
            MsgBox("Falta indicar qual o produto que se pretende fabricar.", MsgBoxStyle.Exclamation)
            sProd.Focus()
            Return False
        End If

        'Verifica se falta a quantidade
        If CDbl(sQuant.Text) <= 0 Then
            ' Zero is rejected along with negatives, which also keeps the output line's unit cost
            ' consistent with the division in Show_Data.
            MsgBox("Quantidade a fabricar tem de ser maior ou igual a zero.", MsgBoxStyle.Exclamation)
            sQuant.Focus()
            Return False
        End If

        '  ===========================================
        XUSE(Dranovik1.fPCFPRO, "SHARE")
        '  ==========================================

        '  ==========================
        '  Verifica se o produto existe
        '  ==========================
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        ' The code is searched untrimmed, just as it is written if a new product is created below.
        Call sx_Seek(sProd.Text)
        If sx_Eof() = True Then
            'Perguntar se quer criar o produto
            Call sx_Close()
            y = MsgBox("Produto a fabricar não existe. Adiciona Produto?", MsgBoxStyle.YesNo)
            If y = MsgBoxResult.Yes Then
                If Len(Trim(sName.Text)) = 0 Then
                    MsgBox("Qual o nome do produto que se pretende fabricar?", MsgBoxStyle.Exclamation)
                    sName.Focus()
                    Return False
                End If
                'Cria um novo registo no PCFPRO
                XUSE(Dranovik1.fPCFPRO, "RW")
                Call sx_AppendBlank()
                Call sx_Rlock(sx_RecNo())
                sx_PutString("P_PRODUCT", sProd.Text)
                sx_PutDateString("P_DATE", Today)
                sx_PutString("P_NAME", Trim(sName.Text))
                sx_PutString("P_IVA_TP", "+")
                sx_PutDouble("P_IVA", 23)
                sx_PutString("P_CABO", "N")
                sx_PutDateString("P_DATE", Today)
                sx_PutString("P_MATSER", "P")
                sx_PutString("P_MODO", "EUR")
                sx_PutString("P_STK_MOE", "EUR")
                Call sx_Commit()
                Call sx_Unlock(sx_RecNo())
                Call sx_Close()
            Else
                'cancela o artigo principal
                sProd.Focus()
                Return False
            End If
        End If
        Call sx_Close()

        '  =============================================
        '  Abre as tabelas
        '  =============================================
        w_TMPI = sx_Use(w_file, "Temp", OPEN_READONLY, SDEFOX)
        ' Both tables stay open together; sx_Select switches between their work areas using the
        ' handles returned here.
        w_TII = XUSE(Dranovik1.fPCFTRI, "RW")
        Call sx_Select(w_TMPI)

        Call sx_GoTop()

        ' The components are written in the temporary table's record order, each tagged "I" with
        ' the structure number.
        Do While sx_Eof() = False

            w_PRODUCT = sx_GetString("I_PRODUCT")
            w_NAME = sx_GetString("I_NAME")
            w_QUANT = sx_GetDouble("I_QUANT")
            mUnit = sx_GetDouble("I_UNIT")

            'Constroi a estrutura
            Call sx_Select(w_TII)
            ' Appends must go to the lines table, and the code switches back to the temporary
            ' table before Skip, so Skip moves through the components.
            Call sx_AppendBlank()
            Call sx_Rlock(sx_RecNo())
            Call sx_PutString("I_TYPE", "I")
            Call sx_PutString("I_IDENT", sEstrutura.Text)
            Call sx_PutString("I_PRODUCT", w_PRODUCT)
            Call sx_PutString("I_PROD_NM", CStr(w_NAME))
            Call sx_PutDouble("I_QUANT", CDbl(w_QUANT))
            Call sx_PutDouble("I_UNIT", mUnit)
            Call sx_Commit()
            Call sx_Select(w_TMPI)

            Call sx_Skip(1)
        Loop


        'Constroi a estrutura de OUTPUT - Produto a vender
        Call sx_Select(w_TII)
        ' The output line takes quantity and unit cost from the form fields; sUnit holds the text
        ' Show_Data formatted from mTotal / sQuant.
        Call sx_AppendBlank()
        Call sx_Rlock(sx_RecNo())
        Call sx_PutString("I_TYPE", "O")
        Call sx_PutString("I_IDENT", sEstrutura.Text)
        Call sx_PutString("I_PRODUCT", sProd.Text)
        Call sx_PutString("I_PROD_NM", CStr(sName.Text))
        Call sx_PutDouble("I_QUANT", CDbl(sQuant.Text))
        Call sx_PutDouble("I_UNIT", CDbl(sUnit.Text))
        Call sx_Commit()
        Call sx_Close()
        ' Closes the temporary table as well, leaving no work area open before the header table is
        ' opened.
        Call sx_Select(w_TMPI)
        Call sx_Close()


        '  ========================================================
        '  Cria registo com informação sobre a estrutura (PCFTRS)
        '  ========================================================

        XUSE(Dranovik1.fPCFTRS, "RW")
        Call sx_AppendBlank()
        Call sx_Rlock(sx_RecNo())
        Call sx_PutString("T_IDENT", sEstrutura.Text)
        Call sx_PutString("T_DESCR", sNomeEstrutura.Text)
        Call sx_PutString("T_OPER", mOperID)
        Call sx_PutDateString("T_DATE", Now.ToShortDateString)
        Call sx_PutString("T_TIME", Now.ToShortTimeString)
        Call sx_PutString("T_FLAG", "X")
        Call sx_Commit()
        Call sx_Unlock(sx_RecNo())


        Call sx_Close()

        MsgBox("Gravou uma nova Estrutura com o nº " & sEstrutura.Text)

        Return True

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

    ''' <summary>
    ''' Checks that a search text exists and that the seek finds at least one key, then delegates to
    ''' xShowProducts. xShowProducts reads the shared mFilter, not this parameter; each caller
    ''' assigns mFilter first, so both agree.
    ''' </summary>
    Public Function xOpenProd(ByVal MyTypeSearch As String)

        Dim mFrom, mCodIni As Object

        ' An empty search is refused because an empty prefix would match every product.
        If Trim(sProduct.Text) = "" Then
            MsgBox("Necessário um Código", MsgBoxStyle.Exclamation)
            sProduct.Focus()
            Return True
        End If

        '  ====================================
        '  Limpa o DT1
        '  ====================================
        DT1.Clear()

        '  =================
        '  Produto em Custo
        '  =================
        Call XUSE(Dranovik1.fPCFPRO, "SHARE")

        '  =================
        '  Filtra pelo Codigo
        '  =================
        Select Case MyTypeSearch
            Case "Fam"
                Call sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case "Gen"
                Call sx_SetOrder(sx_TagArea("PCFPRO4"))
            Case "Nom"
                Call sx_SetOrder(sx_TagArea("PCFPRO2"))
        End Select
        Call sx_Seek(Trim(sProduct.Text))
        ' With no match, DT1 is not cleared and Grid2 keeps its previous results.
        If sx_Eof() = True Then
            Call sx_Close()
            MsgBox("Não existem produtos para essa família", MsgBoxStyle.Information)
            Exit Function
        End If


        mFrom = Len(Trim(sProduct.Text))

        '  =================
        '  Filtra pela Familia
        '  =================
        Select Case MyTypeSearch
            Case "Fam"
                mCodIni = Mid(sx_GetString("P_PRODUCT"), 1, mFrom)
            Case "Gen"
                mCodIni = Mid(sx_GetString("P_REF_GEN"), 1, mFrom)
            Case "Nom"
                mCodIni = Mid(sx_GetString("P_NAME"), 1, mFrom)
        End Select
        Call sx_Seek(Trim(sProduct.Text))

        If sx_Eof() = True Then
            Call sx_Close()
            MsgBox("Não existem produtos para essa selecção", MsgBoxStyle.Exclamation)
            Exit Function
        End If

        Call sx_Close()
        ' The table is closed first because xShowProducts opens it again itself.
        xShowProducts()


    End Function

    ''' <summary>
    ''' Turns on Grid1 highlighting and sets modify mode; the action runs on Enter or double-click
    ''' through xDecideWhatToDo.
    ''' </summary>
    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"

    End Sub

    ''' <summary>
    ''' Same as modify, but the next Enter or double-click asks for and performs a row delete.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"

    End Sub

    ''' <summary>
    ''' Escape leaves grid mode and restores the passive appearance, "/" opens the menu at a fixed
    ''' point on the form, and Enter runs the chosen action only while grid mode is on.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim Tecla As Short


        Tecla = Asc(e.KeyChar)

        '  ===============
        '  ESCAPE
        '  ===============
        If Tecla = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        '  ===============
        '  MENU PRINCIPAL
        '  ===============
        If e.KeyChar = "/" Then
            ContextMenu1.Show(Me, New Point(550, 300))
            Exit Sub
        End If

        '  ===============
        '  ENTER
        '  ===============
        If Tecla = Keys.Enter AndAlso mGridActive Then
            xDecideWhatToDo()
        End If

    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' Double-click has no effect unless modify or delete mode was chosen from the menu.
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Runs the action chosen in the menu on the current Grid1 row, then returns the grid to its
    ''' passive look.
    ''' </summary>
    Public Function xDecideWhatToDo()

        Dim fRecno As Object
        Dim v1 As Object
        Dim w_ok As Object

        If mGridActive Then
            ' The last column holds the temporary-table record number written by Show_Data.
            fRecno = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            Select Case mFunction
                ' Modify needs no action here: edited cells are saved by Grid1_AfterEdit.
                Case "Modify"

                Case "Delete"
                    v1 = MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina")
                    If v1 = MsgBoxResult.Yes Then
                        ' The table is opened exclusively for the delete, then the grid and totals
                        ' are rebuilt.
                        w_ok = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                        sx_Go(CInt(fRecno))
                        sx_Delete()
                        sx_Close()
                        Show_Data()
                    End If
            End Select
        End If

        Return True

    End Function

    Private Sub sQuant_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sQuant.Change
        ' The guard skips the change raised while Load sets the default quantity, before the grid
        ' holds anything.
        If mLoaded Then
            ' Keeps the total and recomputes the unit cost. For example, 30.00 / 4 = 7.50.
            If CDbl(sQuant.Text) > 0 Then
                mCusto = mTotal / CDbl(sQuant.Text)
                If mDec = "2" Then
                    sUnit.Text = Format(mCusto, "###,##0.00")
                Else
                    sUnit.Text = Format(mCusto, "###,##0.00000")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes an edited quantity or unit cost back to the temporary table, then rebuilds Grid1 so
    ''' the row cost and the totals follow the new values.
    ''' </summary>
    Private Sub Grid1_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit

        If mLoaded Then
            Dim DataRow As Object
            Dim ValFromGrid, MyQuantCol, MyCustoCol As Object
            Dim w_ok As Object

            DataRow = e.Row
            ' The row's record number and its columns 3 and 4 are read even if only one of them
            ' was edited; both are written back.
            ValFromGrid = Grid1.GetData(DataRow, Grid1.Cols.Count - 1)
            MyQuantCol = Grid1.GetData(DataRow, 3)  'Quantidade
            MyCustoCol = Grid1.GetData(DataRow, 4)  'Custo

            w_ok = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
            Call sx_Go(CInt(ValFromGrid))
            Call sx_Rlock(sx_RecNo())
            Call sx_PutDouble("I_QUANT", CDbl(MyQuantCol))
            Call sx_PutDouble("I_UNIT", CDbl(MyCustoCol))
            Call sx_Commit()
            Call sx_Unlock(sx_RecNo())
            Call sx_Close()

            ' The refresh also reformats the edited cells to the chosen decimal count.
            Show_Data()
        End If

    End Sub

    Private Sub miLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLoad.Click
        ' Only shows a message; no structure is loaded.
        MsgBox("Pede o nº da Estrutura que quer copiar")
    End Sub

    ''' <summary>
    ''' Clears all components after a confirmation by zapping the temporary table. The refresh then
    ''' shows zero totals.
    ''' </summary>
    Private Sub miLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLimpa.Click
        Dim v1 As Object
        Dim w_ok As Object
        v1 = MsgBox("Tem a certeza?", MsgBoxStyle.YesNo)
        If v1 = MsgBoxResult.Yes Then
            w_ok = sx_Use(w_file, "Temp", OPEN_READWRITE, SDEFOX)
            Call sx_Zap()
            Call sx_Close()
            Show_Data()
        End If
    End Sub

    Private Sub sProduct_KeyPressEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyPressEvent) Handles sProduct.KeyPressEvent
        ' Enter in the search box runs a product-code ("Fam") search, like the matching button.
        If e.keyAscii = Keys.Enter And Len(Trim(sProduct.Text)) > 0 Then
            mFilter = "Fam"
            xOpenProd(mFilter)
        End If
    End Sub

    Private Sub btnNewProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProd.Click
        ' Opens the new-product form modally; the search grid is not refreshed afterwards.
        Dim MyProd As New PCFPRO_Novo
        MyProd.ShowDialog()
    End Sub

End Class
