Imports System.Windows.Forms
Imports Apollo.ApolloAPI

Public Class PCF721_View_Item

    Private Sub PCF721_View_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Carrega campos informativos
        '---------------------------------------------------------------------------------------------------
        ' Inicializa Ficheiro em uso por outros menus
        Call DranovikX.XUSE(Dranovik1.fPCFPAY, "SHARE")

        ' Selecciona Ficheiro de contas a pagar
        Select Case Dranovik1.mSeq
            ' mSeq 1 uses tag PCFPAY3 and mSeq 3 uses PCFPAY1; any other value leaves the order
            ' unset.
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPAY3"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select

        Call sx_Go(Dranovik1.mPointer1)             ' LÊ REGISTO PARA A MEMÓRIA
        Call xLoadPagamento(Dranovik1.mPointer1)    ' CARREGA REGISTOS PARA ECRÃ

        ' The file is closed after each load; every button reopens it in shared mode.
        Call sx_Close()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Dispose()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Selecciona Ficheiro de contas a pagar
        Call DranovikX.XUSE(Dranovik1.fPCFPAY, "SHARE")

        Select Case Dranovik1.mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPAY3"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select
        ' The file was closed after the last load, so the order is set and the shown record
        ' re-read before stepping; otherwise the skip would not follow the chosen sort.
        Call sx_Go(Dranovik1.mPointer1)             ' LÊ REGISTO PARA A MEMÓRIA

        Call sx_Skip(1)
        If sx_Eof() <> 0 Then
            Call sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' The pointer changes only when a record exists, so at either end the shown record
            ' stays current.
            Dranovik1.mPointer1 = sx_RecNo()
            ' CARREGA REGISTOS PARA ECRÃ
            Call xLoadPagamento(Dranovik1.mPointer1)
        End If

        Call sx_Close()
    End Sub


    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        ' Selecciona Ficheiro de contas a pagar
        Call DranovikX.XUSE(Dranovik1.fPCFPAY, "SHARE")

        Select Case Dranovik1.mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("PCFPAY3"))
            Case 2
                Call sx_SetOrder(sx_TagArea("PCFPAY2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("PCFPAY1"))
        End Select
        Call sx_Go(Dranovik1.mPointer1)             ' LÊ REGISTO PARA A MEMÓRIA

        Call sx_Skip(-1)
        ' Same as the next step, but checks the start of the file after moving back one record.
        If sx_Bof() <> 0 Then
            Call sx_Close()
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Exit Sub
        Else
            Dranovik1.mPointer1 = sx_RecNo()
            ' CARREGA REGISTOS PARA ECRÃ
            Call xLoadPagamento(Dranovik1.mPointer1)
        End If

        Call sx_Close()
    End Sub

    ''' <summary>
    ''' Reads every field from the current record, so the caller must position the file with sx_Go
    ''' or sx_Skip first.
    ''' </summary>
    Function xLoadPagamento(ByVal mPointer1 As Object)

        ' Resolve o problema da direcção do pagamento, só funciona guardando isto
        Dranovik1.mType = sx_GetString("P_TYPE")

        ' Label10 is only rewritten for types F, L, D and V; any other type leaves the text from
        ' the previously shown record.
        If Dranovik1.mType = "F" Then                                                   ' PAGAMENTO A FORNECEDORES
            Me.Label10.Text = "Conta Fornecedores"
        ElseIf Dranovik1.mType = "L" Then                                               ' PAGAMENTO DE LETRAS
            Me.Label10.Text = "Conta Letras"
        ElseIf Dranovik1.mType = "D" Then                                               ' PAGAMENTO DE DIVERSOS
            Me.Label10.Text = "Conta Diversos"
        ElseIf Dranovik1.mType = "V" Then                                               ' PAGAMENTO POR CREDITO
            Me.Label10.Text = "Cartões de Crédito"
        End If

        ' User Entry
        sAccount.Text = sx_GetString("P_ACCOUNT")                  ' Conta do membros
        sName.Text = sx_GetString("P_NAME")                        ' NOME DESCRITIVO para pesquisas
        sDocum.Text = sx_GetString("P_DOCUM")
        sEntryDt.Text = xx_GetDateString("P_DATE")                  ' DATA DE DOCUMENTO
        sPrazo.Text = sx_GetDouble("P_PER")                        ' PRAZO DE PAGAMENTO
        sClass.Text = sx_GetString("P_CLASS")                      ' Classe
        sVencDt.Text = xx_GetDateString("P_VENC_DT")               ' DATA DE VENCIMENTO
        sPrevDt.Text = xx_GetDateString("P_SCHED_DT")              ' DATA AGENDADA
        sDescr.Text = sx_GetString("P_DESC")                       ' DESCRIÇÃO DO PAGAMENTO

        Dim mValue As Object
        Dim mTotal As Object = sx_GetDouble("P_TOTAL")             ' VALOR DO DOCTOS
        Dim mDesc As Object = sx_GetDouble("P_DISCOUNT")           ' DESCONTO
        Dim mPago As Object = sx_GetDouble("P_PAID")               ' TOTAL JÁ PAGO
        Dim mSaldo As Object

        sValue.Text = mTotal
        sDesc.Text = mDesc
        sPago.Text = mPago
        ' Balance is total less discount less amount paid, e.g. 1000 - 50 - 300 = 650.
        sSaldo.Text = mTotal - mDesc - mPago

        sLastPay.Text = xx_GetDateString("P_DATE_PAY")         ' DATA DO ÚLTIMO PAGAMENTO
        sChequeNum.Text = sx_GetString("P_CHEQUE")             ' Nº DE CHEQUE


    End Function
End Class
