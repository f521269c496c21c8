' Lets the user pick a p*.dbf table, choose some of its fields and a filter, and then view, print
' or export the result. On Load, sFile lists the tables with names from the fPCFDCT dictionary.
' Choosing a table makes sFile_SelChange write its structure to struct.dbf and call xLoadGrid,
' which fills Grid1 and the sCampo field picker. btnOK and btnTest build and check the filter
' text. btnGeraFich_Click copies the filtered rows to tt.dbf, builds Temp with only the ticked
' fields and loads it into Grid2, which the print and Excel handlers then use.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Public Class PCFUTL_Report_Gen1
    Dim DS As New DataTable("Tabela")
    Dim w_file As String
    ''' <summary>
    ''' Number of ticked rows in Grid1. It is set by btnGeraFich_Click and gives both the Grid2
    ''' column count and how many fields each output row reads.
    ''' </summary>
    Dim mSelected As Integer
    ''' <summary>
    ''' Class-level row or column index that btnGeraFich_Click shares across its loops. The local ii
    ''' in Load hides it.
    ''' </summary>
    Dim ii As Short
    ''' <summary>
    ''' Set by btnCancel_Click and checked on each pass of the record loop in btnGeraFich_Click,
    ''' which clears it again when it stops.
    ''' </summary>
    Dim lCancel As Boolean = False
    ''' <summary>
    ''' Next free row index. Load uses it for sFile rows, and xLoadGrid resets it to 0 and reuses it
    ''' for sCampo rows.
    ''' </summary>
    Dim mLin As Double = 0
    Private Sub PCFUTL_Report_Gen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim parray() As String
        Dim w_campo As String
        Dim ii As Integer
        Me.sFile.MaxVisible = 20
        Dim dir As New IO.DirectoryInfo(mPath1)
        Dim Files() As IO.FileInfo = dir.GetFiles("p*.dbf")

        ' The dictionary is opened and ordered by tag PCFDCT1 before the loop, because every
        ' sx_Seek below runs against that order.
        LasernetX.XUSE(fPCFDCT, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFDCT1"))
        For Each File As IO.FileInfo In Files
            ' For example, "pclient.dbf" becomes "PCLIENT". That is the key part used for the seek
            ' and the text shown in the list.
            w_campo = File.Name.ToUpper.Replace(".DBF", "")
            ' The table-level key is "1", then the name padded or cut to 8 characters, then 10
            ' spaces. For PCLIENT that is "1PCLIENT " followed by 10 blanks, 19 characters in all.
            Apollo.ApolloAPI.sx_Seek("1" & Mid(CStr(w_campo & Space(8)), 1, 8) & Space(10))
            If Apollo.ApolloAPI.sx_Eof = 0 Then
                Me.sFile.AddRow()
                ' Each row is "NAME - description". Later code splits on " - " to get the table
                ' name back, so the separator must stay.
                Me.sFile.ItemText(mLin, 0) = w_campo & " - " & Trim(Apollo.ApolloAPI.sx_GetString("D_NOME"))
            Else
                Me.sFile.AddRow()
                ' Tables with no dictionary entry are still listed, with "?" as their description.
                Me.sFile.ItemText(mLin, 0) = w_campo & " - ?"
            End If
            mLin = mLin + 1

        Next
        Apollo.ApolloAPI.sx_Close()

        Me.sCond.AllHeaderCaptions = "Condição"
        ReDim parray(9)
        parray(0) = "="
        parray(1) = ">"
        parray(2) = "<"
        parray(3) = "<="
        parray(4) = ">="
        parray(5) = "<>"
        parray(6) = ".AND."
        parray(7) = ".OR."
        parray(8) = ".NOT."
        For ii = 0 To 8
            Me.sCond.AddRow()
            Me.sCond.ItemText(ii, 0) = parray(ii)

        Next
        ' sCond starts with eight spaces as its text. btnOK_Click trims it away, so an untouched
        ' condition adds nothing to the filter.
        Me.sCond.EditText = Space(8)
        Me.sCond.MaxVisible = 9

        Me.pb1.Visible = False
        Me.btnCriaFich.Enabled = False
        Me.btnCancel.Visible = False
        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub sFile_SelChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sFile.SelChange
        ' Splits the "NAME - description" rows built on Load at the first " - ", so the
        ' description starts right after the separator.
        Dim mParts() As String = Split(sFile.EditText, " - ", 2)
        ' mFicheiro holds the chosen table's path without an extension. It is module-level state,
        ' so other code can see the last selection.
        mFicheiro = mPath1 & mParts(0)
        ' Len(mParts(0)) + 4 skips the name and the three-character " - ". For "PCLIENT -
        ' Clientes", Mid starts at position 11, at "C". The local w_file hides the class field.
        Dim w_file As Object = Trim(Mid(sFile.EditText, Len(mParts(0)) + 4, 40))
        LasernetX.XUSE(mFicheiro, "SHARE")

        ' Writes one record per field of the opened table, with FIELD_NAME, FIELD_TYPE, FIELD_LEN
        ' and FIELD_DEC, to struct.dbf. xLoadGrid reads this file next.
        Apollo.ApolloAPI.sx_CopyStructureExtended(mTempFolder & "struct.dbf")
        Apollo.ApolloAPI.sx_CloseAll()


        sMapName.Text = w_file
        xLoadGrid()
        btnCriaFich.Enabled = True

    End Sub
    ''' <summary>
    ''' Fills Grid1 with one row per field from struct.dbf, adds each field's description from the
    ''' dictionary, and puts the field names in sCampo. It must run after sFile_SelChange has
    ''' rewritten struct.dbf.
    ''' </summary>
    Public Function xLoadGrid()
        Dim mField As String
        Dim mTmp As String
        Dim mFidx As Object
        Dim mFIdx_M As Object
        Dim mOpt As Object
        Dim mDesc As Object
        Dim pData As String
        Me.Cursor = Cursors.WaitCursor
        Me.Grid1.Rows.Count = 1
        Me.Grid1.SelectionMode = SelectionModeEnum.Row
        Me.Grid1.FocusRect = FocusRectEnum.None
        Me.Grid1.HighLight = HighLightEnum.Never
        Me.Grid1.FocusRect = FocusRectEnum.None
        Me.Grid1.ScrollBars = ScrollBars.None
        Me.Grid1.Enabled = False
        Me.Refresh()
        mLin = 0
        sCampo.AllHeaderCaptions = "Campo"
        sCampo.Clear()
        pData = ""
        ' Only the table name is taken from the "NAME - description" row and used in the
        ' field-level seek key.
        mTmp = Split(Me.sFile.EditText, " - ")(0)
        mFidx = Apollo.ApolloAPI.sx_Use(mTempFolder & "struct.dbf", "struct", mOpt, SDEFOX)
        mFIdx_M = LasernetX.XUSE(fPCFDCT, "SHARE")
        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFDCT1"))

        Apollo.ApolloAPI.sx_Select(mFidx)
        Apollo.ApolloAPI.sx_GoTop()
        Do While Apollo.ApolloAPI.sx_Eof = 0
            mField = Trim(Apollo.ApolloAPI.sx_GetString("FIELD_NAME"))
            ' Each row is tab-separated. Column 0 is the fixed column and column 1 is the tick
            ' column that btnGeraFich_Click tests for True. Columns 2 to 6 are name, description,
            ' type, length and decimals.
            pData = vbTab
            'Tipo oculto
            pData &= vbTab
            pData = pData & mField & vbTab
            ' Two work areas are open at once. The dictionary must be selected for the seek, and
            ' struct must be reselected before reading the FIELD_* values.
            Apollo.ApolloAPI.sx_Select(mFIdx_M)
            ' The field-level key is "2", then the table name padded to 8, then the field name
            ' padded to 10. For field NOME of PCLIENT it is "2PCLIENT NOME      ".
            Apollo.ApolloAPI.sx_Seek("2" & Mid(mTmp & Space(8), 1, 8) & Mid(mField & Space(10), 1, 10))
            If Apollo.ApolloAPI.sx_Eof = 0 Then
                mDesc = Apollo.ApolloAPI.sx_GetString("D_NOME")
            Else
                mDesc = ""
            End If
            Apollo.ApolloAPI.sx_Select(mFidx)
            pData = pData & mDesc & vbTab
            pData = pData & Apollo.ApolloAPI.sx_GetString("FIELD_TYPE") & vbTab
            pData = pData & Apollo.ApolloAPI.sx_GetString("FIELD_LEN") & vbTab
            pData = pData & Apollo.ApolloAPI.sx_GetString("FIELD_DEC") & vbTab


            Me.Grid1.AddItem(pData)
            Me.sCampo.AddRow()
            Me.sCampo.ItemText(mLin, 0) = mField
            mLin = mLin + 1
            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_CloseAll()
        ' The sCampo drop-down shows at most 20 rows. With 7 fields it shows 7.
        If mLin > 20 Then
            sCampo.MaxVisible = 20
        Else
            sCampo.MaxVisible = mLin
        End If

        Me.Grid1.ScrollBars = ScrollBars.Both
        Me.Grid1.Enabled = True
        Me.Grid1.Refresh()
        Me.Focus()
        Me.Grid1.Focus()
        Me.Cursor = Cursors.Default


    End Function
    Private Sub btnGeraFich_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriaFich.Click
        Dim mField As String
        Dim mType As String
        Dim mLen As Integer
        Dim mDec As Integer
        Dim mCount As Object
        Dim mTmpF As String
        Dim mFidx As Object
        Dim mOpt1 As Object
        Dim mOpt2 As Object
        Dim mRec As Object
        Dim mCol As Object
        Dim pData As String
        Me.Cursor = Cursors.WaitCursor
        Me.btnCancel.Visible = True
        mSelected = 0
        ' Counts the ticked rows first, so the method can stop before touching any file when
        ' nothing is chosen.
        For ii = 1 To Me.Grid1.Rows.Count - 1
            mField = Me.Grid1.GetData(ii, 1)
            mType = Me.Grid1.GetData(ii, 2)
            If Me.Grid1.GetData(ii, 1) = True Then
                mSelected = mSelected + 1
            End If
        Next
        If mSelected = 0 Then
            MsgBox("Tem de seleccionar pelo menos um campo", MsgBoxStyle.Exclamation, mSystemName)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        mTmpF = mPath1 & Split(Me.sFile.EditText, " - ")(0) & ".dbf"
        '"Input" é a tabela com os dados que o utilizador seleccionou
        mFidx = Apollo.ApolloAPI.sx_Use(mTmpF, "Input", OPEN_READONLY, SDEFOX)
        'FILTRO outras condições do utilizador
        Apollo.ApolloAPI.sx_SetFilter(Trim(Me.sFiltro.Text))
        Apollo.ApolloAPI.sx_GoTop()
        Apollo.ApolloAPI.sx_CopyFile(mTempFolder & "tt.dbf")
        Apollo.ApolloAPI.sx_CloseAll()
        'O output a partir da tabela com os campos seleccionados
        w_file = mTempFolder & "Temp"
        ' sx_CreateNew, then one sx_CreateField per ticked row, then sx_CreateExec must run in
        ' this order to build Temp. The field count passed is mSelected.
        mFidx = Apollo.ApolloAPI.sx_CreateNew(w_file, "Temp", SDEFOX, mSelected)
        For ii = 1 To Me.Grid1.Rows.Count - 1
            If Me.Grid1.GetData(ii, 1) = True Then
                mField = Trim(Me.Grid1.GetData(ii, 2))
                mType = Trim(Me.Grid1.GetData(ii, 4))
                mLen = Me.Grid1.GetData(ii, 5)
                mDec = Me.Grid1.GetData(ii, 6)
                Apollo.ApolloAPI.sx_CreateField(mField, mType, mLen, mDec)
            End If
        Next
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()
        Apollo.ApolloAPI.sx_Use(w_file, "Temp", mOpt1, SDEFOX)
        ' Temp holds only the ticked fields and is filled from the filtered copy tt.dbf. mCount
        ' then gives the number of rows extracted.
        Apollo.ApolloAPI.sx_AppendFrom(mTempFolder & "tt.dbf", SDEFOX, True)
        mCount = Apollo.ApolloAPI.sx_RecCount()

        ' Overwrites struct.dbf with Temp's structure, so the Grid2 setup loop sees only the
        ' ticked fields, in Temp's field order.
        Apollo.ApolloAPI.sx_CopyStructureExtended(mTempFolder & "struct.dbf")
        Apollo.ApolloAPI.sx_CloseAll()
        Apollo.ApolloAPI.sx_Use(mTmpF, "Input", mOpt2, SDEFOX)


        ' Column 0 of Grid2 is the fixed column, so data columns run from 1 to mSelected. That is
        ' why ii starts at 1 and each row starts with a tab.
        Me.Grid2.Cols.Count = mSelected + 1
        ii = 1
        'Define as propriedades do Grid
        Apollo.ApolloAPI.sx_Use(mTempFolder & "struct.dbf", "struct", mOpt2, SDEFOX)
        Apollo.ApolloAPI.sx_GoTop()
        Do While Apollo.ApolloAPI.sx_Eof = 0
            mField = Apollo.ApolloAPI.sx_GetString("FIELD_NAME")
            mType = Apollo.ApolloAPI.sx_GetString("FIELD_TYPE")
            mLen = Apollo.ApolloAPI.sx_GetString("FIELD_LEN")
            mDec = Apollo.ApolloAPI.sx_GetString("FIELD_DEC")
            Me.Grid2.Cols(ii).Caption = mField
            ' Width is the field length times 10. An 8-character field gets a width of 80.
            Me.Grid2.Cols(ii).Width = mLen * 10
            If mType = "N" Then
                Me.Grid2.Cols(ii).TextAlign = TextAlignEnum.RightCenter
                Me.Grid2.Cols(ii).TextAlignFixed = TextAlignEnum.RightCenter
            Else
                Me.Grid2.Cols(ii).TextAlign = TextAlignEnum.LeftCenter
                Me.Grid2.Cols(ii).TextAlignFixed = TextAlignEnum.LeftCenter
            End If
            ii = ii + 1

            Apollo.ApolloAPI.sx_Skip(1)
        Loop
        Apollo.ApolloAPI.sx_Close()
        Me.Grid2.Rows.Count = 1
        Me.Grid2.SelectionMode = SelectionModeEnum.Row
        Me.Grid2.FocusRect = FocusRectEnum.None
        Me.Grid2.HighLight = HighLightEnum.Never
        Me.Grid2.FocusRect = FocusRectEnum.None
        Me.Grid2.Enabled = False
        Me.Grid2.ScrollBars = ScrollBars.None
        mTmp = Apollo.ApolloAPI.sx_Use(w_file, "Temp", mOpt2, SDEFOX)
        mFidx = Apollo.ApolloAPI.sx_Use(mTempFolder & "struct.dbf", "struct", mOpt2, SDEFOX)
        ' struct.dbf is also open, so Temp must be selected before the record loop reads from it.
        Apollo.ApolloAPI.sx_Select(mTmp)
        Apollo.ApolloAPI.sx_GoTop()
        mRec = 0
        Me.Cursor = Cursors.WaitCursor
        Me.pb1.Visible = True
        Me.pb1.Maximum = mCount
        Me.btnCriaFich.Enabled = False
        Me.sFile.Enabled = False


        Do While Apollo.ApolloAPI.sx_Eof = 0
            ' DoEvents lets the Cancel button's click run during the loop and set lCancel, which
            ' is checked on the next record.
            Application.DoEvents()
            If lCancel = True Then
                Apollo.ApolloAPI.sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Me.btnCancel.Visible = False
                Me.pb1.Visible = False
                lCancel = False
                Me.btnCriaFich.Enabled = True
                Me.sFile.Enabled = True
                Me.Grid2.Enabled = True

                Me.Grid2.ScrollBars = ScrollBars.Both
                Me.Grid2.Refresh()
                Exit Sub
            End If

            pData = vbTab
            For mCol = 1 To mSelected
                ' Each value is read by the Grid2 column caption, which is the Temp field name set
                ' from struct.dbf above.
                pData = pData & Apollo.ApolloAPI.sx_GetString(Trim(Me.Grid2.Cols.Item(mCol).Caption)) & vbTab
            Next
            Me.Grid2.AddItem(pData)
            Apollo.ApolloAPI.sx_Select(mTmp)
            mRec = mRec + 1
            ' The progress bar moves only every 50 records. With 120 records it shows 50, then
            ' 100, and then it is hidden when the loop ends.
            If mRec Mod 50 = 0 Then
                Me.pb1.Value = mRec
                Me.pb1.Refresh()

            End If
            Apollo.ApolloAPI.sx_Skip(1)
            Me.Cursor = Cursors.WaitCursor
        Loop
        Apollo.ApolloAPI.sx_CloseAll()
        Me.Grid2.Enabled = True
        Me.Grid2.ScrollBars = ScrollBars.Both
        Me.Grid2.Refresh()
        Me.pb1.Visible = False
        Me.btnCancel.Visible = False
        Me.btnCriaFich.Enabled = True
        Me.sFile.Enabled = True
        Me.Cursor = Cursors.Default
        MsgBox("Extraiu " & mCount & " registos", MsgBoxStyle.Information, mSystemName)

    End Sub
    Public Function xAddRecordsToMdb()
    End Function
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.PrintDoc.DefaultPageSettings.Landscape = True
        Me.PrintDoc.DefaultPageSettings.Margins.Left = 150
        Me.Grid2.PrintParameters.HeaderFont = New Font("Arial Black", 12, FontStyle.Bold)
        Me.Grid2.PrintParameters.FooterFont = New Font("Arial Narrow", 8, FontStyle.Italic)
        ' The title and the second header line come from sMapName, the header also holds the
        ' company name, and the footer holds the date and "{0} of {1}" page numbers, separated by
        ' a tab.
        Me.Grid2.PrintGrid(Trim(Me.sMapName.Text), CType(81, PrintGridFlags), Trim(mCompany) & vbCrLf & Trim(Me.sMapName.Text), Format(Date.Now, "d") & vbTab & "Pagª {0} of {1}")


    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()

    End Sub
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim mOpt As Object
        If Trim(Me.sFile.EditText) = "" Then
            MsgBox("Seleccione primeiro o ficheiro que pretende utilizar", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Trim(Me.sFiltro.Text) = "" Then
            MsgBox("Introduza a expressão que pretende usar como Filtro", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Apollo.ApolloAPI.sx_Use(mPath1 & Split(sFile.EditText, " - ")(0) & ".dbf", "Input", mOpt, SDEFOX)
        Dim mLocate = 1
        Dim mClessThan = 2
        Dim mEquality = 3
        Dim mGreater = 4
        ' sx_EvalTest is run on the filter text with the chosen table open. Only a result equal to
        ' mEquality (3) counts as a valid expression.
        Select Case Apollo.ApolloAPI.sx_EvalTest(Trim(Me.sFiltro.Text))
            Case mEquality
                MsgBox("Expressão OK", MsgBoxStyle.Exclamation)
            Case Else
                MsgBox("Expressão inválida", MsgBoxStyle.Critical)
        End Select
        Apollo.ApolloAPI.sx_Close()
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        Me.PrintDoc.DefaultPageSettings.Landscape = True
        Me.PrintDoc.DefaultPageSettings.Margins.Left = 150
        Me.Grid2.PrintParameters.HeaderFont = New Font("Arial Black", 12, FontStyle.Bold)
        Me.Grid2.PrintParameters.FooterFont = New Font("Arial Narrow", 8, FontStyle.Italic)
        ' Prints Grid2 in landscape. The title and header come from sMapName and the company name,
        ' and the footer holds the date and the page numbers.
        Me.Grid2.PrintGrid(Trim(Me.sMapName.Text), CType(81, PrintGridFlags), Trim(mCompany) & vbCrLf & Trim(Me.sMapName.Text), Format(Date.Now, "d") & vbTab & "Pagª {0} of {1}")
    End Sub
    Private Sub miExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExcel.Click
        Dim mTmp As String
        Dim mArq As String

        ' Any failure from here on, including saving or starting Excel, jumps to L0 and shows a
        ' single error message.
        On Error GoTo L0
        Dim mDir As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        mTmp = Trim(Me.sMapName.Text)
        ' The file is named after sMapName, the description of the chosen table, or "Temp" when
        ' that is blank.
        If mTmp = "" Then mTmp = "Temp"
        mArq = mDir & "\" & mTmp & ".xls"
        ' Saving stops when the full path is longer than 96 characters, before anything is
        ' written.
        If Len(mArq) > 96 Then
            MsgBox("Caminho (path) para o ficheiro em Excel não pode exceder 96 Caracteres", MsgBoxStyle.Critical)
            Exit Sub
        End If
        MsgBox("Vai gravar o ficheiro " & mArq, MsgBoxStyle.Information, mSystemName)
        If IO.File.Exists(mArq) Then
            ' Any existing file with the same name is deleted before SaveExcel writes the grid,
            ' fixed cells included.
            IO.File.Delete(mArq)
        End If
        Me.Grid2.SaveExcel(mArq, mTmp, FileFlags.IncludeFixedCells)
        If MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, "Lasernet") <> MsgBoxResult.Yes Then Exit Sub

        ' Starts Excel through interop and opens the saved workbook in view. Only its first sheet
        ' is fetched.
        Dim objApp As New Microsoft.Office.Interop.Excel.Application()
        objApp.Visible = True
        Dim objSheet As Microsoft.Office.Interop.Excel.Worksheet = CType(objApp.Workbooks.Open(mArq).Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)
        Exit Sub


L0:     MsgBox("Erro de abertura do ficheiro em Excel", MsgBoxStyle.Critical)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only raises the flag. The extraction loop sees it on its next record and does the close
        ' and UI reset itself.
        lCancel = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Field, condition and value are trimmed and joined with no separators, then added to the
        ' end of the filter. NOME, = and 'X' give NOME='X'. A later press with only .AND. chosen
        ' adds the joining operator.
        Me.sFiltro.Text = Trim(Me.sFiltro.Text) & Trim(Me.sCampo.EditText) & Trim(Me.sCond.EditText) & Trim(Me.sValor.Text)
        Me.sCampo.EditText = ""
        Me.sCond.EditText = ""
        Me.sValor.Text = ""
    End Sub
End Class
