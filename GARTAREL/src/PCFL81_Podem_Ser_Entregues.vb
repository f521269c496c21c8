' Lists pending order lines from one of three order tables, picked by mSubFunction1 ("Bob", "Pec"
' or anything else), and lets the user mark lines with an "x" status, assign a bobine and location
' from stock, split a line, and pass the marked lines to PCFL82_Processa_Pedido. xLoad_Data
' refills Grid2 from the table after every change and puts each record number in the grid's last
' column. Grid2_RowColChange copies that number into mPointer1, which xShowRecord, xSaveData,
' btnSalva_Click and Grid3_DoubleClick use to reach the current record. In the "Bob" and "Pec"
' modes, xShowBobines fills dt3 with the stock of the shown product for Grid3. Each step opens its
' table with XUSE and closes it again before the step ends.
Imports Apollo.ApolloAPI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class PCFL81_Podem_Ser_Entregues
    Inherits System.Windows.Forms.Form
    Dim dt1 As New DataTable("PodemSerEntregues")
    ''' <summary>
    ''' Backs Grid3. xShowBobines clears and refills it with one row per usable bobine of the
    ''' current product. Its columns are defined once in the Load handler, before any refill.
    ''' </summary>
    Dim dt3 As New DataTable("Stocks")

    Public ComboList As String
    ''' <summary>
    ''' True when the order table had no records at the last check. Load skips xShowRecord and
    ''' xShowBobines while it is set. xLoad_Data, miZap_Click and btnGera_Click reset it.
    ''' </summary>
    Public mFicheiroVazio As Boolean

    Public Sub New()
        MyBase.New()
        '
        ' Required for Windows Form Designer support
        '
        InitializeComponent()
        '
        ' Add any constructor code after InitializeComponent call
        '
    End Sub

    ''' <summary>
    ''' Sets up the screen once. It hides the split controls, defines dt3's columns, labels the form
    ''' for the current mode and puts the first record of the order table in mPointer1 (0 when the
    ''' table is empty). It then fills Grid2 and, if there is data, the detail fields and the stock
    ''' list.
    ''' </summary>
    Private Sub PCFL81_Podem_Ser_Entregues_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Esconde o btnSalva
        Label1.Visible = False
        sDesdobra.Visible = False
        btnDesdobra.Visible = True
        btnSalva.Visible = False
        btnDesiste.Visible = False

        ' RecNo keeps the bobine record number that Grid3_DoubleClick jumps to. Quantx keeps the
        ' remaining quantity zero-padded to six digits, so sorting it as text still follows the
        ' numbers: 1500 becomes "001500" and sorts above 900 ("000900") in descending order.
        dt3.Columns.Add("Res")
        dt3.Columns.Add("Matricula")
        dt3.Columns.Add("Quant")
        dt3.Columns.Add("Emb")
        dt3.Columns.Add("Local")
        dt3.Columns.Add("Usado")
        dt3.Columns.Add("OF")
        dt3.Columns.Add("RecNo")
        dt3.Columns.Add("Quantx")

        ' Row 0 is the header row, so a count of 1 leaves the grid with no data rows.
        Grid2.Rows.Count = 1
        Grid2.AllowEditing = False

        If mSubFunction1 = "Bob" Then
            UltraLabel2.Text = "Encomendas em Bobines e Rolos que podem ser entregues"
            btnStocks.Text = "Bobines"
        ElseIf mSubFunction1 = "Pec" Then
            UltraLabel2.Text = "Encomendas em Peças que podem ser entregues"
            btnStocks.Text = "Paletes"
        Else
            UltraLabel2.Text = "Encomendas que podem ser entregues"
            btnStocks.Visible = False
        End If

        ' The table opened here must match the mode chosen above. Tag 3 is the order xLoad_Data
        ' lists in, so the first record found here is also the first grid row.
        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSB3"))
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSP3"))
        Else
            XUSE(fPCFPSO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSO3"))
        End If

        sx_GoTop()

        ' sx_Eof gives 0 while a record is current. Any other value means the table is empty, and
        ' mPointer1 becomes 0, which xShowRecord treats as nothing to show.
        If sx_Eof() = 0 Then
            mPointer1 = sx_RecNo()
            mFicheiroVazio = False
        Else
            mPointer1 = 0
            mFicheiroVazio = True
        End If

        ' The table is closed before xLoad_Data, which opens it again by itself.
        sx_Close()

        Call xLoad_Data()

        If mFicheiroVazio = False Then
            Call xShowRecord()
        End If

        Me.WindowState = FormWindowState.Maximized

        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            If mFicheiroVazio = False Then
                Call xShowBobines()
            End If
            NicePanel2.Visible = True
            Grid3.Visible = True
            ' The order panel takes the width left beside the stock panel, less a 32-pixel margin.
            ' For example, a 1280-wide form with a 400-wide stock panel gives 848 for NicePanel3
            ' and 832 for Grid2.
            NicePanel3.Width = Me.Width - (NicePanel2.Width + 32)
            Grid2.Width = NicePanel3.Width - 16
        Else
            NicePanel2.Visible = False
            Grid3.Visible = False
            NicePanel3.Width = Me.Width - 32
            Grid2.Width = NicePanel3.Width - 16
        End If

        NicePanel1.AllowDrop = True

        Me.Refresh()

        Grid2.Focus()

    End Sub

    ''' <summary>
    ''' Rebuilds Grid2 from the order table in tag-3 order. It remembers the selected row, empties
    ''' the grid, appends one tab-separated line per record with the record number last, and colours
    ''' rows by client status. Afterwards it restores the selection and refreshes the details.
    ''' mPointer1 is saved before the fill and put back after it, so the caller's current record
    ''' survives the reload.
    ''' </summary>
    Function xLoad_Data()

        Dim mPointer1x As Object
        Dim mPointer2x As Object
        Dim i As Object
        Dim mLine1 As String

        ' A row is remembered only when the grid holds data. 0 means there is no row to restore.
        If Grid2.Rows.Count > 1 Then
            mPointer2x = Grid2.RowSel
        Else
            mPointer2x = 0
        End If

        ' The later Always/Solid settings override the first ones, so the grid ends with a solid
        ' focus rectangle and the green focus colour.
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.ShowCursor = True

        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen

        Grid2.Rows.Count = 1

        'Stock
        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            NicePanel3.Width = Me.Width - (NicePanel2.Width + 32)
            Grid2.Width = NicePanel3.Width - 16
        Else
            NicePanel3.Width = Me.Width - 32
            Grid2.Width = NicePanel3.Width - 16
        End If

        ' Red marks rows whose P_CLISTAT is "X". Black marks the rest.
        Grid2.Styles.Add("Congelados").ForeColor = Color.Red
        Grid2.Styles.Add("Abertos").ForeColor = Color.Black

        ' The grid stays disabled while rows are appended and is enabled again after the table is
        ' closed.
        Grid2.Enabled = False

        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSB3"))
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSP3"))
        Else
            XUSE(fPCFPSO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSO3"))
        End If

        sx_GoTop()

        mPointer1x = mPointer1

        If sx_Eof() = True Then
            mFicheiroVazio = True
        Else
            mFicheiroVazio = False
        End If

        ' i follows the grid row just added. Row 0 is the header, so the first record lands in row
        ' 1.
        i = 1

        Do While sx_Eof() = 0
            ' The line starts with a tab, so column 0 stays empty and the fields begin in column
            ' 1. The record number goes last with no tab after it, which is why the other handlers
            ' read it from Cols.Count - 1.
            mLine1 = Chr(9)
            mLine1 = mLine1 & sx_GetString("P_PED_STA") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_CLIENT") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_ENCNUM") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_ENCLIN") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_LOCAL") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_PRODUCT") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_EMBALA") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_DESC") & Chr(9)
            ' Quantities show grouped with no decimals. For example, 1234567.6 shows as 1,234,568.
            mLine1 = mLine1 & Format(sx_GetDouble("P_QTY_PED"), "##,###,##0") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_BOB_SUGE") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_LOC_SUGE") & Chr(9)
            mLine1 = mLine1 & sx_GetString("P_CLINAME") & Chr(9)
            mLine1 = mLine1 & sx_RecNo()

            Grid2.AddItem(mLine1)

            If sx_GetString("P_CLISTAT") = "X" Then
                Grid2.Rows(i).Style = Grid2.Styles("Congelados")
            Else
                Grid2.Rows(i).Style = Grid2.Styles("Abertos")
            End If

            sx_Skip(1)
            i = i + 1
        Loop

        sx_Close()

        Grid2.Enabled = True
        Grid2.Refresh()
        ' Clearing mSubFunction ends any select mode picked from the menu. After a reload, a
        ' double click changes no marks until a mode is chosen again.
        mSubFunction = ""

        Me.Focus()

        Grid2.Focus()

        mPointer1 = mPointer1x


        ' With no current record but rows present, moving the row from 0 to 1 raises RowColChange.
        ' That loads the first record into mPointer1 and the detail fields.
        If mPointer1 = 0 And mFicheiroVazio = False Then
            Grid2.Row = 0
            Grid2.Row = 1
        End If

        ' The earlier selection is restored by row index, not by record number.
        If mPointer2x <> 0 Then
            Grid2.Row = mPointer2x

            If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
                Call xShowBobines()
            End If

            Call xShowRecord()
        End If

    End Function

    ''' <summary>
    ''' After confirmation, empties the whole order table for the current mode under exclusive
    ''' access. It then clears the grid, every detail field, the stock panel and the location values
    ''' mLocalX and mLocNmX.
    ''' </summary>
    Private Sub miZap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miZap.Click

        If MsgBox("Limpa Ficheiro - Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            If mSubFunction1 = "Bob" Then
                XUSE(fPCFPSB, "EXCLUSIVE")
            ElseIf mSubFunction1 = "Pec" Then
                XUSE(fPCFPSP, "EXCLUSIVE")
            Else
                XUSE(fPCFPSO, "EXCLUSIVE")
            End If

            sx_Zap()
            sx_CloseAll()

            ' With mPointer1 at 0, the xShowRecord call inside the reload leaves the table alone.
            mPointer1 = 0

            Grid2.Rows.Count = 1

            mFicheiroVazio = True

            Call xLoad_Data()

            sProd.Text = ""
            sBarras.Text = ""
            sProdNm.Text = ""
            sQuant.Text = ""
            sBob1.Text = ""
            sLoc1.Text = ""

            sClient.Text = ""
            sClientNm.Text = ""

            sEncnum.Text = ""
            sEncLin.Text = ""
            sEncDt.Text = ""
            sVend.Text = ""

            sObs1.Text = ""

            sOF.Text = ""

            NicePanel2.HeaderText = "Stock Disponível"

            dt3.Clear()
            Grid3.DataSource = dt3
            NicePanel2.FooterText = "Quantidade Disponível 0 metros"

            mLocalX = ""
            mLocNmX = ""

        End If

    End Sub

    ''' <summary>
    ''' Refills the order table only when it holds no records after packing. The extraction runs in
    ''' PCFL34_Aguarda_Processa, which is given "Extract" through mSubFunction before the dialog
    ''' opens. The grid, stock list and details are rebuilt when it closes.
    ''' </summary>
    Private Sub miLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miLoad.Click

        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "EXCLUSIVE")
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "EXCLUSIVE")
        Else
            XUSE(fPCFPSO, "EXCLUSIVE")
        End If

        ' The record count is read after packing under exclusive access. The table is closed
        ' before any message appears.
        sx_Pack()

        Dim mRecCount As Object
        mRecCount = sx_RecCount()
        sx_CloseAll()

        If mRecCount > 0 Then
            mMsg = "Ficheiro não está vazio - não pode carregar novamente encomendas pendentes!" & Chr(13) & Chr(10) & "Limpe primeiro os dados no ecrã."
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
        Else
            mSubFunction = "Extract"
            Dim pcfL34 As New PCFL34_Aguarda_Processa
            pcfL34.ShowDialog()

            ' This runs only in the two stock modes, and before the grid is reloaded.
            If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
                Call xLimpaVirtuais()
            End If

            Call xLoad_Data()

            mLocalX = ""
            mLocNmX = ""

            If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
                Call xShowBobines()
            End If

            Call xShowRecord()
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the record number from the last grid column into mPointer1 and refreshes the detail
    ''' fields. It refreshes the stock list only while its panel is visible. The header row and a
    ''' zero record number are ignored.
    ''' </summary>
    Private Sub Grid2_RowColChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid2.RowColChange

        If Grid2.Row > 0 Then
            mPointer1 = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)

            If mPointer1 > 0 Then
                Call xShowRecord()
                If NicePanel2.Visible = True Then
                    Call xShowBobines()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks the lines marked "x" before passing them to PCFL82_Processa_Pedido. All marked lines
    ''' must share one client and one location. In the stock modes, each line also needs a suggested
    ''' bobine and location, and that bobine must exist, be at that location and hold the line's
    ''' product. After the dialog, the grid and details are rebuilt starting from the first record.
    ''' </summary>
    Private Sub btnGera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miGera.Click

        Dim mArea As Object

        If mSubFunction1 = "Bob" Then
            mArea = XUSE(fPCFPSB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSB4"))
        ElseIf mSubFunction1 = "Pec" Then
            mArea = XUSE(fPCFPSP, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSP4"))
        Else
            mArea = XUSE(fPCFPSO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSO4"))
        End If

        ' Seeking "x" on tag 4 reaches the first marked line, and the marked lines are then read
        ' one after another. Reaching end of file here means nothing is marked, so nothing is
        ' passed on.
        sx_Seek("x")

        If sx_Eof() = True Then
            sx_CloseAll()
            MsgBox("Nada está seleccionado - não pode transferir", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If


        ' The first marked line sets the client and location that every other marked line is
        ' compared with.
        mCliCode = sx_GetString("P_CLIENT")
        mLocalX = sx_GetString("P_LOCAL")

        ' Walks the run of marked lines until the status changes or the table ends. A second
        ' client anywhere in the run closes the table and stops the transfer.
        Do While sx_GetString("P_PED_STA") = "x" And sx_Eof() = 0

            'Selecção de Registos com STATUS x

            If sx_GetString("P_CLIENT") <> mCliCode Then

                sx_CloseAll()

                MsgBox("Só pode transferir um Cliente de cada vez", MsgBoxStyle.Exclamation, mSystemName)

                Exit Sub

            End If

            sx_Skip(1)

        Loop

        ' A second pass over the same run checks that the location never changes. For example,
        ' marked lines at locations A, A, B stop at the third line.
        sx_Seek("x")

        If sx_Eof() = False Then
            mLocalX = sx_GetString("P_LOCAL")

            Do While sx_GetString("P_PED_STA") = "x" And sx_Eof() = 0

                If sx_GetString("P_LOCAL") <> mLocalX Then
                    sx_CloseAll()

                    MsgBox("Não é permitido misturar Locais no mesmo Pedido", MsgBoxStyle.Exclamation, mSystemName)

                    Exit Sub
                End If

                sx_Skip(1)
            Loop


        End If

        Dim mSairBob As Object

        ' In the stock modes, every marked line must have both a suggested bobine and a suggested
        ' location. The loop reads every line first, and a single blank field then blocks the
        ' transfer.
        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            Dim mTstBob As Object
            mTstBob = True

            sx_Seek("x")

            Do While sx_GetString("P_PED_STA") = "x" And sx_Eof() = 0
                If Trim(sx_GetString("P_BOB_SUGE")) = "" Or Trim(sx_GetString("P_LOC_SUGE")) = "" Then
                    mTstBob = False
                End If
                sx_Skip(1)
            Loop

            If mTstBob = False Then
                sx_CloseAll()
                MsgBox("Faltam matrículas e locais - Não pode transferir", MsgBoxStyle.Exclamation, mSystemName)
                Exit Sub
            Else
                ' Valida Bobines e locais

                Dim mBobCode As Object
                Dim mBobLoc As Object
                Dim mBobProd As Object
                Dim mBobArea As Object
                mSairBob = False

                ' The bobine table is opened in its own area and the order table is selected
                ' again. This lets the loop switch between the two with sx_Select without losing
                ' its place in either.
                mBobArea = XUSE(fPCFBOB, "SHARE")
                sx_SetOrder(sx_TagArea("PCFBOB1"))

                sx_Select(mArea)

                sx_Seek("x")

                Do While sx_GetString("P_PED_STA") = "x" And sx_Eof() = 0
                    mBobCode = sx_GetString("P_BOB_SUGE")
                    mBobLoc = sx_GetString("P_LOC_SUGE")
                    mBobProd = sx_GetString("P_PRODUCT")

                    'seleccionar o ficheiro de Bobines

                    sx_Select(mBobArea)

                    ' Each suggested bobine is looked up by code on tag 1. Every line that fails
                    ' gets its own message, and the loop goes on to the next line, so the user
                    ' sees all failures in one run.
                    sx_Seek(CStr(mBobCode))

                    If sx_Eof() <> 0 Then
                        MsgBox("Bobine " & Trim(mBobCode) & " não existe", MsgBoxStyle.Exclamation, mSystemName)

                        mSairBob = True
                    ElseIf mBobLoc <> sx_GetString("B_LOCAL") Then
                        MsgBox("Bobine " & Trim(mBobCode) & " não se encontra no Local indicado " & Trim(mBobLoc), MsgBoxStyle.Exclamation, mSystemName)

                        mSairBob = True
                    ElseIf mBobProd <> sx_GetString("B_PRODUCT") Then
                        MsgBox("Bobine " & Trim(mBobCode) & " não contem o produto indicado " & Trim(mBobProd), MsgBoxStyle.Exclamation, mSystemName)

                        mSairBob = True

                    End If

                    sx_Select(mArea)

                    sx_Skip(1)

                Loop

            End If


        End If

        sx_CloseAll()

        ' mSairBob is set only by the bobine checks. Any failure stops here, after every line has
        ' been checked and reported.
        If mSairBob = True Then Exit Sub

        ' mAlreadyAsked is reset before each run of PCFL82_Processa_Pedido.
        mAlreadyAsked = False

        Dim PCFL82_Processa_Pedido As New PCFL82_Processa_Pedido
        PCFL82_Processa_Pedido.ShowDialog()

        ' The table is read again from the top after the dialog. mPointer1 then points to the
        ' first record left, or is 0 when none remain.
        If mSubFunction1 = "Bob" Then
            mArea = XUSE(fPCFPSB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSB3"))
        ElseIf mSubFunction1 = "Pec" Then
            mArea = XUSE(fPCFPSP, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSP3"))
        Else
            mArea = XUSE(fPCFPSO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPSO3"))
        End If

        sx_GoTop()

        If sx_Eof() = 0 Then
            mPointer1 = sx_RecNo()
            mFicheiroVazio = False
        Else
            mPointer1 = 0
            mFicheiroVazio = True
        End If

        sx_Close()

        Grid2.Rows.Count = 1


        Call xLoad_Data()
        Call xShowRecord()
        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            Call xShowBobines()
        End If

    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click
        MsgBox("Imprime uma lista de Encomendas que Podem Ser Entregues aqui")
    End Sub

    ''' <summary>
    ''' Copies the record at mPointer1 into the detail fields and hides btnSave. When mPointer1 is
    ''' 0, the fields keep whatever they held. In both cases the identifying fields are disabled,
    ''' and the quantity, bobine, location, notes, OF and client-bobine box are left as they were.
    ''' </summary>
    Function xShowRecord()
        ' Lista dados das Encomendas

        If mPointer1 > 0 Then


            If mSubFunction1 = "Bob" Then
                XUSE(fPCFPSB, "SHARE")
            ElseIf mSubFunction1 = "Pec" Then
                XUSE(fPCFPSP, "SHARE")
            Else
                XUSE(fPCFPSO, "SHARE")
            End If

            sx_Go(mPointer1)

            sProd.Text = sx_GetString("P_PRODUCT")
            sBarras.Text = sx_GetString("P_BARRAS")
            sProdNm.Text = sx_GetString("P_DESC")
            sQuant.Text = Format(sx_GetDouble("P_QTY_PED"), "##,###,##0")
            sBob1.Text = sx_GetString("P_BOB_SUGE")
            sLoc1.Text = sx_GetString("P_LOC_SUGE")
            sClient.Text = sx_GetString("P_CLIENT")
            sClientNm.Text = sx_GetString("P_CLINAME")
            sEncnum.Text = sx_GetString("P_ENCNUM")
            sEncLin.Text = sx_GetString("P_ENCLIN")
            sEncDt.Text = xx_GetDateString("P_ENC_DT")
            sVend.Text = sx_GetString("P_VEND")
            sObs1.Text = sx_GetString("P_NOTAS1")
            sOF.Text = sx_GetString("P_OF")
            ' The box is checked only when P_BOBCLI holds "C". The save routines write back "C" or
            ' a single space.
            sBobCli.Checked = (sx_GetString("P_BOBCLI") = "C")

            sx_Close()

            ' btnSave is hidden after the fields are filled. Setting each field fires its change
            ' handler, which shows the button again.
            btnSave.Visible = False

        End If

        sProd.Enabled = False
        sBarras.Enabled = False
        sProdNm.Enabled = False
        sClient.Enabled = False
        sClientNm.Enabled = False
        sEncnum.Enabled = False
        sEncLin.Enabled = False
        sEncDt.Enabled = False
        sVend.Enabled = False

    End Function

    ''' <summary>
    ''' Fills dt3 with the bobines of the product in sProd that still have quantity left. It walks
    ''' tag 3 of the bobine table from the product key and totals that quantity in the panel footer.
    ''' Which bobines count depends on B_STATUS, an asterisk in the bobine code, the mode and
    ''' mContrib. A blank product only resets the header and footer and leaves dt3 as it was.
    ''' </summary>
    Function xShowBobines()


        Dim mProdx As Object
        Dim mDelx As Object
        Dim mProdG As Object

        ' The product is padded or cut to exactly 16 characters before the seek and the loop's
        ' comparison with B_PRODUCT. For example, "ABC" becomes "ABC" followed by 13 spaces.
        mProdG = Mid(Trim(sProd.Text) + Space(16), 1, 16)

        If Trim(CStr(mProdG)) = "" Then
            NicePanel2.HeaderText = "Stock Disponível"
            NicePanel2.FooterText = "Quantidade Disponível 0 metros"
        Else

            Dim mTotal As Double
            mTotal = 0

            NicePanel2.HeaderText = "Stock Disponível " & Trim(CStr(mProdG))

            dt3.Clear()

            XUSE(fPCFBOB, "SHARE")
            sx_SetOrder(sx_TagArea("PCFBOB3"))
            sx_SetDeleted(-1)

            sx_Seek(CStr(mProdG))

            Do While sx_GetString("B_PRODUCT") = (mProdG) And sx_Eof() = 0

                mProdx = sx_GetString("B_BOBINE")

                ' Status "H" or an asterisk in the code always leaves a bobine out. When mContrib
                ' equals that fixed value, "Bob" keeps every code except those starting "PL-",
                ' "Pec" keeps only "PL-" codes and "Oth" keeps all. Under any other mContrib, all
                ' three modes keep every bobine. Any other mode keeps none.
                If sx_GetString("B_STATUS") = "H" Or InStr(CStr(mProdx), "*") > 0 Then
                    mDelx = False
                Else
                    mDelx = False
                    If mContrib = "502884347" Then
                        If mSubFunction1 = "Bob" Then
                            If Mid(sx_GetString("B_BOBINE"), 1, 3) = "RL-" Then
                                mDelx = True
                            ElseIf Mid(sx_GetString("B_BOBINE"), 1, 3) = "PL-" Then
                            Else
                                mDelx = True
                            End If
                        ElseIf mSubFunction1 = "Pec" And Mid(sx_GetString("B_BOBINE"), 1, 3) = "PL-" Then
                            mDelx = True
                        ElseIf mSubFunction1 = "Oth" Then
                            mDelx = True
                        End If
                    Else
                        If mSubFunction1 = "Bob" Then
                            mDelx = True
                        ElseIf mSubFunction1 = "Pec" Then
                            mDelx = True
                        ElseIf mSubFunction1 = "Oth" Then
                            mDelx = True
                        End If
                    End If
                End If

                If mDelx = True Then

                    ' The remaining quantity is the initial quantity less the cuts and less
                    ' B_VCORTES, which Grid3_DoubleClick raises by each assigned quantity. For
                    ' example, 1000 initial, 300 cut and 200 assigned leaves 500. Bobines at 0 or
                    ' below are left out of the list and the total.
                    mQuant = sx_GetDouble("B_QTY_INI") - (sx_GetDouble("B_CORTES") + sx_GetDouble("B_VCORTES"))

                    If mQuant > 0 Then

                        Dim rowPessoa As DataRow = dt3.NewRow()
                        rowPessoa("Res") = sx_GetString("B_RES")
                        rowPessoa("Matricula") = sx_GetString("B_BOBINE")
                        rowPessoa("Quant") = Format(mQuant, "###,###,###")
                        rowPessoa("Emb") = sx_GetString("B_TYPE")
                        rowPessoa("Local") = sx_GetString("B_LOCAL")
                        rowPessoa("Usado") = Format(sx_GetDouble("B_VCORTES"), "###,###,###")
                        rowPessoa("OF") = sx_GetString("B_CERT")
                        rowPessoa("Recno") = sx_RecNo()
                        rowPessoa("Quantx") = Format(mQuant, "000000")
                        dt3.Rows.Add(rowPessoa)
                        mTotal = mTotal + mQuant
                    End If

                End If


                sx_Skip(1)


            Loop

            sx_CloseAll()

            ' The descending indicator on Quantx lists the largest remaining quantity first.
            Grid3.DisplayLayout.Bands(0).Columns("Quantx").SortIndicator = SortIndicator.Descending
            Grid3.DataSource = dt3
            NicePanel2.FooterText = "Quantidade Disponível " & Format(mTotal, "###,###") & " metros"

        End If

    End Function

    ''' <summary>
    ''' Arms single-line marking. It shows the green focus style and stores "SelItem", which the
    ''' next Grid2 double click acts on.
    ''' </summary>
    Private Sub miSelLinha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSelLinha.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid2.Refresh()
        Grid2.Focus()

        mGridActive = True
        mSubFunction = "SelItem"
    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick

        Call xDecideWhatToDo()

    End Sub

    ''' <summary>
    ''' Acts on the current Grid2 row according to mSubFunction. It toggles the "x" mark on one
    ''' line, on every line of the same order, or on every line of the same client, or it copies the
    ''' product code to the clipboard. Before any of these, it stops if a line already marked
    ''' belongs to a different client than the clicked row. It does nothing unless a menu item has
    ''' set mGridActive.
    ''' </summary>
    Function xDecideWhatToDo()

        Dim i As Object
        Dim mCode As Object
        Dim mMessage As Object

        If mGridActive = True Then

            ' The record number comes from the last grid column, where xLoad_Data puts it.
            i = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)

            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mSubFunction1 = "Bob" Then
                XUSE(fPCFPSB, "SHARE")
            ElseIf mSubFunction1 = "Pec" Then
                XUSE(fPCFPSP, "SHARE")
            Else
                XUSE(fPCFPSO, "SHARE")
            End If

            sx_Go(i)

            Dim mTstClient As Object
            mTstClient = sx_GetString("P_CLIENT")

            ' The whole table is scanned from the top, because marked lines can lie anywhere in
            ' the table.
            sx_GoTop()

            Do While sx_Eof() = False

                If sx_GetString("P_PED_STA") = "x" Then

                    'Selecção de Registos com STATUS x

                    If sx_GetString("P_CLIENT") <> mTstClient Then

                        sx_CloseAll()

                        MsgBox("Só pode seleccionar encomendas para o mesmo Cliente de cada vez", MsgBoxStyle.Exclamation, mSystemName)

                        Exit Function

                    End If

                End If

                sx_Skip(1)

            Loop

            sx_Close()


            If mSubFunction = "SelItem" Then

                If mSubFunction1 = "Bob" Then
                    XUSE(fPCFPSB, "RW")
                ElseIf mSubFunction1 = "Pec" Then
                    XUSE(fPCFPSP, "RW")
                Else
                    XUSE(fPCFPSO, "RW")
                End If

                sx_Go(i)

                sx_Rlock(sx_RecNo())

                ' The mark toggles: "x" becomes a space, and any other status becomes "x".
                If sx_GetString("P_PED_STA") = "x" Then
                    sx_PutString("P_PED_STA", " ")
                Else
                    sx_PutString("P_PED_STA", "x")
                End If

                sx_Close()

                Call xLoad_Data()

            ElseIf mSubFunction = "SelEnc" Then
                ' The order number comes from the cEnc column and is sought on tag 1. The first
                ' line's mark decides the value written to every line of that order, so the order
                ' ends up uniform. For example, marks x, blank, x all become blank.
                mCode = Grid2.GetData(Grid2.Row, "cEnc")

                If mSubFunction1 = "Bob" Then
                    XUSE(fPCFPSB, "RW")
                    sx_SetOrder(sx_TagArea("PCFPSB1"))
                ElseIf mSubFunction1 = "Pec" Then
                    XUSE(fPCFPSP, "RW")
                    sx_SetOrder(sx_TagArea("PCFPSP1"))
                Else
                    XUSE(fPCFPSO, "RW")
                    sx_SetOrder(sx_TagArea("PCFPSO1"))
                End If

                sx_Seek(CStr(mCode))

                If sx_Eof() = 0 Then
                    If sx_GetString("P_PED_STA") = "x" Then
                        mMessage = " "
                    Else
                        mMessage = "x"
                    End If
                End If

                Do While sx_GetString("P_ENCNUM") = mCode And sx_Eof() = 0
                    sx_Rlock(sx_RecNo())
                    sx_PutString("P_PED_STA", CStr(mMessage))
                    sx_Skip(1)

                Loop

                sx_Close()

                Call xLoad_Data()

            ElseIf mSubFunction = "SelCli" Then
                ' Works like the order case, but per client and on tag 3, the order the grid is
                ' listed in.
                mCode = Grid2.GetData(Grid2.Row, "cCli")

                If mSubFunction1 = "Bob" Then
                    XUSE(fPCFPSB, "RW")
                    sx_SetOrder(sx_TagArea("PCFPSB3"))
                ElseIf mSubFunction1 = "Pec" Then
                    XUSE(fPCFPSP, "RW")
                    sx_SetOrder(sx_TagArea("PCFPSP3"))
                Else
                    XUSE(fPCFPSO, "RW")
                    sx_SetOrder(sx_TagArea("PCFPSO3"))
                End If

                sx_Seek(CStr(mCode))

                If sx_Eof() = 0 Then
                    If sx_GetString("P_PED_STA") = "x" Then
                        mMessage = " "
                    Else
                        mMessage = "x"
                    End If
                End If

                Do While sx_GetString("P_CLIENT") = mCode And sx_Eof() = 0
                    sx_Rlock(sx_RecNo())
                    sx_PutString("P_PED_STA", CStr(mMessage))
                    sx_Skip(1)

                Loop

                sx_Close()

                Call xLoad_Data()
            ElseIf mSubFunction = "Memoriza" Then
                ' Only the product code of the row is copied, and no table is written.
                Clipboard.SetDataObject(Grid2.GetData(Grid2.Row, "cProd"))

            End If

        End If


    End Function

    ''' <summary>
    ''' Arms per-order marking for the next Grid2 double click.
    ''' </summary>
    Private Sub miSelEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSelEnc.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid2.Refresh()
        Grid2.Focus()

        mGridActive = True
        mSubFunction = "SelEnc"
    End Sub
    ''' <summary>
    ''' Arms per-client marking for the next Grid2 double click.
    ''' </summary>
    Private Sub miSelCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSelCli.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid2.Refresh()
        Grid2.Focus()

        mGridActive = True
        mSubFunction = "SelCli"
    End Sub

    Private Sub miPedidos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPedidos.Click
        Dim PCFL83_Pedidos_ao_Armazém As New PCFL83_Pedidos_ao_Armazém
        PCFL83_Pedidos_ao_Armazém.ShowDialog()

    End Sub

    ''' <summary>
    ''' In the two stock modes, shows or hides the stock panel. The list is refilled before the
    ''' panel is shown, and the order grid gets the freed width when it is hidden.
    ''' </summary>
    Private Sub btnStocks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStocks.Click
        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            If Grid3.Visible = True Then
                NicePanel2.Visible = False
                Grid3.Visible = False
                NicePanel3.Width = Me.Width - 32
                Grid2.Width = NicePanel3.Width - 16
                Grid2.Focus()
            Else
                Call xShowBobines()
                NicePanel2.Visible = True
                Grid3.Visible = True
                NicePanel3.Width = Me.Width - (NicePanel2.Width + 32)
                Grid2.Width = NicePanel3.Width - 16
                Grid3.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets column widths and right-aligns the quantity and record number columns. The columns
    ''' themselves come from dt3.
    ''' </summary>
    Private Sub Grid3_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid3.InitializeLayout
        Grid3.DisplayLayout.Bands(0).Columns("Matricula").Width = 90
        Grid3.DisplayLayout.Bands(0).Columns("Quant").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns("Emb").Width = 30
        Grid3.DisplayLayout.Bands(0).Columns("Local").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns("OF").Width = 70
        Grid3.DisplayLayout.Bands(0).Columns("Recno").Width = 50
        Grid3.DisplayLayout.Bands(0).Columns("Quant").CellAppearance.TextHAlign = HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns("Recno").CellAppearance.TextHAlign = HAlign.Right
        Grid3.DisplayLayout.Bands(0).Columns("Quantx").SortIndicator = SortIndicator.Descending

    End Sub

    ''' <summary>
    ''' Assigns the double-clicked bobine to the current order line. It reads the bobine's remaining
    ''' quantity and copies its code, location and OF into the detail fields. It refuses when the
    ''' quantity on screen is more than the bobine has left. Otherwise it writes the detail fields
    ''' to the order record, adds the quantity to the bobine's B_VCORTES and sets B_VIND by mode.
    ''' Both lists are rebuilt, and the split controls are hidden.
    ''' </summary>
    Private Sub Grid3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid3.DoubleClick
        Dim i As Object
        Dim mx As Object
        Dim mProd As Object
        Dim mLocal As Object
        Dim mQuantx As Object
        Dim mQuanty As Object

        Dim mOfx As Object

        If Grid3.ActiveRow Is Nothing Then Exit Sub
        i = Grid3.ActiveRow.Index
        ' RecNo holds the bobine record number stored by xShowBobines.
        mx = Grid3.Rows(i).Cells("RecNo").Text

        XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Go(mx)
        mQuantx = sx_GetDouble("B_QTY_INI") - sx_GetDouble("B_CORTES") - sx_GetDouble("B_VCORTES")
        mProd = sx_GetString("B_BOBINE")
        mLocal = sx_GetString("B_LOCAL")
        mOfx = sx_GetString("B_CERT")
        sx_Close()

        ' The fields are filled before the quantity check, so a refused assignment still shows the
        ' chosen bobine on screen without saving it.
        sBob1.Text = mProd
        sLoc1.Text = mLocal
        sOF.Text = mOfx

        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "RW")
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "RW")
        Else
            XUSE(fPCFPSO, "RW")
        End If

        sx_Go(mPointer1)

        mQuanty = CDbl(sQuant.Text)

        ' The ordered quantity on screen must fit within what the bobine has left. For example, 500
        ' left and 600 ordered is refused with nothing written.
        If mQuanty > mQuantx Then
            sx_Close()
            MsgBox("Quantidade insuficiênte", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If

        ' Every editable detail field is saved, not only the bobine and location.
        sx_Rlock(sx_RecNo())
        sx_PutDouble("P_QTY_PED", sQuant.Text)
        sx_PutString("P_BOB_SUGE", sBob1.Text)
        sx_PutString("P_LOC_SUGE", sLoc1.Text)
        sx_PutString("P_NOTAS1", sObs1.Text)
        sx_PutString("P_OF", sOF.Text)
        If sBobCli.Checked = True Then
            sx_PutString("P_BOBCLI", "C")
        Else
            sx_PutString("P_BOBCLI", Space(1))
        End If
        sx_Commit()       ' commit record to database
        sx_Close()

        XUSE(fPCFBOB, "RW")
        sx_SetOrder(sx_TagArea("PCFBOB3"))
        sx_Go(CInt(mx))

        Dim mTotCortes As Object
        mTotCortes = sx_GetDouble("B_VCORTES")
        ' B_VCORTES grows by the order quantity, so the refreshed stock list shows that much less
        ' for this bobine. For example, 500 left and 200 assigned leaves 300.
        sx_PutDouble("B_VCORTES", mTotCortes + mQuanty)

        ' B_VIND becomes "X" in "Bob" and "Y" in "Pec", and stays unchanged in any other mode.
        If mSubFunction1 = "Bob" Then
            sx_PutString("B_VIND", "X")
        ElseIf mSubFunction1 = "Pec" Then
            sx_PutString("B_VIND", "Y")
        End If

        sx_Close()

        Call xShowBobines()

        MsgBox("Actualizou para Bobine " & Trim(mProd) & ", local " & Trim(mLocal), MsgBoxStyle.Information, mSystemName)

        Call xLoad_Data()

        sBob1.Refresh()
        sLoc1.Refresh()

        btnDesdobra.Visible = True
        btnSalva.Visible = False
        btnDesiste.Visible = False

        Label1.Visible = False
        sDesdobra.Visible = False

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Call xLoad_Data()
    End Sub

    Private Sub btnProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProducts.Click
        Dim PCFPRO_Lista As New PCFPRO_Lista
        PCFPRO_Lista.ShowDialog()
    End Sub


    ''' <summary>
    ''' Shows the split input, starting at 0, and swaps the split button for save and cancel.
    ''' </summary>
    Private Sub btnDesdobra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesdobra.Click
        btnDesdobra.Visible = False
        btnSalva.Visible = True
        btnDesiste.Visible = True

        Label1.Visible = True
        sDesdobra.Visible = True
        sDesdobra.Text = 0

    End Sub

    ''' <summary>
    ''' Splits the current order line in two. The record at mPointer1 keeps its quantity less the
    ''' split amount. A new record gets the split amount and copies the client, order, product and
    ''' pricing fields from the screen and from the original record.
    ''' </summary>
    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click

        ' The split amount must lie strictly between 0 and the line quantity. For example, with
        ' 1000 ordered, amounts from 1 to 999 pass, and 0 or 1000 are refused.
        If Not (CDbl(sDesdobra.Text) > 0 And CDbl(sDesdobra.Text) < CDbl(sQuant.Text)) Then
            MsgBox("Quatidade do desdobra inválida=" & CDbl(sDesdobra.Text), MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If

        Dim mNewtot As Object
        ' Both texts are converted to numbers for the subtraction. For example, 1000 less 300
        ' leaves 700 on the original line.
        mNewtot = sQuant.Text - sDesdobra.Text

        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "RW")
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "RW")
        Else
            XUSE(fPCFPSO, "RW")
        End If

        sx_Go(mPointer1)

        Dim mEmb As Object, mDesc As Object, mUn As Object, mKm As Object, mEncCli As Object, mCliStat As Object

        ' Values not shown on screen are read from the original record before appending, because
        ' after sx_AppendBlank the new blank record is the current one.
        mEmb = sx_GetString("P_EMBALA")
        mDesc = sx_GetString("P_DESC")
        mUn = sx_GetString("P_UN")
        mKm = sx_GetString("P_KM")
        mEncCli = sx_GetString("P_ENCCLI")
        mCliStat = sx_GetString("P_CLISTAT")
        mLocalX = sx_GetString("P_LOCAL")
        mUnit = sx_GetDouble("P_UNIT")
        mTaxaIva = sx_GetDouble("P_IVA")
        mDesct1 = sx_GetDouble("P_DESCT1")
        mDesct2 = sx_GetDouble("P_DESCT2")
        mDesct3 = sx_GetDouble("P_DESCT3")
        mDesct4 = sx_GetDouble("P_DESCT4")

        sx_Rlock(sx_RecNo())

        'Guarda registo actual com nova quantidade

        sx_PutDouble("P_QTY_PED", mNewtot)

        'Adiciona novo registo

        sx_AppendBlank()

        ' Status "A" is not "x", so btnGera_Click does not pick up the new line until it is
        ' marked.
        sx_PutString("P_PED_STA", "A")
        sx_PutString("P_CLIENT", sClient.Text)
        sx_PutString("P_CLINAME", sClientNm.Text)
        sx_PutString("P_ENCNUM", sEncnum.Text)
        sx_PutString("P_ENCLIN", sEncLin.Text)
        sx_PutDateString("P_ENC_DT", sEncDt.Text)
        sx_PutString("P_PRODUCT", sProd.Text)
        sx_PutString("P_BARRAS", sBarras.Text)
        sx_PutString("P_DESC", mDesc)
        sx_PutString("P_EMBALA", mEmb)
        sx_PutDouble("P_QTY_PED", sDesdobra.Text)
        sx_PutString("P_VEND", sVend.Text)
        sx_PutDouble("P_UNIT", mUnit)
        sx_PutString("P_UN", mUn)
        sx_PutString("P_KM", mKm)
        sx_PutString("P_LOCAL", mLocalX)
        sx_PutDouble("P_IVA", mTaxaIva)
        sx_PutDouble("P_DESCT1", mDesct1)
        sx_PutDouble("P_DESCT2", mDesct2)
        sx_PutDouble("P_DESCT3", mDesct3)
        sx_PutDouble("P_DESCT4", mDesct4)
        sx_PutString("P_ENCCLI", mEncCli)
        sx_PutString("P_CLISTAT", mCliStat)
        If sBobCli.Checked = True Then
            sx_PutString("P_BOBCLI", "C")
        Else
            sx_PutString("P_BOBCLI", Space(1))
        End If

        sx_Close()

        btnDesdobra.Visible = True
        btnSalva.Visible = False
        btnDesiste.Visible = False

        Label1.Visible = False
        sDesdobra.Visible = False

        Call xLoad_Data()

    End Sub

    ''' <summary>
    ''' Cancels the split without writing anything and restores the buttons.
    ''' </summary>
    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        btnDesdobra.Visible = True
        btnSalva.Visible = False
        btnDesiste.Visible = False

        Label1.Visible = False
        sDesdobra.Visible = False

    End Sub

    ''' <summary>
    ''' Arms product-code copying for the next Grid2 double click.
    ''' </summary>
    Private Sub miMemoriza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMemoriza.Click
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid2.Refresh()
        Grid2.Focus()

        mGridActive = True
        mSubFunction = "Memoriza"
    End Sub

    ''' <summary>
    ''' Rebuilds the grid, the stock list and the details. In the stock modes, xLimpaVirtuais runs
    ''' first.
    ''' </summary>
    Private Sub miLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLimpa.Click

        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            Call xLimpaVirtuais()
        End If

        Call xLoad_Data()

        If mSubFunction1 = "Bob" Or mSubFunction1 = "Pec" Then
            Call xShowBobines()
        End If

        Call xShowRecord()

    End Sub


    ''' <summary>
    ''' Writes the editable detail fields back to the record at mPointer1 and reloads the grid.
    ''' Unlike Grid3_DoubleClick, it checks no stock and leaves the bobine table unchanged.
    ''' </summary>
    Function xSaveData()

        If mSubFunction1 = "Bob" Then
            XUSE(fPCFPSB, "RW")
        ElseIf mSubFunction1 = "Pec" Then
            XUSE(fPCFPSP, "RW")
        Else
            XUSE(fPCFPSO, "RW")
        End If

        sx_Go(mPointer1)
        sx_Rlock(sx_RecNo())
        sx_PutDouble("P_QTY_PED", sQuant.Text)
        sx_PutString("P_BOB_SUGE", sBob1.Text)
        sx_PutString("P_LOC_SUGE", sLoc1.Text)
        sx_PutString("P_NOTAS1", sObs1.Text)
        sx_PutString("P_OF", sOF.Text)
        If sBobCli.Checked = True Then
            sx_PutString("P_BOBCLI", "C")
        Else
            sx_PutString("P_BOBCLI", Space(1))
        End If
        sx_Close()

        Call xLoad_Data()


    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Call xSaveData()

    End Sub

    ''' <summary>
    ''' Any edit to an editable detail field shows btnSave. xShowRecord hides it again after it
    ''' loads a record.
    ''' </summary>
    Private Sub sQuant_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sQuant.Change
        btnSave.Visible = True
    End Sub

    Private Sub sBob1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBob1.Change
        btnSave.Visible = True
    End Sub

    Private Sub sBobCli_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sBobCli.CheckedChanged
        btnSave.Visible = True
    End Sub

    Private Sub sLoc1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sLoc1.Change
        btnSave.Visible = True
    End Sub

    Private Sub sObs1_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sObs1.Change
        btnSave.Visible = True
    End Sub

    Private Sub sOF_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles sOF.Change
        btnSave.Visible = True
    End Sub

End Class
