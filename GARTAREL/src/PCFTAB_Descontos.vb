Imports System.IO
Imports Apollo.ApolloAPI
Public Class PCFTAB_Descontos
    Inherits System.Windows.Forms.Form
    Dim Tbl As New DataTable("Table")

    ''' <summary>
    ''' Record number of the grid row chosen in xDecideWhatToDo; xModifica, the Delete branch and
    ''' the Modify branch of xUpdate all position fPCFDES on it with sx_Go.
    ''' </summary>
    Dim mTblRec As Double

    Dim Start, Finish, TotalTime As Double
    Dim mTop As Integer = 568
    Dim mWid1 As Integer = 104
    Dim mLef1T As Integer = 136
    Dim mLef1B As Integer = 248
    Dim mWid2 As Integer = 304
    Dim mLef2T As Integer = 136
    Dim mLef2B As Integer = 464
    ''' <summary>
    ''' mCliCd is the partner code whose entries are listed; when it is empty Get_Table_Items lists
    ''' every entry of the current type instead of one partner's.
    ''' </summary>
    Dim mCliCd, mCliNm As String

    Dim w_file As String
    ''' <summary>
    ''' Set by xUpdate when the partner code is missing; btnSave_Click reads it to decide whether
    ''' the edit panel may close.
    ''' </summary>
    Dim mErro As Boolean
    Dim nRecs As Double
    ''' <summary>
    ''' Divisor for the row counter in Get_Table_Items; the counter is tested against it every 200
    ''' rows.
    ''' </summary>
    Dim mFreq As Double = 200
    ''' <summary>
    ''' "" when no single partner is loaded, "Cli" for a customer and "For" for a supplier; btnNext
    ''' and btnPrev use it to choose which master file to step through.
    ''' </summary>
    Dim mFindInd As String
    ''' <summary>
    ''' Becomes True once the six level rows exist in sNivel, so later calls to xModifica or xAdd
    ''' only relabel them instead of adding more.
    ''' </summary>
    Dim mNivelFilled As Boolean

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub
    Private Sub PCFTAB_Descontos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        xSetTooltips()
        NicePanel2.Visible = False
        btnSave.Visible = False

        ' Mode "X" opens the whole discount table: no partner is chosen, so the record count is
        ' taken and the next/previous buttons are hidden because there is no partner to step from.
        If mCallFrom = "X" Then
            mCliCd = ""
            mCliNm = ""
            XUSE(fPCFDES, "SHARE")
            sx_SetOrder(sx_TagArea("PCFDES1"))
            nRecs = sx_RecCount()
            sx_CloseAll()
            btnNext.Visible = False
            btnPrev.Visible = False
            mFindInd = ""

        ElseIf mSubFunction = "C" Then
            XUSE(fNORVALIA, "SHARE")
            sx_Go(mPointerP2)
            mCliCd = sx_GetString("C_CLIENT")
            mCliNm = sx_GetString("C_NAME")
            sx_Close()
            NicePanel1.HeaderText = "Descontos ao Cliente " & mCliNm
            mFindInd = "Cli"
        Else
            XUSE(fPCFFOR, "SHARE")
            sx_Go(mPointerP2)
            mCliCd = sx_GetString("F_SUPPLIER")
            mCliNm = sx_GetString("F_NAME")
            sx_Close()
            NicePanel1.HeaderText = "Descontos do Fornecedor " & mCliNm
            mFindInd = "For"
        End If

        ' Each price box is set to the program's decimal symbol and digit count instead of the
        ' machine's regional settings; the grouping symbol first set to "~" is replaced on the
        ' next line by mDecSep.
        sPrc1.NumberDetectRegionalOptions = False
        sPrc1.NumberDigitGroupingSymbol = "~"
        sPrc1.NumberDecimalSymbol = mDecSym
        sPrc1.NumberDigitGroupingSymbol = mDecSep
        sPrc1.NumberOfDecimalDigits = mDec

        sPrc2.NumberDetectRegionalOptions = False
        sPrc2.NumberDigitGroupingSymbol = "~"
        sPrc2.NumberDecimalSymbol = mDecSym
        sPrc2.NumberDigitGroupingSymbol = mDecSep
        sPrc2.NumberOfDecimalDigits = mDec

        sPrc3.NumberDetectRegionalOptions = False
        sPrc3.NumberDigitGroupingSymbol = "~"
        sPrc3.NumberDecimalSymbol = mDecSym
        sPrc3.NumberDigitGroupingSymbol = mDecSep
        sPrc3.NumberOfDecimalDigits = mDec

        sPrc4.NumberDetectRegionalOptions = False
        sPrc4.NumberDigitGroupingSymbol = "~"
        sPrc4.NumberDecimalSymbol = mDecSym
        sPrc4.NumberDigitGroupingSymbol = mDecSep
        sPrc4.NumberOfDecimalDigits = mDec

        ' The grid must be loaded before selection mode is switched off; Get_Table_Items also
        ' clears mFunction, so no row action is armed when the form opens.
        Get_Table_Items()
        mGridActive = False

    End Sub

    ''' <summary>
    ''' Reloads Grid1 from fPCFDES for the current type and partner and is called after every
    ''' change, delete or navigation. It seeks the key type+partner on the PCFDES1 order and reads
    ''' forward while the type still matches, stopping early when the partner (or, with no partner,
    ''' the type) changes. Each row shows the four discounts, their combined value, the product
    ''' family name and the validity dates, and ends with the record number, which later actions use
    ''' to find the record again.
    ''' </summary>
    Private Sub Get_Table_Items()
        Dim w_Item As String
        Dim nDesArea, nFamArea, w_Tot, sCampo, w_FamCd As Object

        Dim mDesct, mDesct2, mDesct3, mDesct4 As Object
        Dim mFamName As Object


        ' Keeping only the header row clears the previous list; the grid stays read-only and
        ' unhighlighted until a Modify or Delete action arms it.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        ' With no partner the header names the whole type; with a partner the name is looked up
        ' again by code, so it is also current after btnNext, btnPrev or a search changed mCliCd.
        If mCliCd = "" Then
            If mSubFunction = "C" Then
                NicePanel1.HeaderText = "Descontos a Clientes"
            Else
                NicePanel1.HeaderText = "Descontos de Fornecedores"
            End If
        Else

            If mSubFunction = "C" Then
                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCd)
                mCliNm = sx_GetString("C_NAME")
                sx_Close()
                NicePanel1.HeaderText = "Cliente: " & Trim(mCliCd) & " - " & mCliNm
            Else
                XUSE(fPCFFOR, "SHARE")
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                sx_Seek(mCliCd)
                mCliNm = sx_GetString("F_NAME")
                sx_Close()
                NicePanel1.HeaderText = "Fornecedor: " & Trim(mCliCd) & " - " & mCliNm
            End If
        End If
        ' XUSE returns the work area of each opened file, kept so the loop can switch between the
        ' discount and family files with sx_Select while leaving each one positioned.
        nDesArea = XUSE(fPCFDES, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDES1"))

        nFamArea = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))
        sx_Select(nDesArea)

        ' The seek key is the one-letter type followed by the partner code; with an empty partner
        ' it lands on the first entry of that type.
        sx_Seek(mSubFunction & mCliCd)
        w_Tot = 0

        ' The grid is hidden during the bulk AddItem calls and shown again after the loop.
        Grid1.Visible = False

        Do While sx_GetString("D_TYPE") = mSubFunction And sx_Eof = 0
            mDesctCd = sx_GetString("D_DESCT_CD")

            mDesct = sx_GetDouble("D_DESCT")
            mDesct2 = sx_GetDouble("D_DESCT2")
            mDesct3 = sx_GetDouble("D_DESCT3")
            mDesct4 = sx_GetDouble("D_DESCT4")

            ' Discounts are chained, each one applied to what the earlier ones left. Example: 10
            ' then 5 gives 10 + (100 - 10) * 5 / 100 = 14.5; a zero discount is skipped and leaves
            ' the value unchanged.
            sCampo = mDesct
            If mDesct2 <> 0 Then
                sCampo = sCampo + ((100 - sCampo) * mDesct2) / 100
            End If
            If mDesct3 <> 0 Then
                sCampo = sCampo + ((100 - sCampo) * mDesct3) / 100
            End If
            If mDesct4 <> 0 Then
                sCampo = sCampo + ((100 - sCampo) * mDesct4) / 100
            End If

            ' The first three characters of the class code select the product family; "***" stands
            ' for every product, and a family code not found in fPCFFAM leaves the name empty.
            w_FamCd = Mid(mDesctCd, 1, 3)
            If w_FamCd = "***" Then
                mFamName = "TODOS OS PRODUTOS"
            Else
                sx_Select(nFamArea)
                sx_Seek(w_FamCd)
                If Not sx_Eof() Then
                    mFamName = sx_GetString("F_NAME")
                Else
                    mFamName = ""
                End If
                ' The discount area is selected again before reading on, because the next
                ' sx_GetString and sx_Skip calls act on the selected area.
                sx_Select(nDesArea)

            End If

            ' Columns are separated by tabs and the row starts with one, so the first grid column
            ' stays empty; the record number must stay last, because xDecideWhatToDo reads it from
            ' Cols.Count - 1.
            w_Item = Chr(9)
            w_Item = w_Item & sx_GetString("D_TYPE") & Chr(9)
            w_Item = w_Item & sx_GetString("D_CLIENT") & Chr(9)
            w_Item = w_Item & mDesctCd & Chr(9)
            w_Item = w_Item & sx_GetString("D_NIVEL") & Chr(9)
            w_Item = w_Item & Format(mDesct, "##0.0") & Chr(9)
            w_Item = w_Item & Format(mDesct2, "##0.0") & Chr(9)
            w_Item = w_Item & Format(mDesct3, "##0.0") & Chr(9)
            w_Item = w_Item & Format(mDesct4, "##0.0") & Chr(9)
            w_Item = w_Item & Format(sCampo, "##0.00") & Chr(9)
            w_Item = w_Item & mFamName & Chr(9)
            w_Item = w_Item & xx_GetDateString("D_INICIO") & Chr(9)
            w_Item = w_Item & xx_GetDateString("D_FIM") & Chr(9)
            w_Item = w_Item & sx_RecNo() & Chr(9)

            Grid1.AddItem(w_Item)
            sx_Skip(1)
            w_Tot = w_Tot + 1

            If w_Tot Mod mFreq = 0 Then
                Dim w_rerec As Integer
                w_rerec = w_Tot / mFreq

            End If

            ' When the next record belongs to another type (listing all) or another partner, the
            ' loop is ended by moving past the last record so that sx_Eof becomes true.
            If mCliCd = "" Then
                If sx_GetString("D_TYPE") <> mSubFunction Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            Else
                If sx_GetString("D_CLIENT") <> mCliCd Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If
        Loop

        sx_CloseAll()
        Grid1.Visible = True

        NicePanel1.FooterText = "Total de Entradas: " & w_Tot
        Grid1.Refresh()

        ' Clears any armed Add or Modify, so a later click on the grid does nothing until a mode
        ' is chosen again.
        mFunction = ""

        Grid1.Focus()


    End Sub

    Function xSetTooltips()
        Dim xNextLevel As Object


        ToolTip1.SetToolTip(Grid1, xNextLevel)
        ToolTip1.SetToolTip(btnReturn, "Sai deste ecrã")

    End Function

    ''' <summary>
    ''' Arms Modify: the grid shows a solid focus on the top row, and the next click or Enter on a
    ''' row opens that record in the edit panel.
    ''' </summary>
    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"

    End Sub

    Private Sub miDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub Grid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Click
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Runs the armed action on the current row, but only when selection is active, the grid has at
    ''' least one data row and the current row is not the header (row 0). The stored record number
    ''' is taken from the last column, and the highlight is switched off before the action runs.
    ''' </summary>
    Function xDecideWhatToDo()
        Dim w_Dummy

        If mGridActive And Grid1.Rows.Count > 1 And Grid1.Row > 0 Then

            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Modify" Then
                xModifica()
            End If

            If mFunction = "Delete" Then
                ' Deletion needs a Yes; the file is opened for writing only for the delete and
                ' closed before the grid is reloaded, so the removed row disappears from the list.
                w_Dummy = MsgBox("Tem a certeza?", MsgBoxStyle.YesNo, "Elimina")

                If w_Dummy = MsgBoxResult.Yes Then
                    XUSE(fPCFDES, "RW")
                    sx_Go(mTblRec)
                    sx_Delete()
                    sx_Close()
                    Get_Table_Items()

                End If

            End If
        End If
    End Function

    ''' <summary>
    ''' Opens the edit panel on the record in mTblRec, copies its fields into the boxes and closes
    ''' the file again; nothing is written here, since xUpdate reopens the file and writes when Save
    ''' is pressed.
    ''' </summary>
    Function xModifica()
        NicePanel2.Visible = True
        btnSave.Visible = True

        XUSE(fPCFDES, "RW")
        sx_Go(mTblRec)

        sClient.Text = Trim(sx_GetString("D_CLIENT"))

        sDesctCd.Text = Trim(sx_GetString("D_DESCT_CD"))

        sNivel.AllHeaderCaptions = "Nível"
        sNivel.MaxVisible = 6

        Dim w_array(5) As String

        Dim mDesct, mDesct2, mDesct3, mDesct4, sCampo As Object

        w_array(0) = "A - Preço 1"
        w_array(1) = "B - Preço 2"
        w_array(2) = "C - Preço 3"
        w_array(3) = "D - Preço 4"
        w_array(4) = "E - Preço 5"
        w_array(5) = "F - Preço 6"
        Dim i As Integer

        ' The six rows of the level list are added on the first call only; their labels are set on
        ' every call.
        For i = 0 To 5
            If Not mNivelFilled Then sNivel.AddRow()
            sNivel.ItemText(i, 0) = w_array(i)
        Next
        mNivelFilled = True

        ' The stored level is a single letter, while xAdd shows the full label; xUpdate keeps only
        ' the first character, so both forms store the same letter.
        sNivel.EditText = Trim(sx_GetString("D_NIVEL"))

        sDesct1.Text = sx_GetDouble("D_DESCT")
        sDesct2.Text = sx_GetDouble("D_DESCT2")
        sDesct3.Text = sx_GetDouble("D_DESCT3")
        sDesct4.Text = sx_GetDouble("D_DESCT4")

        mDesct = sx_GetDouble("D_DESCT")
        mDesct2 = sx_GetDouble("D_DESCT2")
        mDesct3 = sx_GetDouble("D_DESCT3")
        mDesct4 = sx_GetDouble("D_DESCT4")

        ' Same combined value as in the grid, computed as what remains of 100 after each discount.
        ' Example: 10 and 5 leave 100 * 90 / 100 = 90, then 90 * 95 / 100 = 85.5, and 100 - 85.5 =
        ' 14.5.
        sCampo = 100
        If mDesct <> 0 Then
            sCampo = (sCampo * (100 - mDesct)) / 100
        End If
        If mDesct2 <> 0 Then
            sCampo = (sCampo * (100 - mDesct2)) / 100
        End If
        If mDesct3 <> 0 Then
            sCampo = (sCampo * (100 - mDesct3)) / 100
        End If
        If mDesct4 <> 0 Then
            sCampo = (sCampo * (100 - mDesct4)) / 100
        End If

        sCombined.Text = Format(100 - sCampo, "###.##")


        sInicio.Text = xx_GetDateString("D_INICIO")
        sFim.Text = xx_GetDateString("D_FIM")
        sProd1.Text = Trim(sx_GetString("D_PROD1"))
        sPrc1.Text = sx_GetDouble("D_PRE1")
        sProd2.Text = Trim(sx_GetString("D_PROD2"))
        sPrc2.Text = sx_GetDouble("D_PRE2")
        sProd3.Text = Trim(sx_GetString("D_PROD3"))
        sPrc3.Text = sx_GetDouble("D_PRE3")
        sProd4.Text = Trim(sx_GetString("D_PROD4"))
        sPrc4.Text = sx_GetDouble("D_PRE4")

        sx_Close()

        sDesctCd.Focus()

    End Function
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        Dim KeyCode As Short = Asc(e.KeyChar)

        If KeyCode = Keys.Escape Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

        ElseIf e.KeyChar = "/" Then
            ' The menu opens at a fixed point on the form, whatever the cursor position.
            TabContext.Show(Me, New Point(450, 200))

        ElseIf KeyCode = Keys.Enter Then
            If mGridActive Then
                xDecideWhatToDo()
            End If

        ElseIf e.KeyChar = "M" Or e.KeyChar = "m" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Modify"

        ElseIf e.KeyChar = "E" Or e.KeyChar = "e" Then
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            Grid1.Refresh()
            Grid1.Focus()
            mGridActive = True
            mFunction = "Delete"

        ElseIf e.KeyChar = "I" Or e.KeyChar = "i" Then
            ' The temporary table is rebuilt from scratch on each print, then filled with the
            ' current partner's entries before the report file is looked for.
            w_file = mTempFolder & "T0000DES"
            xCriaTempFile(w_file)
            xExtraiDados()

            mReport = mPath8 & "CR_PCFDES.rpt"

            If File.Exists(mReport) Then
                ' The report settings, including the title chosen by type, are placed in the
                ' shared variables before the print form is shown.
                mSubRep = ""
                mSubRep2 = ""
                mChangeSeq = True
                mSelectedSort = ""
                mPrtFilter = ""
                If mSubFunction = "C" Then
                    mRepName = "Tabela de Descontos - Clientes"
                Else
                    mRepName = "Tabela de Descontos - Fornecedores"
                End If


                If File.Exists(mReport) = False Then
                    MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Dim frmPrint As New CRPrint
                frmPrint = New CRPrint
                frmPrint.ShowDialog()
                frmPrint.Dispose()
            Else
                MsgBox("Mapa não definido", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the edit panel to fPCFDES according to mFunction. An empty partner code is refused
    ''' and sets mErro; Modify overwrites the record at mTblRec, and Add appends a new one only when
    ''' its key is not already present. Both write branches commit, close the file and reload the
    ''' grid.
    ''' </summary>
    Function xUpdate()
        Dim w_file As String

        mErro = False

        If Trim(sClient.Text) = "" Then
            If mSubFunction = "C" Then
                MsgBox("Código de Cliente têm de ser entrado", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Código de Fornecedor têm de ser entrado", MsgBoxStyle.Exclamation)
            End If

            sClient.Focus()
            mErro = True

        ElseIf mFunction = "Modify" Then

            ' Modify writes every field except D_TYPE and D_CLIENT, so a partner code changed in
            ' the panel is not saved; the file is opened exclusively for the write.
            XUSE(fPCFDES, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFDES1"))
            sx_Go(mTblRec)

            sx_PutString("D_DESCT_CD", sDesctCd.Text)
            sx_PutString("D_NIVEL", Mid(sNivel.EditText, 1, 1))
            sx_PutDouble("D_DESCT", sDesct1.Text)
            sx_PutDouble("D_DESCT2", sDesct2.Text)
            sx_PutDouble("D_DESCT3", sDesct3.Text)
            sx_PutDouble("D_DESCT4", sDesct4.Text)
            sx_PutDateString("D_INICIO", sInicio.Text)
            sx_PutDateString("D_FIM", sFim.Text)
            sx_PutString("D_PROD1", sProd1.Text)
            sx_PutDouble("D_PRE1", sPrc1.Text)
            sx_PutString("D_PROD2", sProd2.Text)
            sx_PutDouble("D_PRE2", sPrc2.Text)
            sx_PutString("D_PROD3", sProd3.Text)
            sx_PutDouble("D_PRE3", sPrc3.Text)
            sx_PutString("D_PROD4", sProd4.Text)
            sx_PutDouble("D_PRE4", sPrc4.Text)
            sx_Commit()
            sx_Close()

            Get_Table_Items()
            Grid1.Focus()

        ElseIf mFunction = "Add" Then

            XUSE(fPCFDES, "EXCLUSIVE")
            sx_SetOrder(sx_TagArea("PCFDES1"))
            ' Adding is refused when the seek finds an existing entry for this key: type, partner,
            ' class and start date, laid out as in PCFDES1.
            sx_Seek(mSubFunction & Mid(sClient.Text & Space(8), 1, 8) & Mid(sDesctCd.Text & Space(3), 1, 3) & DTOS(sInicio.Text))

            ' Each part of the key is padded to its width before the seek: partner "123" becomes
            ' "123" plus five spaces and class "A" becomes "A" plus two spaces, followed by the
            ' start date as DTOS text.
            If Not sx_Eof() Then
                sx_Close()
                ' The duplicate case leaves mErro False, so btnSave_Click still closes the panel
                ' after this message.
                MsgBox("Essa entrada já existe", MsgBoxStyle.Exclamation)
            Else
                ' A blank record is appended and every field, including type and partner, is
                ' filled from the panel before commit.
                sx_AppendBlank()
                sx_PutString("D_TYPE", mSubFunction)
                sx_PutString("D_CLIENT", sClient.Text)
                sx_PutString("D_DESCT_CD", sDesctCd.Text)
                sx_PutString("D_NIVEL", Mid(sNivel.EditText, 1, 1))
                sx_PutDouble("D_DESCT", sDesct1.Text)
                sx_PutDouble("D_DESCT2", sDesct2.Text)
                sx_PutDouble("D_DESCT3", sDesct3.Text)
                sx_PutDouble("D_DESCT4", sDesct4.Text)
                sx_PutDateString("D_INICIO", sInicio.Text)
                sx_PutDateString("D_FIM", sFim.Text)
                sx_PutString("D_PROD1", sProd1.Text)
                sx_PutDouble("D_PRE1", sPrc1.Text)
                sx_PutString("D_PROD2", sProd2.Text)
                sx_PutDouble("D_PRE2", sPrc2.Text)
                sx_PutString("D_PROD3", sProd3.Text)
                sx_PutDouble("D_PRE3", sPrc3.Text)
                sx_PutString("D_PROD4", sProd4.Text)
                sx_PutDouble("D_PRE4", sPrc4.Text)
                sx_Commit()
                sx_Close()

                Get_Table_Items()
                Grid1.Focus()

            End If
        End If

    End Function

    ''' <summary>
    ''' Escape reloads the grid from the file and returns focus to it; the reload also clears
    ''' mFunction.
    ''' </summary>
    Private Sub sType_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent)
        If e.keyCode = Keys.Escape Then
            Get_Table_Items()
            Grid1.Focus()
        End If
    End Sub

    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        xAdd()

    End Sub

    ''' <summary>
    ''' Prepares the edit panel for a new entry and sets mFunction to "Add", so that xUpdate will
    ''' take its add branch. The partner defaults to the loaded one (empty when listing all), the
    ''' level to the first price, all discounts and prices to zero, and validity to the period from
    ''' today to one year later.
    ''' </summary>
    Function xAdd()
        sNivel.AllHeaderCaptions = "Nível"
        sNivel.MaxVisible = 6

        Dim w_array(5) As String

        w_array(0) = "A - Preço 1"
        w_array(1) = "B - Preço 2"
        w_array(2) = "C - Preço 3"
        w_array(3) = "D - Preço 4"
        w_array(4) = "E - Preço 5"
        w_array(5) = "F - Preço 6"
        Dim i As Integer

        For i = 0 To 5
            If Not mNivelFilled Then sNivel.AddRow()
            sNivel.ItemText(i, 0) = w_array(i)
        Next
        mNivelFilled = True

        sNivel.EditText = w_array(0)

        sClient.Text = mCliCd
        sDesctCd.Text = ""
        sDesct1.Text = 0
        sDesct2.Text = 0
        sDesct3.Text = 0
        sDesct4.Text = 0
        sInicio.Text = CStr(Today)
        sFim.Text = CStr(DateAdd(DateInterval.Year, 1, Today))
        sProd1.Text = ""
        sProd2.Text = ""
        sProd3.Text = ""
        sProd4.Text = ""
        sPrc1.Text = 0
        sPrc2.Text = 0
        sPrc3.Text = 0
        sPrc4.Text = 0

        mFunction = "Add"

        sClient.Focus()

        NicePanel2.Visible = True
        btnSave.Visible = True

    End Function

    ''' <summary>
    ''' Builds an empty temporary table at the given path, deleting any earlier DBF and CDX of the
    ''' same name first. Its fields mirror the discount record, plus the combined discount and the
    ''' partner and family names. The index expression matches the key used by the duplicate check
    ''' in xUpdate.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_index, lErr As Object

        File.Delete(w_file & ".DBF")
        w_index = w_file & ".CDX"

        File.Delete(w_index)
        lErr = 21

        sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, lErr)

        sx_CreateField("TIPO", "C", 1, 0)
        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLASSE", "C", 3, 0)
        sx_CreateField("NIVEL", "C", 3, 0)

        sx_CreateField("DESCT1", "N", 12, 1)
        sx_CreateField("DESCT2", "N", 12, 1)
        sx_CreateField("DESCT3", "N", 12, 1)
        sx_CreateField("DESCT4", "N", 12, 1)

        sx_CreateField("COMB", "N", 12, 1)

        sx_CreateField("INICIO", "D", 8, 0)
        sx_CreateField("FIM", "D", 8, 0)

        sx_CreateField("PROD1", "C", 16, 0)
        sx_CreateField("PRC1", "N", 12, 5)
        sx_CreateField("PROD2", "C", 16, 0)
        sx_CreateField("PRC2", "N", 12, 5)
        sx_CreateField("PROD3", "C", 16, 0)
        sx_CreateField("PRC3", "N", 12, 5)
        sx_CreateField("PROD4", "C", 16, 0)
        sx_CreateField("PRC4", "N", 12, 5)

        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("FAM", "C", 40, 0)

        sx_CreateExec()
        sx_Close()

        ' The index is built on a separate exclusive open after the create call has closed the new
        ' table.
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        sx_IndexTag(w_index, "TmpCdx1", "TIPO+CLIENTE+CLASSE+DTOS(INICIO)", 0, 0, "")
        sx_Close()
    End Function

    ''' <summary>
    ''' Copies the current partner's discount entries into the temporary table built by
    ''' xCriaTempFile, opening the discount, partner, family and temporary files in separate work
    ''' areas. For each entry it looks up the partner name and family name, computes the combined
    ''' discount the same way as the grid, and appends one record.
    ''' </summary>
    Function xExtraiDados()
        Dim nDesArea, nTmpArea, nCliArea, nFamArea As Object

        Dim mDesct As Object
        Dim mdtInicio, mdtFim As Object
        Dim mProd1, mPre1, mProd2, mPre2, mProd3, mPre3, mProd4, mPre4 As Object
        Dim mNome, mFam As Object
        Dim mRecs, mClient As Object

        nDesArea = XUSE(fPCFDES, "SHARE")
        sx_SetOrder(sx_TagArea("PCFDES1"))
        nTmpArea = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        If mSubFunction = "C" Then
            nCliArea = XUSE(fNORVALIA, "SHARE")
            sx_SetOrder(sx_TagArea("NORVALIA1"))
        Else
            nCliArea = XUSE(fPCFFOR, "SHARE")
            sx_SetOrder(sx_TagArea("PCFFOR1"))
        End If
        nFamArea = XUSE(fPCFFAM, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFAM1"))

        sx_Select(nDesArea)
        sx_Seek(mSubFunction & mCliCd)
        mRecs = 0

        ' The loop runs while the partner code still matches; it starts at the type+partner key,
        ' like Get_Table_Items.
        Do While sx_GetString("D_CLIENT") = mCliCd And sx_Eof = 0

            mType = sx_GetString("D_TYPE")
            mClient = sx_GetString("D_CLIENT")
            mRecs = mRecs + 1
            mDesctCd = sx_GetString("D_DESCT_CD")
            mNivel = sx_GetString("D_NIVEL")
            mDesct1 = sx_GetDouble("D_DESCT")
            mDesct2 = sx_GetDouble("D_DESCT2")
            mDesct3 = sx_GetDouble("D_DESCT3")
            mDesct4 = sx_GetDouble("D_DESCT4")

            mdtInicio = xx_GetDateString("D_INICIO")
            mdtFim = xx_GetDateString("D_FIM")

            mProd1 = sx_GetString("D_PROD1")
            mPre1 = sx_GetDouble("D_PRE1")
            mProd2 = sx_GetString("D_PROD2")
            mPre2 = sx_GetDouble("D_PRE2")
            mProd3 = sx_GetString("D_PROD3")
            mPre3 = sx_GetDouble("D_PRE3")
            mProd4 = sx_GetString("D_PROD4")
            mPre4 = sx_GetDouble("D_PRE4")

            ' The partner name comes from the customer or supplier file chosen by type; an unknown
            ' code leaves the name empty.
            sx_Select(nCliArea)
            sx_Seek(mClient)

            If sx_Eof() = 0 Then
                If mSubFunction = "C" Then
                    mNome = sx_GetString("C_NAME")
                Else
                    mNome = sx_GetString("F_NAME")
                End If
            Else
                mNome = ""
            End If


            If Mid(mDesctCd, 1, 3) = "***" Then
                mFam = "TODOS OS PRODUTOS"

            Else
                ' The family seek uses the whole class code here, while Get_Table_Items seeks with
                ' its first three characters.
                sx_Select(nFamArea)
                sx_Seek(mDesctCd)
                If Not sx_Eof() Then
                    mFam = sx_GetString("F_NAME")
                Else
                    mFam = ""
                End If

            End If


            mDesct = mDesct1
            If mDesct2 <> 0 Then
                mDesct = mDesct + ((100 - mDesct) * mDesct2) / 100
            End If
            If mDesct3 <> 0 Then
                mDesct = mDesct + ((100 - mDesct) * mDesct3) / 100
            End If
            If mDesct4 <> 0 Then
                mDesct = mDesct + ((100 - mDesct) * mDesct4) / 100
            End If

            sx_Select(nTmpArea)
            sx_AppendBlank()

            sx_PutString("TIPO", mType)
            sx_PutString("CLIENTE", mClient)
            sx_PutString("CLASSE", mDesctCd)
            sx_PutString("NIVEL", mNivel)
            sx_PutDouble("DESCT1", mDesct1)
            sx_PutDouble("DESCT2", mDesct2)
            sx_PutDouble("DESCT3", mDesct3)
            sx_PutDouble("DESCT4", mDesct4)

            sx_PutDouble("COMB", mDesct)

            sx_PutDateString("INICIO", mdtInicio)
            sx_PutDateString("FIM", mdtFim)

            sx_PutString("PROD1", mProd1)
            sx_PutDouble("PRC1", mPre1)
            sx_PutString("PROD2", mProd2)
            sx_PutDouble("PRC2", mPre2)
            sx_PutString("PROD3", mProd3)
            sx_PutDouble("PRC3", mPre3)
            sx_PutString("PROD4", mProd4)
            sx_PutDouble("PRC4", mPre4)

            sx_PutString("NOME", mNome)
            sx_PutString("FAM", mFam)

            ' Returning to the discount area before sx_Skip is required, since the skip moves
            ' whichever area is selected.
            sx_Select(nDesArea)
            sx_Skip(1)

        Loop


        sx_CloseAll()
    End Function

    ''' <summary>
    ''' The panel closes only when xUpdate reported no error, so a missing partner code keeps it
    ''' open for correction.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        xUpdate()
        If mErro = False Then
            NicePanel2.Visible = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel2.Visible = False
    End Sub

    ''' <summary>
    ''' Recomputes the combined discount whenever any of the four discount boxes changes. Val reads
    ''' each box up to the first character it cannot parse, so an empty box counts as 0 and that
    ''' step is skipped.
    ''' </summary>
    Private Sub sDesct1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sDesct1.Change, sDesct2.Change, sDesct3.Change, sDesct4.Change

        Dim mDesct1, mDesct2, mDesct3, mDesct4, sCampo As Object

        mDesct1 = Val(sDesct1.Text)
        mDesct2 = Val(sDesct2.Text)
        mDesct3 = Val(sDesct3.Text)
        mDesct4 = Val(sDesct4.Text)

        sCampo = 100
        If mDesct1 <> 0 Then
            sCampo = (sCampo * (100 - mDesct1)) / 100
        End If
        If mDesct2 <> 0 Then
            sCampo = (sCampo * (100 - mDesct2)) / 100
        End If
        If mDesct3 <> 0 Then
            sCampo = (sCampo * (100 - mDesct3)) / 100
        End If
        If mDesct4 <> 0 Then
            sCampo = (sCampo * (100 - mDesct4)) / 100
        End If

        sCombined.Text = Format(100 - sCampo, "###.##")

    End Sub

    ''' <summary>
    ''' mPointerP1 is reset to 0 so that closing the search without a choice leaves the current list
    ''' unchanged; choosing a customer sets the type, the code and "Cli" for navigation before the
    ''' reload.
    ''' </summary>
    Private Sub miLoadCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mPointerP1 = 0

        mSubFunction = "C"
        Dim frmSearch As New PCFSYS_Pesquisa_CliFor
        frmSearch.ShowDialog()

        If mPointerP1 <> 0 Then
            XUSE(fNORVALIA, "SHARE")
            sx_Go(mPointerP1)
            mCliCd = sx_GetString("C_CLIENT")
            sx_Close()
            mFindInd = "Cli"
            Get_Table_Items()
        End If
    End Sub

    ''' <summary>
    ''' Same as the customer search, but for suppliers: type "F", the F_SUPPLIER code and "For" for
    ''' navigation.
    ''' </summary>
    Private Sub miLoadFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mPointerP1 = 0

        mSubFunction = "F"
        Dim frmSearch As New PCFSYS_Pesquisa_CliFor
        frmSearch.ShowDialog()

        If mPointerP1 <> 0 Then
            XUSE(fPCFFOR, "SHARE")
            sx_Go(mPointerP1)
            mCliCd = sx_GetString("F_SUPPLIER")
            sx_Close()
            mFindInd = "For"
            Get_Table_Items()
        End If


    End Sub

    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrint.Click
        ' The form is disposed once the print selection form closes (Mono).
        Dim frmMap As New PCFMAP_DES_Descontos
        frmMap.ShowDialog()
        Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        xAdd()
    End Sub

    ''' <summary>
    ''' Disposing the form closes it.
    ''' </summary>
    Private Sub btnReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Opens the print selection form; this form is disposed when that dialog closes, the same as
    ''' miPrint.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frmMap As New PCFMAP_DES_Descontos
        frmMap.ShowDialog()
        Dispose()
    End Sub

    ''' <summary>
    ''' Arms Delete on the top row; the next click or Enter on a row asks for confirmation and
    ''' removes that record.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Delete"
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Row = Grid1.TopRow
        Grid1.Refresh()
        Grid1.Focus()
        mGridActive = True
        mFunction = "Modify"

    End Sub

    ''' <summary>
    ''' Moves to the next partner in the master file's physical order, starting from the record in
    ''' mPointerP1. The new record number is stored back in mPointerP1 so that repeated presses keep
    ''' advancing, and the file is closed before the grid reloads for the new partner.
    ''' </summary>
    Private Sub btnNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        If mFindInd = "" Then
            MsgBox("Carregue primeiro uma tabela de descontos", MsgBoxStyle.Exclamation)
        Else
            If mFindInd = "Cli" Then
                XUSE(fNORVALIA, "SHARE")
                sx_Go(mPointerP1)
                sx_Skip(1)
                If sx_Eof = True Then
                    sx_Close()
                    MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
                    Exit Sub
                End If

                mCliCd = sx_GetString("C_CLIENT")
                mPointerP1 = sx_RecNo
                sx_Close()
                Get_Table_Items()
            Else
                XUSE(fPCFFOR, "SHARE")
                sx_Go(mPointerP1)
                sx_Skip(1)
                If sx_Eof = True Then
                    sx_Close()
                    MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
                    Exit Sub
                End If

                mCliCd = sx_GetString("F_SUPPLIER")
                mPointerP1 = sx_RecNo
                sx_Close()
                Get_Table_Items()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of btnNext_Click_1, stepping one record back and stopping with a message at the start
    ''' of the file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        If mFindInd = "" Then
            MsgBox("Carregue primeiro uma tabela de descontos", MsgBoxStyle.Exclamation)
        Else
            If mFindInd = "Cli" Then
                XUSE(fNORVALIA, "SHARE")
                sx_Go(mPointerP1)
                sx_Skip(-1)
                If sx_Bof = True Then
                    sx_Close()
                    MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
                    Exit Sub
                End If

                mCliCd = sx_GetString("C_CLIENT")
                mPointerP1 = sx_RecNo
                sx_Close()
                Get_Table_Items()
            Else
                XUSE(fPCFFOR, "SHARE")
                sx_Go(mPointerP1)
                sx_Skip(-1)
                If sx_Bof = True Then
                    sx_Close()
                    MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
                    Exit Sub
                End If

                mCliCd = sx_GetString("F_SUPPLIER")
                mPointerP1 = sx_RecNo
                sx_Close()
                Get_Table_Items()
            End If
        End If
    End Sub
End Class
