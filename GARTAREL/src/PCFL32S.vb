Imports Apollo.ApolloAPI
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Printing

Public Class PCFL32S
    ''' <summary>
    ''' mWid1 is the narrow width used while a combo lists codes and mWid2 the wide width used while
    ''' it lists names; the click and focus handlers compare a combo's current Width against these
    ''' values to tell which mode it is in.
    ''' </summary>
    Dim mWid1 As Integer = 104
    Dim mWid2 As Integer = 312
    ''' <summary>
    ''' mTop1 and mTop2 are the vertical positions of the client and salesperson toggle buttons, and
    ''' mLef and mRig are the horizontal positions each button takes in code mode and name mode.
    ''' </summary>
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412
    ''' <summary>
    ''' Base path of the work table, without extension; btnPrint_Click sets it and both
    ''' xCriaTempFile and xExtraiDados use it.
    ''' </summary>
    Dim w_file As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Both combos start in code mode, filled from tags NORVALIA1 and PCFVEN1.
    ''' </summary>
    Private Sub PCFL32S_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(mLang)

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()
        ' Resetting both widths to mWid1 puts the combos in code mode, which is what the toggle
        ' handlers expect on their first click.
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
    End Sub
    ''' <summary>
    ''' Builds the selection filter, fills a fresh work table with one summarised row per matching
    ''' order, then opens the CRPrint dialog and closes this form when it returns; xCriaTempFile
    ''' must run before xExtraiDados, which opens that table by its TmpCdx1 tag.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        '--------------------------------
        Me.Cursor = Cursors.WaitCursor
        '--------------------------------

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        End While
        sx_Close()

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        End While
        sx_Close()
        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        ' mFunction picks the base status filter; an unrecognised value only shows a message box.
        If mFunction = "Pendentes" Then
            mPrtFilter = "E_STATUS = 'A'"
            mRepName = "Encomendas com Itens Pendentes"
        ElseIf mFunction = "Todas" Then
            mPrtFilter = ""
            mRepName = "Encomendas de Clientes (Todas)"
        ElseIf mFunction = "Atrazadas" Then
            mPrtFilter = "E_STATUS = 'A' .and. E_PREVISTA < DATE()"
            mRepName = "Encomendas com Itens Atrazados"
        ElseIf mFunction = "Completas" Then
            mPrtFilter = "E_STATUS = 'C'"
            mRepName = "Encomendas Entregues na Totalidade"
        Else
            MsgBox("mFunction inválido " & mFunction)
        End If

        ' Client and salesperson constraints are appended with " .and. ", e.g. Pendentes with
        ' client C001 and salesperson V1 gives E_STATUS = 'A' .and. E_CLIENT = 'C001' .and. E_VEND
        ' = 'V1'; codes are cut to 8 and 4 characters and single quotes are removed so the literal
        ' cannot be closed early.
        If sCliCode.Text <> "" Then
            ' The joiner is added only when a clause already exists, so Todas with only a client
            ' gives a bare E_CLIENT clause.
            If mPrtFilter <> "" Then mPrtFilter = mPrtFilter & " .and. "
            mPrtFilter = mPrtFilter & "E_CLIENT = '" & Replace(VB.Mid(sCliCode.Text, 1, 8), "'", "") & "'"
        End If
        If sVendCode.Text <> "" Then
            If mPrtFilter <> "" Then mPrtFilter = mPrtFilter & " .and. "
            mPrtFilter = mPrtFilter & "E_VEND = '" & Replace(VB.Mid(sVendCode.Text, 1, 4), "'", "") & "'"
        End If

        ' xCriaTempFile adds the .DBF and .CDX extensions to this base name.
        w_file = mTempFolder + "T0000L32"
        xCriaTempFile(w_file)
        xExtraiDados()

        ' mPrtFilter has already been consumed by sx_Query inside xExtraiDados, so it is emptied
        ' here along with the other report settings before the report form is opened.
        mSelectedSort = ""
        mReport = mPath8 & "CR_PCFL32.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True

        '----------------------------------
        Me.Cursor = Cursors.Default
        '----------------------------------

        If Not File.Exists(mReport) Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim CrForm As New CRPrint()
        Dim frmPrint As New CRPrint
        frmPrint.ShowDialog()
        frmPrint.Dispose()
        CrForm.Dispose()
        ' Closes this selection form once the report dialog has been dismissed.
        Dispose()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Turns a client name typed or picked in name mode back into its code: it returns the toggle
    ''' button to its code-mode position, seeks the name on NORVALIA2, and writes C_CLIENT of the
    ''' record found into both mCliCode and the combo.
    ''' </summary>
    Function xPosCli()
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1

        Dim mSearch As String = sCliCode.Text
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The search text is padded or cut to exactly 35 characters before seeking on NORVALIA2.
        sx_Seek(VB.Mid(mSearch & Space(35), 1, 35))

        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Turns a salesperson name back into its code by an exact sx_Locate on A_NAME; when no record
    ''' matches, the combo is set to an empty string.
    ''' </summary>
    Function xPosVend()
        VendControl.Location = New Point(mLef, mTop2)
        Dim mDummyA
        ' The text is trimmed here, whereas xPosCli pads its search to a fixed width.
        Dim mSearch As String = Trim(sVendCode.Text)

        XUSE(fPCFVEN, "SHARE")
        ' Each single quote becomes '+CHR(39)+' so the expression stays valid, e.g. A'B gives
        ' A_NAME = 'A'+CHR(39)+'B'.
        If sx_Locate("A_NAME = '" & Replace(mSearch, "'", "'+CHR(39)+'") & "'", 0, 0) <> 0 Then
            mDummyA = sx_GetString("A_CODE")
        Else
            mDummyA = ""
        End If
        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = mDummyA
        sVendCode.Refresh()
    End Function
    ''' <summary>
    ''' Deletes any previous work table and index, creates the table with the fields filled by
    ''' xExtraiDados, then reopens it exclusively to build tag TmpCdx1 on CLIENTE+DTOS(DATA), which
    ''' orders rows by client and then chronologically because DTOS yields year, month, day digits.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        File.Delete(w_file & ".DBF")
        Dim w_file1 = w_file & ".CDX"
        File.Delete(w_file1)

        Dim w_scheme, w_mode, w_int1 As Integer
        w_scheme = SDEFOX : w_int1 = 9
        w_mode = sx_CreateNew(w_file & ".DBF", "Tmp", w_scheme, w_int1)

        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)

        sx_CreateField("NUMERO", "C", 8, 0)

        sx_CreateField("DATA", "D", 8, 0)
        ' MES stores the text built in xExtraiDados: a four-digit year, a slash and an unpadded
        ' month, at most 7 characters.
        sx_CreateField("MES", "C", 7, 0)

        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)

        ' VALOR holds the value of the full ordered quantities, and ACTUAL holds the value of the
        ' quantities still undelivered.
        sx_CreateField("VALOR", "N", 12, 2)
        sx_CreateField("ACTUAL", "N", 12, 2)

        sx_CreateExec()
        sx_Close()

        w_mode = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        w_mode = sx_IndexTag(w_file1, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")

        sx_Close()
    End Function

    ''' <summary>
    ''' Runs the filtered scan of order headers on PCFECL1; for each header it sums that order's
    ''' items from the PCFICL5 area and appends one row to the work table, switching work areas with
    ''' sx_Select.
    ''' </summary>
    Function xExtraiDados()
        Dim mRec As Object
        mRec = XUSE(fPCFECL, "SHARE")

        sx_SetOrder(sx_TagArea("PCFECL1"))
        Dim mDummyN = sx_Query(mPrtFilter)
        ' The record count after the query sets the scale of the progress bar.
        Dim mTotRecs = sx_RecCount()

        Dim wnum1 = XUSE(fPCFICL, "SHARE")
        sx_SetOrder(sx_TagArea("PCFICL5"))

        Dim mArea As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(mRec)
        sx_GoTop()
        Dim mCounter = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        ' The bar advances once per 50 records, e.g. 1000 headers give Maximum 20 and values 1
        ' through 20.
        UltraProgressBar1.Maximum = mTotRecs / 50
        '--------------------------------------
        While sx_Eof() = 0
            '--------------------------------------
            mCounter += 1
            If mCounter Mod 50 = 0 Then
                UltraProgressBar1.Value = mCounter / 50
                UltraProgressBar1.Refresh()
            End If
            Dim mCliente = sx_GetString("E_CLIENT")
            mCliName = sx_GetString("E_NAME")

            mNumber = sx_GetString("E_NUMBER")

            Dim mData As Date
            ' A date field whose first character is a space is treated as empty and replaced by
            ' xNodate.
            If VB.Mid(sx_GetString("E_DATE"), 1, 1) = Space(1) Then
                mData = xNodate
            Else
                mData = xx_GetDateString("E_DATE")
            End If
            mStatus = sx_GetString("E_STATUS")
            mVend = sx_GetString("E_VEND")

            Dim mTotal As Double = 0
            Dim mActual As Double = 0
            ' After the seek, the loop reads consecutive item records while I_NUMBER equals the
            ' order number, so it relies on PCFICL5 keeping each order's items together.
            sx_Select(wnum1)
            sx_Seek(mNumber)
            While sx_GetString("I_NUMBER") = mNumber And sx_Eof() = 0
                mQuant = sx_GetDouble("I_QUANT")
                ' Remaining quantity is ordered minus delivered, floored at zero: ordered 10 and
                ' delivered 12 gives 0, not -2.
                Dim mRemain = sx_GetDouble("I_QUANT") - sx_GetDouble("I_ENTREGUE")
                If mRemain < 0 Then mRemain = 0

                mUnit = sx_GetDouble("I_UNIT")
                mDesct1 = sx_GetDouble("I_DESCT")
                mDesct2 = sx_GetDouble("I_DESCT2")
                mDesct3 = sx_GetDouble("I_DESCT3")
                mDesct4 = sx_GetDouble("I_DESCT4")
                Dim mTaxa = sx_GetString("I_IVA_TP")
                mTaxaIva = sx_GetDouble("I_IVA")
                mRound = sx_GetInteger("I_ROUND")

                mMoeda = sx_GetString("I_MOEDA")
                mCambio = sx_GetDouble("I_CAMBIO")
                ' xCalcItem runs twice, first for the full quantity and then for the remaining
                ' one, and each product uses mUnitAfterDiscount as that call leaves it, e.g.
                ' quantity 10, remaining 4 and unit 2.5 add 25 to VALOR and 10 to ACTUAL.
                xCalcItem(mQuant, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxa, mTaxaIva, mMoeda, mCambio)
                mTotal = mTotal + (mUnitAfterDiscount * mQuant)

                xCalcItem(mRemain, mUnit, mDesct1, mDesct2, mDesct3, mDesct4, mTaxa, mTaxaIva, mMoeda, mCambio)
                mActual = mActual + (mUnitAfterDiscount * mRemain)
                sx_Skip(1)
            End While

            ' The work table must be selected before appending, otherwise the puts would go to the
            ' item area.
            sx_Select(mArea)

            sx_AppendBlank()
            sx_PutString("CLIENTE", mCliente)
            sx_PutString("NOME", mCliName)

            sx_PutString("NUMERO", mNumber)

            sx_PutDateString("DATA", mData)
            Dim mMes = mData.Year & "/" & mData.Month
            sx_PutString("MES", mMes)
            sx_PutString("SIT", mStatus)
            sx_PutString("VEND", mVend)
            sx_PutDouble("VALOR", mTotal)
            sx_PutDouble("ACTUAL", mActual)

            ' The header area is reselected so that the skip advances the header cursor, not the
            ' work table.
            sx_Select(mRec)
            sx_Skip(1)
        End While

        ' Closes the header, item and work areas in a single call.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function

    ''' <summary>
    ''' The first click widens the combo into name mode; the next click resolves the chosen name to
    ''' a code with xPosVend, which narrows it again. The list is then refilled with codes or names
    ''' to suit the new width.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()
        XUSE(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            End While
        Else
            ' In name mode no tag is set, so names appear in whatever order the open table has.
            sx_GoTop()
            While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Same toggle as for the salesperson, using NORVALIA2 so that names are listed in name order;
    ''' after a name is resolved, focus moves on to the salesperson combo.
    ''' </summary>
    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            sVendCode.Focus()
        End If

        sCliCode.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            End While
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            End While
        End If
        sx_Close()
    End Sub

    ''' <summary>
    ''' Leaving the client combo while it is still in name mode converts the name to a code before
    ''' the salesperson is chosen.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sVendCode.Enter
        If sCliCode.Width = mWid2 Then xPosCli()
    End Sub

    ''' <summary>
    ''' Resolves a salesperson name still in name mode as focus reaches the print button, so that
    ''' btnPrint_Click filters on a code.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sVendCode.Width = mWid2 Then xPosVend()
    End Sub

    Private Sub PCFL32S_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the captions for language p, e or s; any other value keeps the captions set in the
    ''' designer.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        '----------------------------------------------------------------------
        If mLang = "p" Then
            Me.Text = "Dranovik 2000 - Critério de Selecção"
            UltraLabel1.Text = "Encomendas de Clientes"

            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"

        ElseIf mLang = "e" Then
            Me.Text = "Dranovik 2000 - Selection Criteria"
            UltraLabel1.Text = "Client Orders"

            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"

        ElseIf mLang = "s" Then
            Me.Text = "Dranovik 2000 - Criterio de Seleccion"
            UltraLabel1.Text = "Pedidos de Clientes"

            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"

        End If
    End Function
End Class
