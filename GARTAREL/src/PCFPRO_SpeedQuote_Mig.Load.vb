' The form's Load handler fills the two client combo boxes from the client table and makes sure
' the parameter table holds type "X" generic-reference rows. If the seek for "X" finds none,
' xLoadRefGenericas builds them from the product table, and the form then lists them in sGen. It
' then defines the columns of DT1 to DT7, names and creates a temporary quote file, and sets up
' panel visibility, numeric field formatting and the fixed packaging and bobine lists. The sx_
' calls act on whichever table area is current, so each XUSE and its sx_Close must stay paired and
' in this order.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics
Imports System.Environment
Imports System.Math
Imports GARTAREL.Lasernet1
Imports GARTAREL.LasernetX
Imports PureComponents.EntrySet
Imports Apollo.ApolloAPI
Partial Public Class PCFPRO_SpeedQuote_Mig
    Inherits System.Windows.Forms.Form

    Private Sub PCFPRO_SpeedQuote_Mig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------- Clientes
        sOrcCliCode.Items.Clear()
        sCli2.Items.Clear()
        ' The client table is opened shared and ordered by the NORVALIA1 tag, so both combo boxes
        ' list clients in that index order.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        sx_GoTop()
        ' Each client record adds the same "code name" string to both combos. An empty table
        ' leaves both lists empty.
        Do Until sx_Eof() <> 0
            sOrcCliCode.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sCli2.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        Loop

        ' The client table must be closed before the parameter table is opened, because the sx_
        ' calls that follow act on the current area.
        sx_Close()
        sOrcCliCode.MaxDropDownItems = 50
        sCli2.MaxDropDownItems = 25

        '------ Parametrização

        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        ' An sx_Eof result of -1 after this seek is taken as meaning no "X" rows exist yet.
        sx_Seek("X") '--------------------- Tes p/MKT é tabela tipo X

        Dim mLoadRef
        If sx_Eof() = -1 Then
            mLoadRef = True
        Else
            mLoadRef = False
        End If
        ' The table is closed before the helper is called, because xLoadRefGenericas reopens it
        ' for writing.
        sx_Close()
        If mLoadRef = True Then
            xLoadRefGenericas()
        End If
        ' The table is reopened after the helper runs, so the list below also shows any rows it
        ' just appended.
        XUSE(fPCFTAB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        '------------------ Referencias Genericas
        sx_Seek("X") '---------------- Tes p/MKT é tabela tipo X
        ' The loop reads the run of records that starts at the seek position and stops at the
        ' first one whose T_TABELA is not "X", or at end of file.
        Do Until sx_GetString("T_TABELA") <> "X" Or sx_Eof() <> 0
            Dim resto = sx_GetString("T_CODE")
            sGen.Items.Add(resto)
            sx_Skip(1)
        Loop
        sx_Close()
        sGen.MaxDropDownItems = 50
        'Databases p/conter o artigo, linha de rodapé e descrição
        Dim DC As DataColumn
        DC = New DataColumn("Produto", GetType(System.String))
        DC.MaxLength = 16

        DT1.Columns.Add(DC)
        DC = New DataColumn("Nome", GetType(System.String))
        DC.MaxLength = 35
        DT1.Columns.Add(DC)
        DC = New DataColumn("Stock", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Preço1", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Preço2", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Preço6", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Preço3", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Preço4", GetType(System.Double))
        DT1.Columns.Add(DC)
        DC = New DataColumn("Preço5", GetType(System.Double))
        DT1.Columns.Add(DC)
        ' This Recno column is added to DT1, not to the 'Obras' tables that follow.
        DC = New DataColumn("Recno", GetType(System.Int32))
        '------------ Tab 'Obras'
        DT1.Columns.Add(DC)
        ' DT2 columns are added by name only, so they take the DataTable default type of String.
        DT2.Columns.Add("Res")
        DT2.Columns.Add("Matricula")
        DT2.Columns.Add("Inicial")
        DT2.Columns.Add("Actual")
        DT2.Columns.Add("Recno")
        DC = New DataColumn("BREF", GetType(System.String))
        DC.MaxLength = 50
        DT3.Columns.Add(DC)
        DC = New DataColumn("STQT", GetType(System.Double))
        DT3.Columns.Add(DC)
        DC = New DataColumn("ALQT", GetType(System.Double))
        DT3.Columns.Add(DC)
        DC = New DataColumn("CAMU", GetType(System.String))
        DT3.Columns.Add(DC)
        ' DT6 and DT7 are given the same two-column structure.
        DC = New DataColumn("STQT", GetType(System.Double))
        DT6.Columns.Add(DC)
        DC = New DataColumn("BANO", GetType(System.String))
        DT6.Columns.Add(DC)

        DC = New DataColumn("STQT", GetType(System.Double))
        DT7.Columns.Add(DC)
        DC = New DataColumn("BANO", GetType(System.String))
        DT7.Columns.Add(DC)

        DC = New DataColumn("Nome", GetType(System.String))
        DC.MaxLength = 210
        DT4.Columns.Add(DC)

        DC = New DataColumn("Data", GetType(System.DateTime))
        DT4.Columns.Add(DC)
        DC = New DataColumn("Docum", GetType(System.String))
        DC.MaxLength = 110
        DT4.Columns.Add(DC)
        DC = New DataColumn("Quant", GetType(System.Double))
        DT4.Columns.Add(DC)
        DC = New DataColumn("Preço", GetType(System.Double))
        DT4.Columns.Add(DC)
        DC = New DataColumn("Código", GetType(System.String))
        DC.MaxLength = 80
        DT4.Columns.Add(DC)
        DC = New DataColumn("Recno", GetType(System.Double))
        DT4.Columns.Add(DC)
        '-------------------- Crinado o ficheiro temporário & que vai ter o conteúdo do layout --------
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, and CInt rounds it, so 0.123456
        ' gives 12346 and the quote name "OT12346".
        mRandom = CStr(CInt(Rnd() * 100000))
        mOTNum = "OT" & mRandom
        ' The folder and the file name are joined with no separator, so mTempFolder must already
        ' end in one.
        w_file1 = mTempFolder & mOTNum
        NicePanel6.HeaderText = "Orçamento Temporário " & mOTNum
        NicePanel6.Refresh()
        ' xCriaTemp runs only after w_file1 has been set on the line above.
        xCriaTemp()
        mOTLoad = False
        mOTSave = False

        '----------------- Grossistas -----------------------------

        If Trim(mContrib) = "502884347" Then
            sGr.Checked = False
        Else
            sGr.Checked = True
        End If

        sOrc.Checked = True
        sEnc.Checked = True
        NicePanel7.Hide()
        NicePanel1.AllowDrop = True
        sOrcCliCode.DropDownListWidth = 400

        '-------------------- Cliente ref--------

        If Trim(mContrib) = "502884347" Then
            NicePanel3.Visible = True
        Else
            mLigaConsulta = False
            NicePanel3.Visible = False
            ' When the client-reference panel is hidden, NicePanel2 grows by that panel's height
            ' to fill the space.
            NicePanel2.Height = NicePanel2.Height + NicePanel3.Height
        End If

        '------------------- Defenição de campos 
        sUnit.NumberDetectRegionalOptions = False
        ' The placeholder grouping symbol is set before the decimal symbol and mDecSep after it,
        ' so the two symbols are not set to the same character in between.
        sUnit.NumberDigitGroupingSymbol = "~"  ' This is important
        sUnit.NumberDecimalSymbol = mDecSym
        sUnit.NumberDigitGroupingSymbol = mDecSep
        sUnit.NumberOfDecimalDigits = mDec
        sUnitCom.NumberDetectRegionalOptions = False
        sUnitCom.NumberDigitGroupingSymbol = "~"  ' This is important
        sUnitCom.NumberDecimalSymbol = mDecSym
        sUnitCom.NumberDigitGroupingSymbol = mDecSep
        sUnitCom.NumberOfDecimalDigits = mDec
        sCusto.NumberDetectRegionalOptions = False
        sCusto.NumberDigitGroupingSymbol = "~"  ' This is important
        sCusto.NumberDecimalSymbol = mDecSym
        sCusto.NumberDigitGroupingSymbol = mDecSep
        sCusto.NumberOfDecimalDigits = mDec
        sTotal.NumberDetectRegionalOptions = False
        sTotal.NumberDigitGroupingSymbol = "~"  ' This is important
        sTotal.NumberDecimalSymbol = mDecSym
        sTotal.NumberDigitGroupingSymbol = mDecSep
        ' The total uses a fixed 2 decimals, while the other amount fields use mDec.
        sTotal.NumberOfDecimalDigits = 2
        sFile.Visible = False
        btnLoadTemp.Visible = False
        btnCustoBobs.Visible = False
        xLoadTempLista()
        Grid5.Rows.Count = 1
        sGauge1.Visible = False
        sAdjust.Visible = False
        mMoeda = "EUR"
        mCambio = 1
        mIvaTp = "+"
        sQuant.Text = 0
        '-------------------- Embalagem
        sEmbala.Items.Clear()
        Dim mEmbala(3) As String
        Dim J
        ' The first entry, made of spaces, serves as the blank choice.
        mEmbala(0) = "   "
        mEmbala(1) = "BOB"
        mEmbala(2) = "PEC"
        mEmbala(3) = "ROL"
        For J = 0 To 3
            sEmbala.Items.Add(mEmbala(J))
        Next
        '--------------------- Bobine
        sBobine.Items.Clear()
        ' The array has eleven slots, but only indices 0 to 7 are filled and added.
        Dim mBobine(10) As String
        Dim I
        mBobine(0) = "   "
        mBobine(1) = "B16"
        mBobine(2) = "B14"
        mBobine(3) = "B13"
        mBobine(4) = "B12"
        mBobine(5) = "B10"
        mBobine(6) = "B08"
        mBobine(7) = "B06"
        For I = 0 To 7
            sBobine.Items.Add(mBobine(I))
        Next

        ' The bobine selection starts on the blank entry.
        sBobine.Value = mBobine(0)
        NicePanel4.Visible = False

        Me.BringToFront()

    End Sub

    ''' <summary>
    ''' The handles returned by XUSE are kept so that sx_Select can switch between the parameter
    ''' table, opened read-write, and the product table. Rows are appended only when the parameter
    ''' table has no "X" row.
    ''' </summary>
    Public Function xLoadRefGenericas()
        Dim mTabSele As Object
        mTabSele = XUSE(fPCFTAB, "RW")
        sx_SetOrder(sx_TagArea("PCFTAB1"))

        Dim mProdSele As Object
        mProdSele = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO4"))

        sx_Select(mTabSele)
        sx_Seek("X") '------------ Tab Genérica é X
        If sx_Eof() = -1 Then
            sx_Select(mProdSele)
            sx_GoTop()
            mLast = ""
            Do Until sx_Eof() <> 0
                ' Blank references are skipped. A reference is skipped as a duplicate only when it
                ' equals the one just before it in PCFPRO4 order, so non-adjacent repeats still
                ' each get a row.
                Dim mFieldContent = sx_GetString("P_REF_GEN")
                If (mFieldContent <> mLast) And (Trim(mFieldContent) <> "") Then
                    sx_Select(mTabSele)
                    sx_AppendBlank()
                    sx_PutString("T_TABELA", "X")
                    sx_PutString("T_CODE", mFieldContent)
                    sx_PutString("T_DESCR", mFieldContent)
                    ' Each appended row is committed at once, before control switches back to the
                    ' product table.
                    sx_Commit()
                    mLast = mFieldContent
                    ' The product area is reselected before sx_Skip, so the skip advances the
                    ' product table and not the parameter table.
                    sx_Select(mProdSele)
                End If
                sx_Skip(1)
            Loop
        End If

        ' Both tables opened by this function are closed together here.
        sx_CloseAll()
    End Function


End Class
