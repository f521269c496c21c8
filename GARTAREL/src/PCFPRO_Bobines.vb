' Shows the reels (bobines) of one product and the stock movements of the selected reel, in two
' grids fed from xBase tables through the sx_ calls. The product comes from the shared product
' pointer mPointerP2, and btnNext and btnPrev move that pointer. Each refresh runs xShowBobines,
' then xShowCortes. xShowBobines sets mMatricula and mInicial, and xShowCortes reads both.
' Activating a reel row reloads its detail panel and its movements. Each routine opens the tables
' it needs and closes them before it returns.
Option Explicit On 

Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Strings
Imports System.Math
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinSchedule
Imports Apollo.ApolloAPI

Public Class PCFPRO_Bobines

    ''' <summary>
    ''' Both tables are built once in Load and are only cleared on each refresh, so the grid column
    ''' names stay fixed for the InitializeLayout handlers.
    ''' </summary>
    Dim dataTable1 As DataTable = New DataTable("Bobines")
    Dim dataTable2 As DataTable = New DataTable("Cortes")

    ''' <summary>
    ''' Initial quantity that xShowCortes uses as the starting balance; it is set by whichever of
    ''' xShowBobines or UltraGrid1_AfterRowActivate ran last.
    ''' </summary>
    Dim mInicial As Double

    Private Sub PCFPRO_Bobines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call set_prompts(mlang)

        ' Columns added by name alone are String columns. The stock columns are typed Double, so
        ' a header sort on them compares numbers.
        dataTable1.Columns.Add("Tip")
        dataTable1.Columns.Add("Matricula")
        dataTable1.Columns.Add("Data")
        dataTable1.Columns.Add("Local")
        dataTable1.Columns.Add("Forn")
        dataTable1.Columns.Add("Pas")
        dataTable1.Columns.Add("Res")
        dataTable1.Columns.Add("Inicial", GetType(Double))
        dataTable1.Columns.Add("Cortes", GetType(Double))
        dataTable1.Columns.Add("Actual", GetType(Double))
        dataTable1.Columns.Add("Recno")

        dataTable2.Columns.Add("Data")
        dataTable2.Columns.Add("Vend")
        dataTable2.Columns.Add("Cliente/Forn")
        dataTable2.Columns.Add("Nome")
        dataTable2.Columns.Add("Documento")
        dataTable2.Columns.Add("Entrada", GetType(Double))
        dataTable2.Columns.Add("Cortes", GetType(Double))
        dataTable2.Columns.Add("Actual", GetType(Double))
        dataTable2.Columns.Add("Recno")

        ' Reads the name and code of the product at mPointerP2 before any grid is filled, because
        ' xShowBobines seeks reels by mProduct.
        Dim X = (XUSE(fPCFPRO, "SHARE"))
        sx_Go(mPointerP2)

        mProduct = sx_GetString("P_PRODUCT")
        mProdName = sx_GetString("P_NAME")

        sx_Close()

        If mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

        ' The order matters: xShowBobines sets mMatricula and mInicial, which xShowCortes then
        ' reads.
        Call xShowBobines()
        Call xShowCortes()

    End Sub

    ''' <summary>
    ''' Loads the detail panel for the reel in the activated row, then relocks the fields and lists
    ''' that reel's movements.
    ''' </summary>
    Private Sub UltraGrid1_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid1.AfterRowActivate

        mMatricula = UltraGrid1.ActiveRow.Cells("Matricula").Value

        Dim mValueInicial = UltraGrid1.ActiveRow.Cells("Inicial").Value

        Dim X As String

        X = XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB1"))

        sx_Seek(mMatricula)

        ' A reel listed in the grid but not found by its registration number under tag PCFBOB1
        ' only raises the error box, and the panel keeps the previous reel's values.
        If sx_Eof() = 0 Then

            mInicial = sx_GetDouble("B_QTY_INI")

            Dim mCortes = sx_GetDouble("B_CORTES")
            ' Current stock is initial minus cuts, e.g. 1000 − 350 = 650.
            Dim mCurrent = mInicial - mCortes

            NicePanel2.HeaderText = mMatricula

            sProdBob.Text = sx_GetString("B_BPROD")
            sChapa.Text = sx_GetString("B_CHAPA")
            sCodForn.Text = sx_GetString("B_BOB_CD")
            sProd.Text = sx_GetString("B_PRODUCT")
            ' The product name comes from the form state, not from the reel record.
            sProdName.Text = mProdName

            sDataEnche.Text = xx_GetDateString("B_DATE")

            sOrigem.Text = sx_GetString("B_BOB_ORI")
            sStatus.Text = sx_GetString("B_STATUS")
            sGrupo.Text = sx_GetString("B_GRUPO")
            sLocal.Text = sx_GetString("B_LOCAL")
            sDataHora.Text = xx_GetDateString("B_LOC_DT")
            sPassagem.Text = sx_GetString("B_PASSADA")
            sPassDt.Text = xx_GetDateString("B_PASS_DT")
            sForn.Text = sx_GetString("B_FORN")
            sCert.Text = sx_GetString("B_CERT")
            sCertDt.Text = xx_GetDateString("B_APROV_DT")
            sProtocolo.Text = sx_GetString("B_RECEP")

            sInicial.Text = mInicial
            sCortes.Text = mCortes
            sActual.Text = mCurrent

        Else
            MsgBox("ERRO!")
        End If

        sx_Close()

        Call xProtect()

        ' mInicial was just reset for this reel, so the running balance in the movements grid
        ' starts from this reel's own initial quantity.
        Call xShowCortes()

    End Sub

    Private Sub sMortas_CheckStateChanged(sender As Object, e As EventArgs) Handles sMortas.CheckStateChanged

        Call xShowBobines()

    End Sub

    ''' <summary>
    ''' Rebuilds the reel list for mProduct, then selects the first row so the rest of the form
    ''' follows it.
    ''' </summary>
    Function xShowBobines()

        dataTable1.Clear()

        Dim X = (XUSE(fPCFBOB, "SHARE"))
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        ' Seeks by the trimmed product code, and the loop compares trimmed codes, so trailing
        ' blanks in either value do not stop the match.
        sx_Seek(Trim(mProduct))

        ' The scan stops at the first record of another product or at end of file.
        Do While Trim(sx_GetString("B_PRODUCT")) = Trim(mProduct) And Not sx_Eof()

            ' A registration number containing "*" marks a reel that is hidden unless sMortas is
            ' checked.
            If sMortas.Checked = False And InStr(sx_GetString("B_BOBINE"), "*") > 0 Then
                sx_Skip(1)
                Continue Do
            End If

            ' This overwrites mInicial on each row, so after the loop it holds the last listed
            ' reel's quantity until a row activation resets it.
            mInicial = sx_GetDouble("B_QTY_INI")
            Dim mCortes = sx_GetDouble("B_CORTES")
            Dim mActual = mInicial - mCortes

            Dim dr0 As DataRow = dataTable1.NewRow()

            dr0("Tip") = sx_GetString("B_TYPE")
            dr0("Matricula") = sx_GetString("B_BOBINE")
            dr0("Data") = xx_GetDateString("B_DATE")
            dr0("Local") = sx_GetString("B_LOCAL")
            dr0("Forn") = sx_GetString("B_FORN")
            dr0("Pas") = sx_GetString("B_PASSAGEM")
            dr0("Res") = sx_GetString("B_RES")
            dr0("Inicial") = mInicial
            dr0("Cortes") = mCortes
            dr0("Actual") = mActual

            ' Record number in the reel table, shown in the grid's Recno column.
            dr0("Recno") = sx_RecNo()

            dataTable1.Rows.Add(dr0)

            sx_Skip(1)

        Loop

        sx_Close()

        UltraGrid1.DataSource = dataTable1

        ' With no reels, mMatricula becomes the empty string, and xShowCortes then seeks with it.
        If UltraGrid1.Rows.Count > 0 Then
            mMatricula = UltraGrid1.Rows(0).Cells("Matricula").Value
            Dim mValueInicial = UltraGrid1.Rows(0).Cells("Inicial").Value
        Else
            mMatricula = ""
        End If

        NicePanel1.HeaderText = "Bobines " & Trim(mProduct) & " - " & Trim(mProdName)


        If UltraGrid1.Rows.Count > 0 Then
            UltraGrid1.ActiveRow = UltraGrid1.Rows(0)
        End If

    End Function

    ''' <summary>
    ''' Lists the movements of reel mMatricula of product mProduct with a running balance, naming
    ''' each counterpart from the supplier or the client table.
    ''' </summary>
    Function xShowCortes()

        Dim dr0 As DataRow

        Dim mDestino As String
        Dim mCliente As String
        Dim mQuant1 As Double
        Dim mQuant2 As Double
        ' Worked balance: with mInicial 1000, a "+" entry of 200 gives 1200, then a cut of 150
        ' gives 1050.
        Dim mCurrent = mInicial

        ' This caption replaces the text that set_prompts gave UltraGrid2.
        UltraGrid2.Text = "Cortes " & mMatricula

        dataTable2.Clear()

        ' Three tables are used: movements (X), clients (Y) and suppliers (Z). Each index tag is
        ' set right after the XUSE call for that same table.
        Dim X = (XUSE(fPCFCOR, "SHARE"))
        sx_SetOrder(sx_TagArea("PCFCOR1"))

        Dim Y = (XUSE(fNORVALIA, "SHARE"))
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim Z = (XUSE(fPCFFOR, "SHARE"))
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        sx_Select(X)
        ' The seek key is product code followed by registration number, and both are used
        ' untrimmed, so they must match the stored field widths.
        sx_Seek(mProduct & mMatricula)

        ' The loop runs only while the product and the reel both still match.
        Do While sx_GetString("C_PRODUCT") = mProduct And sx_GetString("C_BOBINE") = mMatricula And Not sx_Eof()

            dr0 = dataTable2.NewRow()

            Dim mTipo As String = sx_GetString("C_TYPE")
            mCliente = sx_GetString("C_CLIENT")

            ' Type "+" is an entry and takes the supplier name (F_NAME). Any other type, blank
            ' included, counts as a cut and takes the client name (C_NAME).
            Select Case mTipo
                Case "+"
                    mQuant1 = sx_GetDouble("C_QUANT")
                    mQuant2 = 0
                    mCurrent = mCurrent + mQuant1
                    sx_Select(Z)
                    sx_Seek(mCliente)
                    ' When the counterpart code is not found, the name is left blank and the row
                    ' is still added.
                    If Not sx_Eof() Then
                        mDestino = sx_GetString("F_NAME")
                    Else
                        mDestino = ""
                    End If
                Case Else
                    mQuant1 = 0
                    mQuant2 = sx_GetDouble("C_QUANT")
                    mCurrent = mCurrent - mQuant2
                    sx_Select(Y)
                    sx_Seek(mCliente)
                    If Not sx_Eof() Then
                        mDestino = sx_GetString("C_NAME")
                    Else
                        mDestino = ""
                    End If
            End Select

            ' The lookups switched the selected table, so the movement table must be selected
            ' again before its fields are read and before sx_Skip.
            sx_Select(X)
            dr0("Data") = xx_GetDateString("C_DATE")
            dr0("Vend") = sx_GetString("C_VEND")
            dr0("Cliente/Forn") = mCliente
            dr0("Nome") = mDestino
            dr0("Documento") = sx_GetString("C_ENCNUM")
            dr0("Entrada") = mQuant1
            dr0("Cortes") = mQuant2
            dr0("Actual") = mCurrent

            dr0("Recno") = sx_RecNo()

            dataTable2.Rows.Add(dr0)

            sx_Skip(1)

        Loop

        ' Closes all three tables opened above in one call.
        sx_CloseAll()

        UltraGrid2.DataSource = dataTable2

    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Dispose()

    End Sub

    ''' <summary>
    ''' Moves to the next product in the order the list screen uses (mSeqP) and refreshes both grids
    ''' for it.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Dim X As String

        X = XUSE(fPCFPRO, "SHARE")

        ' mSeqP values other than 1 to 3 leave the table's current order in place.
        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        ' Positions on the current product first, so that the skip is relative to it.
        sx_Go(mPointerP2)

        sx_Skip(1)

        ' At end of file the current product and pointer stay as they were, and the grids are not
        ' refreshed.
        If sx_Eof() Then
            sx_Close()
            MsgBox("Fim do Ficheiro", vbInformation)
            Exit Sub

        Else

            ' The new record number becomes mPointerP2, so the next Prev or Next starts from here.
            mProduct = sx_GetString("P_PRODUCT")
            mProdName = sx_GetString("P_NAME")
            mPointerP2 = sx_RecNo()

            sx_Close()

        End If

        Call xShowBobines()
        Call xShowCortes()


    End Sub

    ''' <summary>
    ''' Mirror of btnNext_Click: steps back one product, stopping with a message at the beginning of
    ''' the file.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        Dim X As String

        X = XUSE(fPCFPRO, "SHARE")

        Select Case mSeqP
            Case 1
                sx_SetOrder(sx_TagArea("PCFPRO1"))
            Case 2
                sx_SetOrder(sx_TagArea("PCFPRO2"))
            Case 3
                sx_SetOrder(sx_TagArea("PCFPRO3"))
        End Select

        sx_Go(mPointerP2)

        sx_Skip(-1)

        If sx_Bof() Then
            sx_Close()
            MsgBox("Início do Ficheiro", vbInformation)
            Exit Sub

        Else

            mProduct = sx_GetString("P_PRODUCT")
            mProdName = sx_GetString("P_NAME")
            mPointerP2 = sx_RecNo()

            sx_Close()

        End If

        Call xShowBobines()
        Call xShowCortes()

    End Sub

    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFicha.Click

        ' This form is disposed when the product record screen closes, so it does not return to it (Mono).

        Dim fFicha As New PCFPRO_Ficha_Produto
        fFicha.ShowDialog()
        Dispose()

    End Sub

    ''' <summary>
    ''' Escape disposes the form at once, with no confirmation.
    ''' </summary>
    Private Sub PCFPRO_Bobines_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' UltraButton1 and UltraButton2 swap visibility, so only one of the card-view and row-view
    ''' toggles shows at a time.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click

        UltraGrid1.DisplayLayout.Bands(0).CardView = True
        UltraButton1.Visible = False
        UltraButton2.Visible = True

    End Sub

    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click

        UltraGrid1.DisplayLayout.Bands(0).CardView = False
        UltraButton1.Visible = True
        UltraButton2.Visible = False

    End Sub

    ''' <summary>
    ''' Sets the captions for language code "p", "e" or "s"; any other code leaves the designer
    ''' texts.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)

        If mLang = "p" Then

            Me.Text = "Lasernet 2000 - Lista de Embalagens"
            btnFicha.Text = "Ficha"
            btnReturn.Text = "Retorna"
            UltraGrid1.Text = "Bobines"
            UltraGrid2.Text = "Cortes"

        ElseIf mLang = "e" Then

            Me.Text = "Lasernet 2000 - Packages List"
            btnFicha.Text = "Details"
            btnReturn.Text = "Return"
            UltraGrid1.Text = "Reels"
            UltraGrid2.Text = "Cuts"

        ElseIf mLang = "s" Then

            Me.Text = "Lasernet 2000 - Lista de Embalages"
            btnFicha.Text = "Ficha"
            btnReturn.Text = "Retorna"
            UltraGrid1.Text = "Bobines"
            UltraGrid2.Text = "Cortes"

        End If

    End Function

    Private Sub btnTrans_Click(sender As Object, e As EventArgs) Handles btnTrans.Click

        ' As with btnFicha, this form is closed when the transactions screen closes.

        Dim fTrans As New PCFPRO_Transacções
        fTrans.ShowDialog()
        Me.Dispose()

    End Sub

    Private Sub btnEdita_Click(sender As Object, e As EventArgs) Handles btnEdita.Click

        Call xUnProtect()
        btnEdita.Visible = False
        btnSave.Visible = True
        sProdBob.Focus()

    End Sub

    ''' <summary>
    ''' Locks every field of the reel detail panel; it runs after each row activation and after
    ''' btnSave.
    ''' </summary>
    Function xProtect()

        sProdBob.Locked = True
        sChapa.Locked = True
        sCodForn.Locked = True
        sProd.Locked = True
        sProdName.Locked = True
        sDataEnche.Locked = True
        sOrigem.Locked = True
        sStatus.Locked = True
        sGrupo.Locked = True
        sLocal.Locked = True
        sDataHora.Locked = True
        sPassagem.Locked = True
        sPassDt.Locked = True
        sForn.Locked = True
        sCert.Locked = True
        sCertDt.Locked = True
        sProtocolo.Locked = True
        sInicial.Locked = True
        sCortes.Locked = True
        sActual.Locked = True

    End Function

    ''' <summary>
    ''' Unlocks the descriptive fields for editing (btnEdita).
    ''' </summary>
    Function xUnProtect()

        sProdBob.Locked = False
        sChapa.Locked = False
        sCodForn.Locked = False
        sProd.Locked = False
        sProdName.Locked = False
        sDataEnche.Locked = False
        sOrigem.Locked = False
        sStatus.Locked = False
        sGrupo.Locked = False
        sLocal.Locked = False
        sDataHora.Locked = False
        sPassagem.Locked = False
        sPassDt.Locked = False
        sForn.Locked = False
        sCert.Locked = False
        sCertDt.Locked = False
        sProtocolo.Locked = False
        ' The three stock quantities stay locked even in edit mode.
        sInicial.Locked = True
        sCortes.Locked = True
        sActual.Locked = True

    End Function

    ''' <summary>
    ''' Leaves edit mode: shows the message, swaps the buttons back and relocks the fields through
    ''' xProtect.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        MsgBox("Save da ficha de Bobine ainda não está a funcionar - não actualiza o ficheiro")

        btnSave.Visible = False
        btnEdita.Visible = True

        Call xProtect()

    End Sub

    ''' <summary>
    ''' Columns are found by the names added in Load, so a column renamed there must be renamed here
    ''' as well.
    ''' </summary>
    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout

        UltraGrid1.DisplayLayout.Bands(0).Columns("Matricula").Width = 100
        UltraGrid1.DisplayLayout.Bands(0).Columns("Data").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Local").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Forn").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Tip").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("Pas").Width = 30
        UltraGrid1.DisplayLayout.Bands(0).Columns("Inicial").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Actual").Width = 80
        UltraGrid1.DisplayLayout.Bands(0).Columns("Recno").Width = 60

        UltraGrid1.DisplayLayout.Bands(0).Columns("Res").Width = 30

        UltraGrid1.DisplayLayout.Bands(0).Columns("Cortes").Width = 70

        ' The numeric stock columns are right-aligned so their digits line up.
        UltraGrid1.DisplayLayout.Bands(0).Columns("Inicial").CellAppearance.TextHAlign = Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Actual").CellAppearance.TextHAlign = Win.HAlign.Right
        UltraGrid1.DisplayLayout.Bands(0).Columns("Cortes").CellAppearance.TextHAlign = Win.HAlign.Right

    End Sub

    ''' <summary>
    ''' Same width and alignment setup as UltraGrid1_InitializeLayout, for the movement columns
    ''' built in Load.
    ''' </summary>
    Private Sub UltraGrid2_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid2.InitializeLayout

        UltraGrid2.DisplayLayout.Bands(0).Columns("Data").Width = 80
        UltraGrid2.DisplayLayout.Bands(0).Columns("Vend").Width = 50

        UltraGrid2.DisplayLayout.Bands(0).Columns("Cliente/Forn").Width = 70
        UltraGrid2.DisplayLayout.Bands(0).Columns("Nome").Width = 185
        UltraGrid2.DisplayLayout.Bands(0).Columns("Documento").Width = 80
        UltraGrid2.DisplayLayout.Bands(0).Columns("Entrada").Width = 70
        UltraGrid2.DisplayLayout.Bands(0).Columns("Cortes").Width = 70
        UltraGrid2.DisplayLayout.Bands(0).Columns("Actual").Width = 70
        UltraGrid2.DisplayLayout.Bands(0).Columns("Recno").Width = 70

        UltraGrid2.DisplayLayout.Bands(0).Columns("Entrada").CellAppearance.TextHAlign = Win.HAlign.Right
        UltraGrid2.DisplayLayout.Bands(0).Columns("Actual").CellAppearance.TextHAlign = Win.HAlign.Right
        UltraGrid2.DisplayLayout.Bands(0).Columns("Cortes").CellAppearance.TextHAlign = Win.HAlign.Right


    End Sub

End Class
