' Builds a quotation list report from a selection form. On load, two combo boxes are filled with
' client and salesperson codes, and each can be switched between a narrow code list and a wide
' name list; the name picked in wide mode is turned back into a code before it is used. On print,
' a filter is built from the chosen codes, and xCriaTempFile creates an empty indexed temporary
' table. xExtraiDados then copies the matching quotations into it, keeping only those inside the
' date range and with a ticked status. The report globals are set and the CRPrint dialog is shown;
' w_file, mPrtFilter and lCancel are shared along that path.
Imports Apollo.ApolloAPI

Public Class PCFMAP_K32_Orçamentos

     'Condição para a mudança de zoom
    Dim mWid1 As Integer = 104
    ''' <summary>
    ''' Together with mWid1 above, these widths are the only record of each combo's mode: mWid1
    ''' means code mode and mWid2 means name mode, and the click and focus handlers test the width
    ''' to decide what to do.
    ''' </summary>
    Dim mWid2 As Integer = 312
    ''' <summary>
    ''' Vertical positions of the client toggle control (mTop1) and the vendor toggle control
    ''' (mTop2).
    ''' </summary>
    Dim mTop1 As Integer = 80
    Dim mTop2 As Integer = 104
    ''' <summary>
    ''' Horizontal position of a toggle control in code mode (mLef) and in the wider name mode
    ''' (mRig).
    ''' </summary>
    Dim mLef As Integer = 208
    Dim mRig As Integer = 412

    ''' <summary>
    ''' Temporary table path without extension; xCriaTempFile adds .DBF and .CDX to it, and
    ''' xExtraiDados opens it.
    ''' </summary>
    Dim w_file As String
    ''' <summary>
    ''' Set by the Cancel button and polled inside the extraction loop, which yields through
    ''' DoEvents so that the click can be handled.
    ''' </summary>
    Dim lCancel As Boolean = False

    ''' <summary>
    ''' Starts both combos in code mode, sets the date range from the first of the current month to
    ''' today, and ticks every status.
    ''' </summary>
    Private Sub PCFMAP_K32_Orçamentos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_prompts(mLang)

        'Carrega combos de Clientes e Vendedores
        sCliCode.Items.Clear()
        xuse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        'Carrega o lVend como vendedores
        sVendCode.Items.Clear()
        xuse(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1
        ' Built as text, so month 3 of year Y gives "1 /3/Y"; how it is read into a date depends
        ' on the date picker's culture.
        sDateFrom.Text = "1 /" & Month(Today()) & "/" & Year(Today())
        sDateTo.Text = Today

        SitA.Checked = True
        SitB.Checked = True
        SitC.Checked = True
        SitD.Checked = True
        SitX.Checked = True

    End Sub
    ''' <summary>
    ''' Reloads both combos in code mode, builds the client/vendor filter, extracts the data into
    ''' the temporary table, then prints from that table.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor

        'Carrega combos de Clientes e Vendedores
        sCliCode.Items.Clear()
        xuse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sCliCode.Items.Add(sx_GetString("C_CLIENT"))
            sx_Skip(1)
        Loop
        sx_Close()

        'Carrega o lVend como vendedores
        sVendCode.Items.Clear()
        xuse(fPCFVEN, "SHARE")
        sx_SetOrder(sx_TagArea("PCFVEN1"))
        sx_GoTop()
        Do While sx_Eof() = 0
            sVendCode.Items.Add(sx_GetString("A_CODE"))
            sx_Skip(1)
        Loop
        sx_Close()

        sCliCode.Width = mWid1
        sVendCode.Width = mWid1

        mPrtFilter = ""
        mRepName = "Lista de Orçamentos"

        ' Conditions are joined with " .and. " only when both are present, for example "K_CLIENT =
        ' 'X' .and. K_VEND = 'Y'". The codes are cut to 8 and 4 characters, the widths of CLIENTE
        ' and VEND.
        If sCliCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter &= " .and. "
            End If
            mPrtFilter &= "K_CLIENT = '" & Mid(sCliCode.Text, 1, 8) & "'"
        End If

        If sVendCode.Text <> "" Then
            If mPrtFilter <> "" Then
                mPrtFilter &= " .and. "
            End If
            mPrtFilter &= "K_VEND = '" & Mid(sVendCode.Text, 1, 4) & "'"
        End If

        w_file = mTempFolder & "T0000K32"
        xCriaTempFile(w_file)	 'Cria a área temporária

        xExtraiDados()		 'Extrai dados para a área temporária

        ' xExtraiDados sets no flag of its own, so this catches only a Cancel click that was
        ' handled during extraction.
        If lCancel Then Exit Sub

        ' These globals are read by CRPrint. The print filter is cleared because the temporary
        ' table already holds only the selected rows.
        mSelectedSort = ""	'Não altera a ordem dos registos.
        mReport = mPath8 & "CR_PCFK32.rpt"
        mSubRep = ""		'Sub report associado
        mPrtFilter = ""		'Filtro de impressão
        mChangeSeq = True	'Muda para o CRPrint obter mais informação

        Cursor = Cursors.Default
        If Not System.IO.File.Exists(mReport) Then

            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub

        End If

        ' The report dialog runs modally and is disposed once it closes, and then this form is
        ' disposed too.
        Dim RepFrom As New CRPrint
        Dim RepOBJ As CRPrint

        RepOBJ = RepFrom
        RepFrom.ShowDialog()
        RepFrom.Dispose()

        Me.Dispose()

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The flag is set before the form is disposed so that a running extraction loop sees it on
        ' its next DoEvents pass.
        lCancel = True
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Turns the client name picked in wide mode back into a code. It moves the toggle back,
    ''' narrows the combo, seeks the name on the NORVALIA2 order and puts the found C_CLIENT into
    ''' the combo text.
    ''' </summary>
    Function xPosCli()

        'Posiciona o controlo
        CliControl.Location = New Point(mLef, mTop1)
        sCliCode.Width = mWid1

        'VAI BUSCAR O NOME DO CLIENTE PARA PROCURAR O CÓDIGO
        Dim lCliName As String = sCliCode.Text

        'CARREGADO O NOME VAI LOCALIZAR O CÓDIGO
        xuse(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA2"))
        ' The name is padded or cut to exactly 35 characters before the seek on NORVALIA2.
        sx_Seek(Mid(lCliName & Space(35), 1, 35))
        ' Reads the code from whatever record the seek left current.
        mCliCode = sx_GetString("C_CLIENT")
        sx_Close()
        sCliCode.Text = mCliCode
        sCliCode.Refresh()
    End Function
    ''' <summary>
    ''' Turns the salesperson name back into a code. Unlike the client lookup, it uses a locate
    ''' expression on A_NAME instead of an index seek.
    ''' </summary>
    Function xPosVend()

        'Posiciona o controlo
        VendControl.Location = New Point(mLef, mTop2)

        Dim lVendName As String = Trim(sVendCode.Text)

        Dim lVendCode

        xuse(fPCFVEN, "SHARE")
        ' A name that contains an apostrophe, such as A'B, is wrapped in double quotes, giving
        ' A_NAME = "A'B", so the expression stays well formed.
        Dim lQ As String = IIf(InStr(lVendName, "'") > 0, """", "'")
        If sx_Locate("A_NAME = " & lQ & lVendName & lQ, 0, 0) Then
            lVendCode = sx_GetString("A_CODE")
        Else
            ' When no name matches, the combo text is cleared, so no vendor condition is added to
            ' the filter.
            lVendCode = ""
        End If
        sx_Close()

        sVendCode.Width = mWid1
        sVendCode.Text = lVendCode
        sVendCode.Refresh()

    End Function
    ''' <summary>
    ''' Deletes any earlier DBF and CDX, defines the output fields, then reopens the table
    ''' exclusively to build its index tag.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)	'Criação ficheiro temporário
        Dim w_cdx As String

        'Apaga a área de trabalho
        System.IO.File.Delete(w_file & ".DBF")
        w_cdx = w_file & ".CDX"
        System.IO.File.Delete(w_cdx)

        Dim w_sdefox As Integer = 14			  'SET DEFAULT FOX
        Dim ret_val = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, w_sdefox)

        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("PEDIDO", "D", 8, 0)
        sx_CreateField("ML_DATE", "D", 8, 0)        'Ultima vez que foi enviado a mail
        sx_CreateField("ML_HOUR", "C", 8, 0)
        sx_CreateField("ML_OPER", "C", 4, 0)
        sx_CreateField("ML_ADDR", "C", 40, 0)

        sx_CreateExec()
        sx_Close()	   'Fecha ficheiro para escrita

        'Abre o ficheiro com índices
        ret_val = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' DTOS turns a date into a yyyymmdd string, so rows are ordered by client and then by
        ' ascending quotation date.
        ret_val = sx_IndexTag(w_cdx, "TmpCdx1", "CLIENTE+DTOS(DATA)", 0, 0, "")
        sx_Close()

    End Function
    ''' <summary>
    ''' Opens the quotation table shared and narrows it with mPrtFilter. For each record it checks
    ''' the date and status, and it appends the rows that pass to the temporary table.
    ''' </summary>
    Function xExtraiDados()		'Extracção dos dados para a área temporária

        Dim ret_val
        ret_val = xuse(fPCFORC, "SHARE")	'Abre em SHARE (outro é "EXCL")
        sx_Query(mPrtFilter)
        ' The count after the query sets the progress scale in steps of 50: 1000 records give a
        ' maximum of 20, and the bar moves on every 50th record.
        Dim mTotal = sx_RecCount()
        Dim tmp_area = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Select(ret_val)
        sx_GoTop()

        Dim c As Integer = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = mTotal / 50

        Do While sx_Eof() = 0
            ' Lets pending UI events, including a Cancel click, run between records.
            Application.DoEvents()
            If lCancel Then
                sx_CloseAll()
                MsgBox("Operação interrompida pelo Operador", MsgBoxStyle.Exclamation)
                Exit Function               'Sair do ciclo While e da função
            End If

            c += 1

            If c Mod 50 = 0 Then
                UltraProgressBar1.Value = c / 50
                UltraProgressBar1.Refresh()
            End If

            Dim mCli As String = sx_GetString("K_CLIENT")
            mCliName = sx_GetString("K_NAME")
            mNumber = sx_GetString("K_ORCAM")
            mStatus = sx_GetString("K_STATUS")
            mVend = sx_GetString("K_VEND")
            mLiq = sx_GetDouble("K_TOTLIQ")
            Dim mIva = sx_GetDouble("K_IVA")
            ' The net value is the total less VAT, so K_TOTLIQ 123.00 and K_IVA 23.00 store LIQ
            ' 100.00 and IVA 23.00.
            Dim mIliq = mLiq - mIva

            Dim mOrcDt
            ' A blank date, with a space as its first character, becomes 1/1/1900, which fails the
            ' date check unless the From date is that early.
            If Mid(sx_GetString("K_ORC_DT"), 1, 1) = Space(1) Then
                mOrcDt = #1/1/1900#
            Else
                mOrcDt = xx_GetDateString("K_ORC_DT")
            End If

            Dim mPede_Dt
            If Mid(sx_GetString("K_PEDE_DT"), 1, 1) = Space(1) Then
                mPede_Dt = #1/1/1900#	    'Aqui atribui-se uma data que possa ser identificada como inválida
            Else
                mPede_Dt = xx_GetDateString("K_PEDE_DT")
            End If

            Dim mMl_Date
            If Mid(sx_GetString("K_ML_DATE"), 1, 1) = Space(1) Then
                mMl_Date = #1/1/1900#	    'Aqui atribui-se uma data que possa ser identificada como inválida
            Else
                mMl_Date = xx_GetDateString("K_ML_DATE")
            End If

            Dim mMl_Hour = sx_GetString("K_ML_HOUR")
            Dim mMl_Oper = sx_GetString("K_ML_OPER")
            Dim mMl_Addr = sx_GetString("K_ML_MAIL")

            '******************** Verifica desvios *****************************
            Dim passou As String = "s"
            'Confirma se o Orçamento está dentro do intervalo de data

            If mOrcDt < sDateFrom.Value Or mOrcDt > sDateTo.Value Then
                passou = "n"
            End If

            If mStatus = "A" And SitA.Checked = False Then
                passou = "n"
            End If
            If mStatus = "B" And SitB.Checked = False Then
                passou = "n"
            End If
            If mStatus = "C" And SitC.Checked = False Then
                passou = "n"
            End If
            If mStatus = "D" And SitD.Checked = False Then
                passou = "n"
            End If
            If mStatus = "X" And SitX.Checked = False Then
                passou = "n"
            End If
            '******************** Fim de Verifica desvios *****************************
            If passou = "s" Then
                'Grava na área temporária
                sx_Select(tmp_area)
                sx_AppendBlank()
                sx_PutString("CLIENTE", mCli)
                sx_PutString("NOME", mCliName)
                sx_PutString("NUMERO", mNumber)
                sx_PutDateString("DATA", mOrcDt)
                Dim PMes
                ' Takes text positions from the date, so it assumes the dd/mm/yyyy form:
                ' "dd/mm/yyyy" becomes "yyyy/mm", which fits the 7-character MES field.
                PMes = Mid(mOrcDt, 7, 4) & "/" & Mid(mOrcDt, 4, 2)
                sx_PutString("MES", PMes)
                sx_PutString("SIT", mStatus)
                sx_PutString("VEND", mVend)
                sx_PutDouble("LIQ", mIliq)
                sx_PutDouble("IVA", mIva)
                sx_PutDateString("PEDIDO", mPede_Dt)
                sx_PutDateString("ML_DATE", mMl_Date)
                sx_PutString("ML_HOUR", mMl_Hour)
                sx_PutString("ML_OPER", mMl_Oper)
                sx_PutString("ML_ADDR", mMl_Addr)

            End If

            ' Switches back to the quotation area before skipping; without this the skip would
            ' move through the temporary table.
            sx_Select(ret_val)			'Volta à área do pedidos original
            sx_Skip(1)
        Loop

        ' Closes both areas, including the temporary table, so that CRPrint can open it.
        sx_CloseAll()
        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
    End Function
    ''' <summary>
    ''' Switches the vendor combo between modes. Going wide moves the toggle right and lists names
    ''' without setting a tag; going narrow converts the name to a code and lists codes in PCFVEN1
    ''' order.
    ''' </summary>
    Private Sub VendControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendControl.Click
        If sVendCode.Width = mWid1 Then
            VendControl.Location = New Point(mRig, mTop2)
            sVendCode.Width = mWid2
        Else
            xPosVend()
        End If

        sVendCode.Items.Clear()
        xuse(fPCFVEN, "SHARE")
        If sVendCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("PCFVEN1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_CODE"))
                sx_Skip(1)
            Loop
        Else
            sx_GoTop()
            Do While sx_Eof() = 0
                sVendCode.Items.Add(sx_GetString("A_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    Private Sub CliControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliControl.Click
        ' The same toggle as for the vendor: wide mode lists names in NORVALIA2 order, and narrow
        ' mode turns the name back into a code.
        If sCliCode.Width = mWid1 Then
            sCliCode.Width = mWid2
            CliControl.Location = New Point(mRig, mTop1)
        Else
            xPosCli()
            ' By the time this focus move fires sVendCode_Enter, the client combo is already back
            ' to mWid1, so no second conversion runs.
            sVendCode.Focus()
        End If

        'Carrega combos de Clientes e Vendedores
        sCliCode.Items.Clear()
        xuse(fNORVALIA, "SHARE")

        If sCliCode.Width = mWid1 Then
            sx_SetOrder(sx_TagArea("NORVALIA1"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_CLIENT"))
                sx_Skip(1)
            Loop
        Else
            sx_SetOrder(sx_TagArea("NORVALIA2"))
            sx_GoTop()
            Do While sx_Eof() = 0
                sCliCode.Items.Add(sx_GetString("C_NAME"))
                sx_Skip(1)
            Loop
        End If
        sx_Close()

    End Sub

    ''' <summary>
    ''' Leaving a wide client combo for the vendor combo or the print button converts the name to a
    ''' code, so the filter gets a code.
    ''' </summary>
    Private Sub sVendCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sVendCode.Enter, btnPrint.Enter
        If sCliCode.Width = mWid2 Then
            xPosCli()
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the vendor combo when the print button gets focus.
    ''' </summary>
    Private Sub btnPrint_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.GotFocus
        If sVendCode.Width = mWid2 Then
            xPosVend()
        End If

    End Sub

    Private Sub PCFMAP_K32_Orçamentos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form without printing.
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Sets captions for "p", "e" and "s"; any other value leaves the designer text unchanged.
    ''' </summary>
    Function set_prompts(ByVal mLang As String)
        If mLang = "p" Then
            'Print
            Me.Text = "Lasernet 2000 - Critério de Selecção"
            'Form name
            UltraLabel1.Text = "Orçamentos"
            btnPrint.Text = "Imprime"
            btnCancel.Text = "Desiste"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        ElseIf mLang = "e" Then
            'Print
            Me.Text = "Lasernet 2000 - Selection Criteria"
            'Form name
            UltraLabel1.Text = "Quotations"
            btnPrint.Text = "Print"
            btnCancel.Text = "Cancel"
            lCli.Text = "Client"
            lVend.Text = "Salesperson"
        ElseIf mLang = "s" Then
            'Print
            Me.Text = "Lasernet 2000 - Criterio de Seleccion"
            'Form name
            UltraLabel1.Text = "Ofertas"
            btnPrint.Text = "Imprimir"
            btnCancel.Text = "Cancelar"
            lCli.Text = "Cliente"
            lVend.Text = "Vendedor"
        End If

    End Function

End Class
