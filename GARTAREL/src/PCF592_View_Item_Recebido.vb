' Shows one receipt from fPCFREC, chosen by the record number in mPointer1, and lists the
' documents it paid from fPCFRPG. Load fills the bank grid from fPCFBAN, sets the captions from
' the receipt's R_TYPE, then calls xLoadRecibo. The next and previous buttons move mPointer1 in
' PCFREC4 order and reload the receipt. The sx_ calls take no table argument, so each works on the
' table most recently opened, and every handler closes its table before opening another. The
' account button finds the client in fNORVALIA, stores its record number in mPointerP2 and opens
' NORVALIA_Conta_Corrente.
Option Strict Off
Option Explicit On

Imports Apollo.ApolloAPI

Public Class PCF592_View_Item_Recebido

    Private Sub PCF592_View_Item_Recebido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Preenchimento de Campos com dados default
        sCliCode.Text = mCliCode
        sCliName.Text = mCliName

        'Preenchimento da tabela de Bancos
        DranovikX.XUSE(fPCFBAN, "SHARE")

        sBankDep.AllHeaderCaptions = "Cod;Banco"
        ' MaxVisible is set to the bank table's record count so that every bank can be shown in
        ' the grid.
        sBankDep.MaxVisible = sx_RecCount()
        sx_GoTop()

        ' AddRow appends a row, so i is always the index of the row just added, and the n-th
        ' record read fills row n.
        Dim i As Object = 0
        While (sx_Eof() = False)
            sBankDep.AddRow()
            sBankDep.set_ItemText(i, 0, sx_GetString("B_CODE"))
            sBankDep.set_ItemText(i, 1, sx_GetString("B_NAME"))
            i = i + 1
            sx_Skip(1)
        End While

        sx_Close()

        'Fim de Preenchimento de Campos com dados default

        ' The labels follow the type of the receipt being shown.
        DranovikX.XUSE(fPCFREC, "SHARE")
        ' The type is read here only to set the captions, and the table is closed again because
        ' xLoadRecibo opens it again. A type outside these five cases leaves the captions as
        ' designed.
        sx_Go(mPointer1)
        Dim mMode As String = sx_GetString("R_TYPE")
        sx_Close()
        ' Only "P" and "L" show Label8 and the second date field, sDateDep. "C" is the only case
        ' that disables the bank grid.
        Select Case mMode
            Case Is = "R"
                Label2.Text = "Nº de Cheque"
                sBankDep.Enabled = True
                Label6.Text = "Data do Cheque"
                Label7.Text = "Valor do Cheque"
                Label8.Visible = False
                sDateDep.Visible = False

            Case Is = "P"
                Label2.Text = "Nº de Cheque"
                sBankDep.Enabled = True
                Label6.Text = "Data Pagamento"
                Label7.Text = "Valor do Cheque"
                Label8.Text = "Depositar em"
                Label8.Visible = True
                sDateDep.Visible = True

            Case Is = "L"
                Label2.Text = "Nº de Letra"
                sBankDep.Enabled = True
                Label6.Text = "Data da Letra"
                Label7.Text = "Valor da Letra"
                Label8.Text = "Vencimento em"
                Label8.Visible = True
                sDateDep.Visible = True

            Case Is = "$"
                Label2.Text = "Nº da Cobrança"
                sBankDep.Enabled = True
                Label6.Text = "Data Pagamento"
                Label7.Text = "Valor Pago"
                Label8.Visible = False
                sDateDep.Visible = False

            Case Is = "C"
                Label2.Text = "Nº do Crédito"
                sBankDep.Enabled = False
                Label6.Text = "Data do Recibo"
                Label7.Text = "Valor do Crédito"
                Label8.Visible = False
                sDateDep.Visible = False

        End Select

        xLoadRecibo()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click

        DranovikX.XUSE(fNORVALIA, "SHARE")
        ' The client code is looked up in NORVALIA1 order, and a seek that finds nothing is
        ' detected here by Eof.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_Seek(mCliCode)

        If sx_Eof() = False Then
            ' The record number is kept in mPointerP2 before the table is closed and the dialog is
            ' opened.
            mPointerP2 = sx_RecNo()
            sx_Close()
            Dim nNORVALIA_Conta_Corrente As New NORVALIA_Conta_Corrente
            nNORVALIA_Conta_Corrente.ShowDialog()
        Else
            sx_Close()
            MsgBox("Erro: Não encontra Cliente " & mCliCode, MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        DranovikX.XUSE(fPCFREC, "SHARE")

        ' The order is set before Go, so Skip(1) moves to the next receipt in PCFREC4 order rather
        ' than in physical order. At the end of the file mPointer1 is left unchanged, so the same
        ' receipt stays on screen.
        sx_SetOrder(sx_TagArea("PCFREC4"))

        sx_Go(mPointer1)
        sx_Skip(1)

        If sx_Eof() = False Then
            mPointer1 = sx_RecNo()
            sx_Close()
            xLoadRecibo()
        Else
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        DranovikX.XUSE(fPCFREC, "SHARE")

        sx_SetOrder(sx_TagArea("PCFREC4"))

        sx_Go(mPointer1)
        sx_Skip(-1)

        ' Moving back past the first record raises Bof, not Eof, so Bof is tested here.
        If sx_Bof() = False Then
            mPointer1 = sx_RecNo()
            sx_Close()
            xLoadRecibo()
        Else
            sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The receipt fields are read while fPCFREC is open at mPointer1. The table is then closed
    ''' before the payment lines are read from fPCFRPG.
    ''' </summary>
    Public Function xLoadRecibo()
        Dim mDocum

        DranovikX.XUSE(fPCFREC, "SHARE")
        sx_Go(mPointer1)

        sCliCode.Text = sx_GetString("R_CLIENT")

        Select Case sx_GetString("R_TYPE")
            Case Is = "R"
                sTipoCob.Text = "PAGAMENTO POR CHEQUE"
            Case Is = "P"
                sTipoCob.Text = "CHEQUE PREDATADO"
            Case Is = "L"
                sTipoCob.Text = "PAGAMENTO POR LETRA"
            Case Is = "$"
                sTipoCob.Text = "PAGAMENTO EM DINHEIRO"
            Case Is = "C"
                sTipoCob.Text = "PAGAMENTO NOTA DE CREDITO"
            Case Else
                sTipoCob.Text = sx_GetString("R_TYPE") & " <--- TIPO ???"
        End Select

        sPagNum.Text = sx_GetString("R_DOCUM")

        sDateRec.Text = xx_GetDateString("R_ENTRY_DT")
        sDateDep.Text = xx_GetDateString("R_VENC_DT")

        sCliName.Text = sx_GetString("R_NAME")

        sValue.Text = sx_GetDouble("R_VALUE")
        sDesct.Text = sx_GetDouble("R_DESC")

        sCheque.Text = sx_GetString("R_DESCR")

        ' The three comment fields are trimmed and joined with no separator between them.
        sObs.Text = Trim(sx_GetString("R_COMM_1")) & Trim(sx_GetString("R_COMM_2")) & Trim(sx_GetString("R_COMM_3"))

        sRecibo.Text = sx_GetString("R_RECNUM")
        ' mDocum keeps the receipt number after fPCFREC is closed, so that it can be used as the
        ' seek key in fPCFRPG.
        mDocum = sx_GetString("R_RECNUM")
        sBankDep.EditText = sx_GetString("R_BANK")

        sx_Close()

        Dim mRecibo, mValor, mGuia
        DranovikX.XUSE(fPCFRPG, "SHARE")
        sx_SetOrder(sx_TagArea("PCFRPG1"))
        sx_Seek(mDocum)

        sFaturas.Clear()

        Dim I = 0
        mRecibo = mDocum
        ' Lines are read in PCFRPG1 order while R_RECNUM equals the receipt number. For example,
        ' two lines for one receipt give two items, and the loop stops at the third record because
        ' its number differs.
        While (mDocum = mRecibo And sx_Eof() = False)
            mGuia = sx_GetString("R_DOCUM")
            ' For example, 1234.5 is formatted as "1,234.50".
            mValor = Format(sx_GetDouble("R_AMOUNT"), "##,###,##0.00")

            ' A tab character separates the document from its amount in each item.
            sFaturas.AddItem(mGuia & Chr(9) & mValor, I)
            I = I + 1

            sx_Skip(1)
            mRecibo = sx_GetString("R_RECNUM")
        End While

        sx_Close()

        sFaturas.Refresh()

    End Function

End Class
