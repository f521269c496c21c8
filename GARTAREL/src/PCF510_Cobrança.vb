' Runs the customer payment reconciliation form. The client's open invoices and credit notes
' (status B in PCFFCT) are listed in Grid2, and dragging one onto Grid1 marks it with F_RECONC "*"
' and stores the amount assigned in F_SUS. sControl holds the payment value minus the discount
' minus the reconciled total. After each change to the marks, both grids are rebuilt from the
' file, so the marks live in the data rather than in the form. When sControl is zero, btnFecha
' checks the fields the chosen payment type needs and calls xApplyRec, which writes the receipt,
' bank, history, letra and cash records and settles the invoices. Cancel and the clear-all menu
' remove the marks instead.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

Public Class PCF510_Cobrança
    ''' <summary>
    ''' In-memory rows for Grid2, rebuilt on each xLoadInvoices call; its Recno column carries the
    ''' PCFFCT record number that the drag handlers read back.
    ''' </summary>
    Dim DT1 As New DataTable("Invoices")
    ''' <summary>
    ''' PCFFCT record number of the row being dragged from Grid2; SelectionDrag and DragOver set it
    ''' and Grid1_DragDrop uses it.
    ''' </summary>
    Dim mRecNo As Double
    ''' <summary>
    ''' xApplyRec sets this after appending the receipt and returns to it later to fill R_REF; with
    ''' manual numbering it is also the record whose R_RECNUM is examined first on the next call.
    ''' </summary>
    Dim mRecRec As Double   'Last record created in Recibos
    ''' <summary>
    ''' Receipt number for the history records and the print call; eight spaces when
    ''' mReciboAutomatico is not "N", after which each settled invoice's F_RECNUM overwrites it.
    ''' </summary>
    Dim mRecibo As String = ""
    ''' <summary>
    ''' xLoadReconciliados recomputes sControl only once this is True, so the call made during Load
    ''' leaves sControl untouched.
    ''' </summary>
    Dim mFormLoaded As Boolean = False
    ''' <summary>
    ''' F_SUS of the row opened for modification, kept so btnOK can allow a new value up to sControl
    ''' plus this amount.
    ''' </summary>
    Dim mValorActual As Double

    ''' <summary>
    ''' Finds the client, loads the bank list, builds DT1's columns and configures Grid1, then fills
    ''' both grids. The order matters: xLoadInvoices adds rows to DT1 and so needs the columns
    ''' created first.
    ''' </summary>
    Private Sub PCF510_Cobrança_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Show Client data
        sCliCode.Text = mCliCode
        sCliName.Text = mCliName

        ' The client's NORVALIA record number goes into mPointerP2 for btnGeneric. If the client
        ' is not found, the handler shows an error and returns before any combo or grid is set up.
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)
        If sx_Found = True Then
            mPointerP2 = sx_RecNo()
            sx_Close()
        Else
            sx_Close()
            MsgBox("Erro")
            Exit Sub
        End If

        'Show defaults
        sTipoCob.CheckedIndex = 0
        sDate.Text = Today

        'Load Banks into combo
        XUSE(fPCFBAN, "SHARE")
        sBank.AllHeaderCaptions = "Cod;Banco"
        sBank.MaxVisible = sx_RecCount()
        sx_GoTop()
        Dim sIdx As Object = 0
        ' Each bank record becomes one combo row, with the code in column 0 and the name in column
        ' 1; sIdx follows the row that AddRow has just appended, so set_ItemText fills that row.
        While sx_Eof() = 0
            sBank.AddRow()
            sBank.set_ItemText(sIdx, 0, sx_GetString("B_CODE"))
            sBank.set_ItemText(sIdx, 1, sx_GetString("B_NAME"))
            sIdx += 1
            sx_Skip(1)
        End While
        sx_Close()

        'Create Invoices table
        Dim dt1col1 As DataColumn
        Dim dt1col2 As DataColumn
        Dim dt1col3 As DataColumn
        Dim dt1col4 As DataColumn
        Dim dt1col5 As DataColumn
        Dim dt1col6 As DataColumn
        Dim dt1col7 As DataColumn
        Dim dt1col8 As DataColumn

        ' These column names are the keys used by xLoadInvoices, the width settings below and the
        ' drag handlers; St holds the one-character F_RECONC mark.
        dt1col1 = New DataColumn("St", GetType(System.String))
        dt1col1.MaxLength = 1
        DT1.Columns.Add(dt1col1)
        dt1col2 = New DataColumn("Fatura", GetType(System.String))
        dt1col2.MaxLength = 8
        DT1.Columns.Add(dt1col2)
        dt1col3 = New DataColumn("Tp", GetType(System.String))
        dt1col3.MaxLength = 10
        DT1.Columns.Add(dt1col3)
        dt1col4 = New DataColumn("Deve", GetType(System.Double))
        DT1.Columns.Add(dt1col4)
        dt1col5 = New DataColumn("Falta", GetType(System.Double))
        DT1.Columns.Add(dt1col5)
        dt1col6 = New DataColumn("Reconc", GetType(System.Double))
        DT1.Columns.Add(dt1col6)
        dt1col7 = New DataColumn("Data", GetType(Date))
        DT1.Columns.Add(dt1col7)
        dt1col8 = New DataColumn("Recno", GetType(Integer))
        DT1.Columns.Add(dt1col8)

        Grid2.DisplayLayout.Bands(0).Columns("St").Width = 20
        Grid2.DisplayLayout.Bands(0).Columns("Fatura").Width = 80
        Grid2.DisplayLayout.Bands(0).Columns("Tp").Width = 30
        Grid2.DisplayLayout.Bands(0).Columns("Deve").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Falta").Width = 80
        Grid2.DisplayLayout.Bands(0).Columns("Reconc").Width = 70
        Grid2.DisplayLayout.Bands(0).Columns("Data").Width = 100


        ' Keeps only Grid1's first row; xLoadReconciliados does the same before re-adding the
        ' reconciled items.
        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False


        Grid2.Focus()
        Cursor = System.Windows.Forms.Cursors.Default

        ' Grid1 must accept drops for a drag from Grid2 to reach Grid1_DragDrop.
        Grid1.AllowDrop = True

        sDate.Text = Today
        ' The deposit or due date defaults to 30 days after today, and the transfer choice
        ' defaults to its first option.
        sDeposito.Text = DateAdd(DateInterval.Day, 30, Today)
        sTipoDeposito.CheckedIndex = 0

        ' Make "Modifica" invisible
        NicePanel4.Visible = False

        'Load Invoices
        xLoadInvoices()

        'Load Reconciliados
        xLoadReconciliados()


        ' Set last, so the xLoadReconciliados call above does not compute sControl.
        mFormLoaded = True

    End Sub

    ''' <summary>
    ''' Nothing is written until every check passes. The checks are: at least one marked row exists,
    ''' sControl is zero, the discount is not above the payment, and every field the payment type
    ''' needs is filled. Only then is xApplyRec called; any failed check shows a message and
    ''' returns.
    ''' </summary>
    Private Sub btnFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFecha.Click

        Dim mCount As Integer = 0
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" + Trim(mCliCode))
        ' PCFFCT5 is searched with "B" plus the trimmed client code, and the loop stops at the
        ' first record whose client or status differs, so only that client's status-B rows are
        ' counted.
        While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()
            If sx_GetString("F_RECONC") = "*" Then
                mCount += 1
            End If
            sx_Skip(1)
        End While
        sx_Close()

        'There must be something reconciliado
        If mCount = 0 Then
            MsgBox("Nada foi feito. Não pode fechar esta Reconciliação", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mResult As Object
        'Value of sControl must be zero
        If sControl.Text <> 0 Then
            ' The suggested payment is sValor plus sDesct minus the displayed sControl; for
            ' example, sValor 1000, sDesct 0 and 900 reconciled give sControl 100 and a suggestion
            ' of 900.
            mResult = CDbl(sValor.Text) + CDbl(sDesct.Text) - CDbl(sControl.Text)
            MsgBox("Valor de Controlo tem de ser zero. Valor do Pagamento deveria ser " & Format(mResult, "###,##0.00"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If


        ' IsNumeric guards the conversions, so a blank or non-numeric field skips this check
        ' rather than failing it.
        If IsNumeric(sDesct.Text) AndAlso IsNumeric(sValor.Text) AndAlso CDbl(sDesct.Text) > CDbl(sValor.Text) Then
            mMsg = "Valor do Desconto nao pode ser > que o Pagamento"
            MsgBox(mMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If

        'Verifica se preencheu todos os campos
        mMsg = ""
        If sTipoCob.CheckedIndex = 0 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Falta código de Banco" & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg += "Falta Nº de Cheque ou Nº de Pagamento" & vbCrLf
            End If
            If sValor.Text <= 0 Then
                mMsg += "Valor tem de ser maior que zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 1 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Falta código de Banco" & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg += "Falta Nº de Cheque ou Nº de Pagamento" & vbCrLf
            End If
            ' For a predated cheque the deposit date may not be before the receipt date, though
            ' equal dates pass; the check is skipped if either field is not a valid date.
            If IsDate(sDate.Text) AndAlso IsDate(sDeposito.Text) AndAlso CDate(sDate.Text) > CDate(sDeposito.Text) Then
                mMsg += "Data de Depósito tem de ser maior que data de recibo" & vbCrLf
            End If
            If sValor.Text <= 0 Then
                mMsg += "Valor tem de ser maior que zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 2 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Falta código de Banco" & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg += "Falta Nº de Letra ou Nº de Letra automático" & vbCrLf
            End If
            If sValor.Text <= 0 Then
                mMsg += "Valor tem de ser maior que zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 3 Then
            If Trim(sBank.EditText) = "" Then
                mMsg = "Falta código de Banco" & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg += "Falta Nº de Cobrança" & vbCrLf
            End If
            If sValor.Text <= 0 Then
                mMsg += "Valor tem de ser maior que zero" & vbCrLf
            End If

        ElseIf sTipoCob.CheckedIndex = 4 Then
            ' The credit type disables sBank in sTipoCob_ValueChanged, so a bank is required only
            ' while the combo is enabled.
            If sBank.Enabled AndAlso Trim(sBank.EditText) = "" Then
                mMsg = "Falta código de Banco" & vbCrLf
            End If
            If Trim(sCheque.Text) = "" Then
                mMsg += "Falta Nº da Nota de Crédito" & vbCrLf
            End If
            If sValor.Text <= 0 Then
                mMsg += "Valor tem de ser maior que zero" & vbCrLf
            End If
        End If


        If Not mMsg = "" Then
            MsgBox(mMsg, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'Write to Recibos and Contas a Receber !!!

        If sTipoCob.CheckedIndex = 0 Then
            ' Cheque and Cobrança both map to "R", so xApplyRec treats them alike, including the
            ' PCFCBA record of type D.
            xApplyRec("R")      'Cheque
        ElseIf sTipoCob.CheckedIndex = 1 Then
            xApplyRec("P")      'Cheque Predatado
        ElseIf sTipoCob.CheckedIndex = 2 Then
            xApplyRec("L")      'Letra
        ElseIf sTipoCob.CheckedIndex = 3 Then
            xApplyRec("R")      'Cobrança
        ElseIf sTipoCob.CheckedIndex = 4 Then
            xApplyRec("C")      'Credito
        End If

        ' The reload happens after xApplyRec, so rows closed to status C drop out of Grid2 and the
        ' cleared marks empty Grid1.
        xLoadReconciliados()
        xLoadInvoices()

        mMsg = "Aplicou Reconciliação" & vbCrLf & "Quer Imprimir o Recibo?"
        Dim mPointer As Object
        ' xPrintRec receives mRecibo as xApplyRec left it; the form is disposed whether or not the
        ' receipt is printed.
        If MsgBoxResult.Yes = MsgBox(mMsg, MsgBoxStyle.YesNo, "Dranovik 2000") Then
            xPrintRec(mRecibo, mPointer, 1, "Rec")
        End If

        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Clears the "*" mark and F_SUS on each status-B row of the client in one pass, commits, and
    ''' closes the form without writing a receipt.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" + Trim(mCliCode))
        While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()
            sx_PutString("F_RECONC", Space(1))
            sx_PutDouble("F_SUS", 0)
            sx_Skip(1)

        End While
        sx_Commit()
        sx_Close()
        Me.Dispose()


    End Sub
    ''' <summary>
    ''' mPointerP2 is saved and restored around the dialog, so the client record found in Load is
    ''' current again afterwards, whatever the dialog leaves in it.
    ''' </summary>
    Private Sub btnFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim mOldPointer As Object
        mOldPointer = mPointerP2

        Dim mForm As New NORVALIA_Ficha
        mForm.ShowDialog()

        mPointerP2 = mOldPointer

    End Sub

    Private Sub Grid2_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid2.InitializeLayout
        ' SingleAutoDrag lets a single selected row be dragged, which raises SelectionDrag.
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag

    End Sub

    Private Sub Grid2_SelectionDrag(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Grid2.SelectionDrag
        ' DoDragDrop returns only when the drag ends, so the mRecNo used by Grid1_DragDrop is the
        ' one Grid1_DragOver set meanwhile; the lines below read the same active row again.
        Grid2.DoDragDrop(Grid2.Selected.Cells, DragDropEffects.Copy)

        ' Track Invoice number
        Dim mCurrentRow As Object
        mCurrentRow = Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(mCurrentRow).Cells("Recno").Text)

    End Sub

    ''' <summary>
    ''' Needs a payment value and a positive sControl. Assigns as much of the open amount as
    ''' sControl allows and refuses a row that is already marked. For example, an invoice with
    ''' F_TOTLIQ 300 and F_RECVD 100 gets F_SUS 120 when sControl is 120, and F_SUS 200 when
    ''' sControl is 500.
    ''' </summary>
    Private Sub Grid1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragDrop

        'Do NOT process if not filled
        If sValor.Text = 0 Then
            MsgBox("Por favor entre primeiro o valor da Cobrança", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If sControl.Text <= 0 Then
            MsgBox("Total de Controlo já chegou a zero.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim mFatura As String
        Dim mType As String
        Dim mToBePaid As Object

        XUSE(fPCFFCT, "RW")
        sx_Go(mRecNo)
        mFatura = sx_GetString("F_NUMBER")
        mType = sx_GetString("F_TYPE")
        mToBePaid = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")
        If mToBePaid > sControl.Text Then
            mToBePaid = sControl.Text
        End If

        ' The stored mark, not the grid, decides whether the row is already transferred; the file
        ' is closed before the message so it is not left open.
        If sx_GetString("F_RECONC") = "*" Then
            sx_Close()
            MsgBox("Este documento já foi transferido", MsgBoxStyle.Information)
            Exit Sub
        End If
        sx_PutString("F_RECONC", "*")
        ' F_SUS holds the amount this receipt will apply; xApplyRec later adds it to F_RECVD.
        sx_PutDouble("F_SUS", mToBePaid)
        sx_Commit()
        sx_Close()

        'Reload Invoices and Reconciliados
        xLoadInvoices()
        xLoadReconciliados()
    End Sub
    Private Sub Grid1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Grid1.DragOver

        ' On every move over Grid1, the Recno of Grid2's active row is read into mRecNo for the
        ' coming drop.
        e.Effect = DragDropEffects.Copy
        ' Track Invoice number
        Dim mCurrentRow As Object
        mCurrentRow = Grid2.ActiveRow.Index
        mRecNo = CDbl(Grid2.Rows(mCurrentRow).Cells("Recno").Text)

    End Sub
    ''' <summary>
    ''' Relabels the entry fields for the payment type and shows the fields that type uses. Index 0
    ''' shows the deposit/transfer choice, 1 and 2 show the second date, 3 shows neither, and 4 also
    ''' disables the bank combo.
    ''' </summary>
    Private Sub sTipoCob_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sTipoCob.ValueChanged
        If sTipoCob.CheckedIndex = 0 Then
            Label2.Text = "Nº de Cheque"
            sBank.Enabled = True
            Label6.Text = "Data do Cheque"
            Label7.Text = "Valor do Cheque"
            Label8.Visible = False
            sDeposito.Visible = False
            sTipoDeposito.Visible = True
        ElseIf sTipoCob.CheckedIndex = 1 Then
            Label2.Text = "Nº de Cheque"
            sBank.Enabled = True
            Label6.Text = "Data Pagamento"
            Label7.Text = "Valor do Cheque"
            Label8.Text = "Depositar em"
            Label8.Visible = True
            sDeposito.Visible = True
            sTipoDeposito.Visible = False
        ElseIf sTipoCob.CheckedIndex = 2 Then
            Label2.Text = "Nº de Letra"
            sBank.Enabled = True
            Label6.Text = "Data da Letra"
            Label7.Text = "Valor da Letra"
            Label8.Text = "Vencimento em"
            Label8.Visible = True
            sDeposito.Visible = True
            sTipoDeposito.Visible = False
        ElseIf sTipoCob.CheckedIndex = 3 Then
            Label2.Text = "Nº da Cobrança"
            sBank.Enabled = True
            Label6.Text = "Data Pagamento"
            Label7.Text = "Valor Pago"
            Label8.Visible = False
            sDeposito.Visible = False
            sTipoDeposito.Visible = False
        ElseIf sTipoCob.CheckedIndex = 4 Then
            Label2.Text = "Nº do Crédito"
            sBank.Enabled = False
            Label6.Text = "Data do Recibo"
            Label7.Text = "Valor do Crédito"
            Label8.Visible = False
            sDeposito.Visible = False
            sTipoDeposito.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Loads available invoices to grid
    ''' </summary>
    Function xLoadInvoices() As Object

        Dim mTotal As Object = 0
        DT1.Clear()
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" + Trim(mCliCode))
        ' When the seek leaves the file at its end, DT1 is already cleared and the function
        ' returns before rebinding Grid2.
        If sx_Eof() = True Then
            sx_Close()
            MsgBox("Não existem Faturas por liquidar para este Cliente", MsgBoxStyle.Information)
            Exit Function
        End If

        While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()

            ' Only types F and C are listed; other status-B types are skipped over.
            If sx_GetString("F_TYPE") = "F" Or sx_GetString("F_TYPE") = "C" Then

                Dim myRow As DataRow
                myRow = DT1.NewRow()

                myRow("St") = sx_GetString("F_RECONC")
                myRow("Fatura") = sx_GetString("F_NUMBER")
                myRow("Tp") = sx_GetString("F_TYPE")
                myRow("Deve") = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD")
                myRow("Falta") = sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD") - sx_GetDouble("F_SUS")
                myRow("Reconc") = sx_GetDouble("F_SUS")
                myRow("Data") = xx_GetDateString("F_INV_DT")
                ' The record number lets the drag handlers go straight back to this PCFFCT record.
                myRow("Recno") = sx_RecNo()

                DT1.Rows.Add(myRow)

                mTotal += sx_GetDouble("F_TOTLIQ") - sx_GetDouble("F_RECVD") - sx_GetDouble("F_SUS")
            End If
            sx_Skip(1)

        End While
        sx_Close()


        'ultraGrid 
        Grid2.DataSource = DT1
        Grid2.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Blue

        'Set focus on Grid
        Grid2.Focus()
        ' The first row is made active and selected so a drag can start without clicking first; an
        ' empty table skips this.
        If Grid2.Rows.Count > 0 Then
            Grid2.ActiveRow = Grid2.Rows(0)
            Grid2.Rows(0).Selected = True
        End If


        'Show Total
        NicePanel3.FooterText = "Valor em Dívida " & Format(mTotal, "#,###,##0.00")
    End Function
    ''' <summary>
    ''' Loads reconciled documents to grid
    ''' </summary>
    Function xLoadReconciliados() As Object

        Dim mTotal As Object = 0
        Grid1.Rows.Count = 1
        XUSE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT5"))
        sx_Seek("B" + Trim(mCliCode))

        While sx_GetString("F_CLIENT") = mCliCode And sx_GetString("F_STATUS") = "B" And Not sx_Eof()

            If sx_GetString("F_RECONC") = "*" Then
                Dim mInvDesc As Object
                Dim mInvValue As Object
                If sx_GetString("F_TYPE") = "F" Then
                    mInvDesc = "Fatura"
                    mInvValue = sx_GetDouble("F_SUS")
                ElseIf sx_GetString("F_TYPE") = "C" Then
                    mInvDesc = "Crédito"
                    mInvValue = sx_GetDouble("F_SUS") * -1
                Else
                    mInvDesc = sx_GetString("F_TYPE")
                    mInvValue = sx_GetDouble("F_SUS")
                End If

                Dim mItem As String = ""
                ' Each item starts with a tab so the first cell stays empty. The record number
                ' must stay the last field, because xDecideWhatToDo reads it from Grid1's last
                ' column.
                mItem += ControlChars.Tab
                mItem += sx_GetString("F_NUMBER") + ControlChars.Tab
                mItem = mItem & mInvDesc & ControlChars.Tab
                mItem = mItem & mInvValue & ControlChars.Tab
                mItem &= sx_RecNo()
                Grid1.AddItem(mItem)

                mTotal += mInvValue

            End If

            sx_Skip(1)

        End While
        sx_Close()

        'Show Total
        NicePanel2.FooterText = "Valor Reconciliado " & Format(mTotal, "#,###,##0.00")

        If mFormLoaded = True Then
            Dim mValor As String
            mValor = sValor.Text
            Dim mDesct As Object
            mDesct = sDesct.Text

            ' sValor and sDesct are converted implicitly here; since their change events call this
            ' function, sControl follows every edit of either field.
            Dim mControl As Object = mValor - mDesct - mTotal
            sControl.Text = Format(mControl, "#,###,##0.00")

        End If

    End Function

    ''' <summary>
    ''' Any change to the payment value or to the discount recomputes sControl through
    ''' xLoadReconciliados, which also refills Grid1.
    ''' </summary>
    Private Sub sValor_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sValor.Change
        xLoadReconciliados()
    End Sub
    Private Sub sDesct_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sDesct.Change
        xLoadReconciliados()
    End Sub
    ''' <summary>
    ''' Locks the first PCFCNF record and takes the next number from R_LETNUM for a letra, or from
    ''' R_PAGNUM otherwise. The three-character prefix is kept and the five digits after it are
    ''' incremented with zero padding: "ABC00042" becomes "ABC00043", because 100001 + 42 = 100043
    ''' and characters 2 to 6 of that are "00043". A counter at 99999 gives 200000 and so wraps to
    ''' 00000.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' Calcular nova letra
        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo())
        Dim mNum As Object
        If sTipoCob.CheckedIndex = 2 Then
            Dim mLetNum = sx_GetString("R_LETNUM")
            Dim mLetMult As Integer = Mid(mLetNum, 4, 5)
            mNum = Mid(mLetNum, 1, 3) + Mid(100001 + mLetMult, 2, 5)
            sx_PutString("R_LETNUM", mNum)
        Else
            Dim mPagNum = sx_GetString("R_PAGNUM")
            Dim mPagMult As Integer = Mid(mPagNum, 4, 5)
            mNum = Mid(mPagNum, 1, 3) + Mid(100001 + mPagMult, 2, 5)
            sx_PutString("R_PAGNUM", mNum)
        End If
        ' The counter is committed before the number fills sCheque; afterwards the button stays
        ' disabled for this form.
        sx_Commit()
        sx_Close()

        sCheque.Text = mNum
        btnCalc.Enabled = False

    End Sub

    ''' <summary>
    ''' Attaches help text to the buttons and the discount field. The btnCalc text says Letra or
    ''' Cobrança according to the payment type at the moment of the call.
    ''' </summary>
    Function xSetTooltips() As Object

        'Initialize the ToolTip
        Dim newToolTip As New ToolTip

        'Set up the ToolTip text for Labels
        Dim toolTip2Letra As Object
        If sTipoCob.CheckedIndex = 2 Then
            toolTip2Letra = "Letra"
        Else
            toolTip2Letra = "Cobrança"
        End If
        Dim toolTip2 As Object = "Use este botão para criar automaticamente um nº de " & toolTip2Letra & vbCrLf & "Use esta opção unicamente se não souber o nº de cheque ou letra." & vbCrLf & "Este nº pode ser modificado mais tarde."
        Dim toolTip3 As Object = "Anula todas as entradas"
        Dim toolTip4 As Object = "Aplica a Reconciliação"
        Dim toolTip5 As Object = "Deixa a Reconciliação como está e continua mais tarde"
        Dim toolTip6 As Object = "Use este campo se o cliente usou um Desconto para reduzir o Valor do Pagamento"

        'Set up the ToolTip text for the Object.
        newToolTip.SetToolTip(btnCalc, toolTip2)
        newToolTip.SetToolTip(btnCancel, toolTip3)
        newToolTip.SetToolTip(btnFecha, toolTip4)
        Dim sCancel As Object
        newToolTip.SetToolTip(sCancel, toolTip5)
        newToolTip.SetToolTip(sDesct, toolTip6)

    End Function

    ''' <summary>
    ''' Modify and Delete only arm Grid1 by showing its focus highlight and setting mFunction and
    ''' mGridActive; the action itself happens on the next double-click, through xDecideWhatToDo.
    ''' </summary>
    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Focus()
        mFunction = "Modify"
        mGridActive = True
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Focus()
        mFunction = "Delete"
        mGridActive = True
    End Sub
    Private Sub Grid1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub
    ''' <summary>
    ''' Acts once per arming. Takes the PCFFCT record number from the last column of Grid1's current
    ''' row, restores the unarmed look and clears mGridActive. Then it either opens the edit panel
    ''' with that row's F_SUS, or clears the row's mark and amount and reloads both grids. A
    ''' double-click while Grid1 is not armed does nothing.
    ''' </summary>
    Private Function xDecideWhatToDo() As Object

        If mGridActive Then
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)


            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            mGridActive = False

            If mFunction = "Modify" Then
                ' Show the edit panel
                XUSE(fPCFFCT, "SHARE")
                ' sx_Bof and sx_Eof both true is taken as an empty file.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    mMsg = "Ficheiro vazio - nada para modificar"
                    MsgBox(mMsg, MsgBoxStyle.Exclamation)
                Else
                    sx_Go(mPointer1)
                    mValorActual = sx_GetDouble("F_SUS")
                    Dim mValueString As Object = Format(mValorActual, "###,##0.00")
                    sx_Close()
                    'Show panel
                    NicePanel4.Visible = True
                    NicePanel4.HeaderText = mValueString & " passa a:"
                    sNewValue.Text = mValorActual
                    sNewValue.Focus()
                End If
            ElseIf mFunction = "Delete" Then
                ' Delete record in Grid1
                XUSE(fPCFFCT, "RW")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    mMsg = "Ficheiro vazio - nada para eliminar"
                    MsgBox(mMsg, MsgBoxStyle.Exclamation)
                Else
                    sx_Go(mPointer1)
                    sx_PutString("F_RECONC", Space(1))
                    sx_PutDouble("F_SUS", 0)
                    sx_Commit()
                    sx_Close()
                    xLoadInvoices()
                    xLoadReconciliados()
                End If
            End If

        End If

    End Function
    Private Sub btnDesiste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        NicePanel4.Visible = False
    End Sub
    ''' <summary>
    ''' Accepts the new amount only if it is above zero and no more than sControl plus the row's
    ''' current amount, because the old amount is given back before the new one is taken. For
    ''' example, sControl 30 and a current 200 allow up to 230.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If sNewValue.Text <= 0 Then
            MsgBox("Novo valor tem de ser maior que zero", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If sNewValue.Text > CDbl(sControl.Text) + mValorActual Then
            MsgBox("Novo valor maior que máximo permitido:" & Format((CDbl(sControl.Text) + mValorActual), "###,##0.00"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The record chosen in xDecideWhatToDo (mPointer1) gets the new F_SUS, and both grids
        ' reload so Falta and sControl follow.
        XUSE(fPCFFCT, "RW")
        sx_Go(mPointer1)
        sx_PutDouble("F_SUS", sNewValue.Text)
        sx_Close()
        NicePanel4.Visible = False

        'Reload Invoices and Reconciliados
        xLoadInvoices()
        xLoadReconciliados()

    End Sub

    ''' <summary>
    ''' Posts the reconciliation for payment type mType in fixed stages. It gets a receipt number
    ''' and appends the PCFREC receipt, then adds a PCFCBA record for R, P and L. It settles each
    ''' marked invoice and its PCFMOV items. It appends one PCFRPG history record per marked row
    ''' while clearing the marks, and appends the invoice list to the receipt's R_REF. Last it adds
    ''' letra records for L, or a PCFCUR record for types other than C.
    ''' </summary>
    Function xApplyRec(ByVal mType As Object) As Object

        Dim mTemp As Object

        'Create new Recibo
        If mReciboAutomatico = "N" Then
            ' Calcular nova recibo
            mTemp = XUSE(fPCFREC, "RW")
            sx_SetOrder(sx_TagArea("PCFREC4"))
            sx_Go(mRecRec)
            sx_Rlock(sx_RecNo)
            mRecibo = sx_GetString("R_RECNUM")
            ' A new number is drawn only when the record at mRecRec has none. Each try increments
            ' the PCFCNF counter, writes it back and looks it up in PCFREC; a number already
            ' present is announced, and the loop tries the next one. Str puts a leading space
            ' before a positive number, hence Mid from character 3: Str(100043) is " 100043",
            ' which gives "00043".
            If Len(Trim(mRecibo)) = 0 Then
                Dim mTryNewRec As Object = "Y"
                While mTryNewRec = "Y"
                    XUSE(fPCFCNF, "RW")
                    Dim mCodigo As Object = Val(Mid(sx_GetString("R_RECNUM"), 4, 5))
                    Dim mRecTemp As String = Mid(sx_GetString("R_RECNUM"), 1, 3) + Mid(Str(100001 + mCodigo), 3, 5)
                    mRecibo = mRecTemp
                    sx_Rlock(sx_RecNo)
                    sx_PutString("R_RECNUM", mRecibo)
                    sx_Commit()
                    sx_Close()

                    sx_Select(mTemp)
                    sx_Seek(mRecibo)
                    If sx_Found = 0 Then
                        mTryNewRec = "N"
                    Else
                        mMsg = "Tentando nº de recibo " & mRecibo
                        MsgBox(mMsg)
                    End If
                End While
            End If
            sx_CloseAll()                   'to ensure XUSE runs well
        Else
            mRecibo = Space(8)
        End If

        mTemp = XUSE(fPCFREC, "RW")
        sx_AppendBlank()
        sx_Rlock(sx_RecNo)
        sx_PutString("R_RECNUM", mRecibo)
        sx_PutString("R_CLIENT", mCliCode)
        sx_PutString("R_DOCUM", sCheque.Text)
        sx_PutString("R_TYPE", mType)
        sx_PutDateString("R_ENTRY_DT", sDate.Text)
        ' When sDeposito equals mNodate, the entry date is also used as the due date.
        If sDeposito.Text = mNodate Then
            sx_PutDateString("R_VENC_DT", sDate.Text)
        Else
            sx_PutDateString("R_VENC_DT", sDeposito.Text)
        End If
        sx_PutString("R_MODO", "EUR")
        '
        ' HARDCODED HARDCODED HARDCODED
        Dim mRecCambio As Object
        If mUserCountry = "ANG" Then
            ' Angola's rate is the company's "Câmbio KZ <-> USD" (PCFCNF R_CAMBIO, set in the
            ' utilities); the letra and cash records below take it too.
            XUSE(fPCFCNF, "SHARE")
            mRecCambio = sx_GetDouble("R_CAMBIO")
            sx_Close()
            sx_Select(mTemp)
            sx_PutDouble("R_CAMBIO", mRecCambio)
        Else
            sx_PutDouble("R_CAMBIO", 1)
        End If
        sx_PutDouble("R_VALUE", sValor.Text)
        sx_PutDouble("R_DESC", sDesct.Text)
        sx_PutDouble("R_IVA", 0)
        sx_PutString("R_BANK", sBank.EditText)
        ' The transfer kind is D for sTipoDeposito's first option and T otherwise, and it is
        ' written for every payment type.
        If sTipoDeposito.CheckedIndex = 0 Then
            sx_PutString("R_TRANSF", "D")
        Else
            sx_PutString("R_TRANSF", "T")
        End If
        sx_PutString("R_DESCR", sCheque.Text)
        ' The observations are split into three 30-character fields: a 70-character text puts
        ' characters 1 to 30 in R_COMM_1, 31 to 60 in R_COMM_2 and 61 to 70 in R_COMM_3, and text
        ' past character 90 is not stored.
        sx_PutString("R_COMM_1", Mid(sObs.Text, 1, 30))
        sx_PutString("R_COMM_2", Mid(sObs.Text, 31, 30))
        sx_PutString("R_COMM_3", Mid(sObs.Text, 61, 30))
        sx_PutString("R_VEND", mVend)
        sx_PutString("R_UOPER", mOper)
        sx_PutString("R_UTERM", mTermId)
        sx_PutDateString("R_UDATE", Now.ToShortDateString)
        sx_PutString("R_UTIME", Now.ToShortTimeString)
        sx_PutString("R_UPROG", "W/510")
        sx_PutDateString("R_STAT_DT", Today)
        sx_PutString("R_STAT_HR", Format(Now, "HH:mm:ss"))
        sx_PutString("R_STAT_OP", mOper)
        ' The receipt's record number is kept in mRecRec before the commit, for the R_REF update
        ' below.
        mRecRec = sx_RecNo()
        sx_Commit()
        sx_CloseAll()

        ' If cheque / predatado ou letra create record in Cheques e/r/p or Cheques L
        If InStr("RPL", mType) > 0 Then
            XUSE(fPCFCBA, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("C_BANK", sBank.EditText)
            sx_PutDateString("C_ENTRY_DT", sDate.Text)
            If mType = "R" Then
                sx_PutString("C_TYPE", "D")
            ElseIf mType = "P" Then
                sx_PutString("C_TYPE", "P")
            ElseIf mType = "L" Then
                sx_PutString("C_TYPE", "L")
            End If

            sx_PutString("C_CHEQUE", sCheque.Text)
            sx_PutString("C_PAYEE", mCliCode)
            sx_PutString("C_DESCR", sDesct.Text)
            sx_PutDouble("C_AMOUNT", sValor.Text)
            If sDeposito.Text = mNodate Then
                sx_PutDateString("C_PAY_DT", sDate.Text)
            Else
                sx_PutDateString("C_PAY_DT", sDeposito.Text)
            End If
            sx_PutDateString("C_STAT_DT", Now)
            sx_PutString("C_OPER", mOper)
            sx_Commit()
            sx_CloseAll()
        End If


        ' Remove from "*" and UPDATE status of invoices in Contas a Receber
        Dim mTempRec As Object = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))

        Dim mTempMov As Object = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))

        sx_Select(mTempRec)
        sx_Seek(mCliCode)
        Dim mRef As Object = ""

        Dim mCurrencyProd As Object
        Dim mTotalGeral As Object
        Dim mCurRef As Object
        Dim mTaxa As Object
        Dim mInvDate As Object
        ' PCFFCT2 is searched by client code alone, so the walk covers all of the client's records
        ' but acts only on F or C types that are status B and marked.
        While Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode) And Not sx_Eof()
            If InStr("FC", sx_GetString("F_TYPE")) > 0 And sx_GetString("F_STATUS") = "B" And sx_GetString("F_RECONC") = "*" Then

                mCurrencyProd = sx_GetString("F_NUMBER")
                'Create REF for Recibo Field
                If Len(Trim(mRef)) = 0 Then
                    mRef = mCurrencyProd
                Else
                    mRef = mRef & "," & mCurrencyProd
                End If

                mMoeda = sx_GetString("F_MOEDA")
                mTaxa = sx_GetString("F_TAXA")
                mRound = sx_GetDouble("F_ROUND")
                mCambio = sx_GetDouble("F_CAMBIO")
                mInvDate = xx_GetDateString("F_INV_DT")
                mTotLiq = sx_GetDouble("F_TOTLIQ")
                Dim mTotRecvd As Double
                ' The amount received becomes F_RECVD plus F_SUS, rounded to F_ROUND decimals; a
                ' user country other than POR, SPA or ANG leaves F_RECVD unchanged.
                mTotRecvd = sx_GetDouble("F_RECVD") + sx_GetDouble("F_SUS")
                sx_Rlock(sx_RecNo)
                If mUserCountry = "POR" Then
                    sx_PutDouble("F_RECVD", Round(mTotRecvd, mRound))
                ElseIf mUserCountry = "SPA" Then
                    sx_PutDouble("F_RECVD", Round(mTotRecvd, mRound))
                ElseIf mUserCountry = "ANG" Then
                    If sx_GetString("F_MOEDA") = "USD" And True Then
                        sx_PutDouble("F_RECVD", Round(mTotRecvd, mRound))
                    Else
                        sx_PutDouble("F_RECVD", Round(mTotRecvd, mRound))
                    End If
                End If
                sx_PutString("F_DOCUM", sCheque.Text)
                If mType = "L" Then
                    sx_PutString("F_LET_IND", mType)
                End If
                sx_PutDateString("F_RECVD_DT", sDate.Text)

                ' With manual numbering, the receipt number is appended after any numbers already
                ' in F_RECNUM. With automatic numbering, the invoice's F_RECNUM is read into
                ' mRecibo instead, so the last marked invoice's value is what goes into the
                ' history records and to the printer.
                If mReciboAutomatico = "N" Then
                    If Len(Trim(sx_GetString("F_RECNUM"))) = 0 Then
                        sx_PutString("F_RECNUM", mRecibo)
                    Else
                        sx_PutString("F_RECNUM", Trim(sx_GetString("F_RECNUM")) & "," & mRecibo)
                    End If
                Else
                    mRecibo = sx_GetString("F_RECNUM")
                End If

                ' Update Status
                If sx_GetString("F_TYPE") = "C" Then
                    ' para Notas de Credito
                    If Round(sx_GetDouble("F_RECVD"), mRound) >= Round(mTotLiq, mRound) Then
                        sx_PutString("F_STATUS", "C")
                        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
                        'and All Items into "C" as well
                        sx_Select(mTempMov)
                        sx_Seek("2" & mCurrencyProd)
                        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mCurrencyProd And Not sx_Eof()
                            sx_Rlock(sx_RecNo)
                            sx_PutString("A_STATUS", "C")
                            sx_Skip(1)
                        End While
                    Else
                        sx_PutString("F_STATUS", "B")
                        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
                        'and All Items into "B" as well
                        sx_Select(mTempMov)
                        sx_Seek("2" & mCurrencyProd)
                        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mCurrencyProd And Not sx_Eof()
                            sx_Rlock(sx_RecNo)
                            sx_PutString("A_STATUS", "B")
                            sx_Skip(1)
                        End While
                    End If

                Else
                    'for all other payment types... CLOSE it
                    If Round(sx_GetDouble("F_RECVD"), mRound) >= Round(mTotLiq, mRound) Then
                        sx_PutString("F_STATUS", "C")
                        sx_PutDateString("F_STAT_DT", Today.ToShortDateString)
                        'and All Items into "C" as well
                        sx_Select(mTempMov)
                        sx_Seek("2" & mCurrencyProd)
                        While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mCurrencyProd And Not sx_Eof()
                            sx_Rlock(sx_RecNo)
                            sx_PutString("A_STATUS", "C")
                            sx_Skip(1)
                        End While
                    End If
                End If
            End If
            ' The commit and the return to PCFFCT run for every record visited, marked or not, so
            ' the skip always advances the invoice file and not PCFMOV.
            sx_Commit()
            sx_Select(mTempRec)
            sx_Skip(1)
        End While
        sx_Commit()
        sx_CloseAll()

        ' Create History record IN Contas a Receber
        mTempRec = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))

        Dim mTempRec1 As Object = XUSE(fPCFRPG, "RW")

        sx_Select(mTempRec)
        sx_Seek(mCliCode)
        While Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode) And Not sx_Eof()
            If sx_GetString("F_RECONC") = "*" Then

                Dim mFact As Object = sx_GetString("F_NUMBER")
                Dim mValor As Object = sx_GetDouble("F_SUS")
                ' The settled document's type, date, total and tax bases go with the record (the SAF-T
                ' export builds the receipt's lines from them).
                Dim mDocTp As Object = sx_GetString("F_TYPE"), mDocDt As Object = xx_GetDateString("F_INV_DT"), mDocLiq As Double = sx_GetDouble("F_TOTLIQ")
                ' The six codes complete the F_INCID source field names and the matching R_INCID
                ' target names; the values are read before switching to PCFRPG because the getters
                ' read whichever file is selected.
                Dim mTaxas() As String = {"00", "06", "13", "20", "21", "23"}, mIncid(5) As Double
                For i As Integer = 0 To 5 : mIncid(i) = sx_GetDouble("F_INCID" & mTaxas(i)) : Next

                'Create Historic record
                sx_Select(mTempRec1)
                sx_AppendBlank()
                sx_PutString("R_GRUPO", "C")
                sx_PutString("R_TYPE", mType)
                sx_PutString("R_CLIENT", mCliCode)
                sx_PutString("R_DOCUM", mFact)
                sx_PutString("R_RECNUM", mRecibo)
                sx_PutDateString("R_DATE", sDate.Text)
                sx_PutDouble("R_AMOUNT", mValor)
                sx_PutString("R_DOC_TP", mDocTp)
                sx_PutDateString("R_DOC_DT", mDocDt)
                sx_PutDouble("R_TOTLIQ", mDocLiq)
                For i As Integer = 0 To 5 : sx_PutDouble("R_INCID" & mTaxas(i), mIncid(i)) : Next
                sx_Commit()

                'Clear MODIFY field
                sx_Select(mTempRec)
                sx_Rlock(sx_RecNo)
                sx_PutString("F_RECONC", " ")
                sx_PutString("F_SUS", 0)
                sx_Commit()
            End If
            sx_Skip(1)
        End While
        sx_CloseAll()

        ' Update REF FIELD on PCFREC
        mTemp = XUSE(fPCFREC, "RW")
        ' R_REF gets the invoice list, placed after a comma if the receipt already had a
        ' reference.
        sx_Go(mRecRec)
        sx_Rlock(sx_RecNo)
        If Len(Trim(sx_GetString("R_REF"))) = 0 Then
            sx_PutString("R_REF", mRef)
        Else
            sx_PutString("R_REF", Trim(sx_GetString("R_REF")) & "," & Trim(mRef))
        End If
        sx_Commit()
        sx_CloseAll()


        ' Create Letra if Choosen
        If mType = "L" Then
            ' A letra writes three records. PCFLET and PCFCUR carry the payment value with the
            ' Angola rate or 1. PCFLCL opens the letra with status "A" and the mark "*", and uses
            ' sObs as its reference.
            XUSE(fPCFLET, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("L_CLIENT", mCliCode)
            sx_PutString("L_DOCUM", sCheque.Text)
            sx_PutString("L_TYPE", mType)
            sx_PutDateString("L_ENTRY_DT", sDate.Text)
            sx_PutDateString("L_VENC_DT", sDeposito.Text)
            sx_PutDouble("L_VALUE", sValor.Text)
            sx_PutString("L_MODO", "EUR")
            If mUserCountry = "ANG" Then
                sx_PutDouble("L_CAMBIO", mRecCambio)
            Else
                sx_PutDouble("L_CAMBIO", 1)
            End If
            sx_Commit()
            sx_CloseAll()

            XUSE(fPCFCUR, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("C_CLIENT", mCliCode)
            sx_PutString("C_DOCUM", sCheque.Text)
            sx_PutString("C_TYPE", mType)
            sx_PutDateString("C_ENTRY_DT", sDate.Text)
            sx_PutDouble("C_VALUE", sValor.Text)
            sx_PutString("C_MODO", "EUR")
            If mUserCountry = "ANG" Then
                sx_PutDouble("C_CAMBIO", mRecCambio)
            Else
                sx_PutDouble("C_CAMBIO", 1)
            End If
            If Len(Trim(mCurRef)) = 0 Then
                sx_PutString("C_REF", mRef)
            Else
                sx_PutString("C_REF", Trim(mCurRef) & "," & Trim(mRef))
            End If
            sx_Commit()
            sx_CloseAll()

            'Create Letras
            XUSE(fPCFLCL, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("L_CLIENT", mCliCode)
            sx_PutString("L_NUMBER", sCheque.Text)
            sx_PutDateString("L_ENTRY_DT", sDate.Text)
            sx_PutDateString("L_VENC_DT", sDeposito.Text)
            sx_PutString("L_REF", sObs.Text)
            sx_PutDouble("L_VALUE", sValor.Text)
            sx_PutString("L_MOEDA", "EUR")
            sx_PutString("L_STATUS", "A")
            sx_PutString("L_SEL", "*")
            sx_PutDouble("L_IS_RATE", 5)
            sx_Commit()
            sx_CloseAll()

        ElseIf mType = "C" Then
            MsgBox("Pagamento por Nota de Crédito - não lança em Contas a Receber", MsgBoxStyle.Information)
        Else
            'Create record in CAIXA
            XUSE(fPCFCUR, "RW")
            sx_AppendBlank()
            sx_Rlock(sx_RecNo)
            sx_PutString("C_CLIENT", mCliCode)
            sx_PutString("C_DOCUM", sCheque.Text)
            sx_PutString("C_TYPE", mType)
            sx_PutDateString("C_ENTRY_DT", sDate.Text)
            sx_PutDouble("C_VALUE", sValor.Text)
            sx_PutString("C_MODO", "EUR")
            If mUserCountry = "ANG" Then
                sx_PutDouble("C_CAMBIO", mRecCambio)
            Else
                sx_PutDouble("C_CAMBIO", 1)
            End If
            If Len(Trim(mCurRef)) = 0 Then
                sx_PutString("C_REF", mRef)
            Else
                sx_PutString("C_REF", Trim(mCurRef) & "," & Trim(mRef))
            End If
            sx_Commit()
            sx_CloseAll()
        End If

    End Function

    ''' <summary>
    ''' Clears the mark and F_SUS on each client record reached through PCFFCT2, of any status,
    ''' committing each one, then reloads both grids.
    ''' </summary>
    Private Sub miLimpaTudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLimpaTudo.Click

        'Clear ALL reconciliation in progress
        Dim mTemp As Object = XUSE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT2"))
        Dim mTempRec1 As Object = XUSE(fPCFRPG, "RW")

        sx_Select(mTemp)
        sx_Seek(mCliCode)
        While Trim(sx_GetString("F_CLIENT")) = Trim(mCliCode)
            sx_Rlock(sx_RecNo)
            sx_PutString("F_RECONC", " ")
            sx_PutString("F_SUS", 0)
            sx_Commit()
            sx_Skip(1)
        End While
        sx_CloseAll()
        xLoadReconciliados()
        xLoadInvoices()

    End Sub

    ''' <summary>
    ''' Users whose mTab5 is "AD" are refused. Otherwise the client record found in Load
    ''' (mPointerP2) is loaded and the routines below run in this order before the information
    ''' dialog opens.
    ''' </summary>
    Private Sub btnGeneric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeneric.Click

        If mTab5 = "AD" Then
            MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
            Exit Sub
        End If

        xLoadClientData(mPointerP2)
        xCalcLetras()
        xReceivables()
        xInvoiced()
        xComprasUltAno()
        xGuiasPendentes()
        xPendingOrders()
        xCalcTotais()

        Dim mForm As New NORVALIA_Generic_Info
        mForm.ShowDialog()

    End Sub

    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScan.Click
        mCallFrom = "C"
        Dim mForm As New PCFSYS_List_Documents
        mForm.ShowDialog()


    End Sub
End Class
