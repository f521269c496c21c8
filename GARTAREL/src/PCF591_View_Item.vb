' Shows one record of the temporary file on a form, reading the record whose number is held in
' mPointer1. The previous and next buttons reopen the file, pick one of three tag orders from
' mSeq, move one record from mPointer1, write the new record number back to mPointer1 and redraw
' the form. Each handler opens and closes the file itself, so the table is not left open between
' clicks. The current-account button looks up the client code that was saved in mCliCode when the
' record was loaded.
Imports System.Math
Imports Apollo.ApolloAPI
Imports Lasernet1
Imports Lasernet4
Imports LasernetX

Public Class PCF591_View_Item
    ''' <summary>
    ''' Set in the Load handler from mTempFolder, and every handler opens this file, so it must be
    ''' set before xLoadItemData runs.
    ''' </summary>
    Private w_file As String
    Private Sub PCF591_View_Item_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        w_file = mTempFolder & "T0000REC"
        Call xLoadItemData()
    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Call XUSE(w_file, "SHARE")
        ' If mSeq is not 1, 2 or 3, no order is set here, so the skip follows whatever order is
        ' active after opening.
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("TmpCdx1"))
            Case 2
                Call sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("TmpCdx3"))
        End Select
        Call sx_Go(mPointer1)
        ' Stepping back from the first record sets Bof. mPointer1 is then left unchanged, so the
        ' form keeps showing the same record.
        Call sx_Skip(-1)
        If sx_Bof() Then
            MsgBox("Início do Ficheiro", MsgBoxStyle.Information)
            Call sx_Close()
        Else
            mPointer1 = sx_RecNo()
            Call sx_Close()
            Call xLoadItemData()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Call XUSE(w_file, "SHARE")
        Select Case mSeq
            Case 1
                Call sx_SetOrder(sx_TagArea("TmpCdx1"))
            Case 2
                Call sx_SetOrder(sx_TagArea("TmpCdx2"))
            Case 3
                Call sx_SetOrder(sx_TagArea("TmpCdx3"))
        End Select
        Call sx_Go(mPointer1)
        Call sx_Skip(1)
        If sx_Eof() Then
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Call sx_Close()
        Else
            mPointer1 = sx_RecNo()
            Call sx_Close()
            Call xLoadItemData()
        End If
    End Sub

    Function xLoadItemData()
        Call XUSE(w_file, "SHARE")
        Call sx_Go(mPointer1)
        If sx_GetString("TIPO") = "F" Then
            Me.sTipo.Text = "Fatura"
        ElseIf sx_GetString("TIPO") = "C" Then
            Me.sTipo.Text = "NOTA DE CRÉDITO"
        Else
            Me.sTipo.Text = "???" & sx_GetString("TIPO")
        End If
        Me.sNumber.Text = sx_GetString("NUMERO")
        Me.sCliCode.Text = sx_GetString("CLIENTE")
        ' Kept outside the form for btnCRec_Click, which seeks the client by this code.
        mCliCode = sx_GetString("CLIENTE")
        Me.sCliName.Text = sx_GetString("NOME")
        Me.sDate.Text = xx_GetDateString("DATA")
        Me.sPrazo.Text = sx_GetDouble("PER")
        Me.sVend.EditText = sx_GetString("VEND")
        Me.sVenc.Text = xx_GetDateString("VENC")
        Me.sValor.Text = sx_GetDouble("VALOR")
        Me.sRecvd.Text = sx_GetDouble("PAGO")
        Me.sFalta.Text = sx_GetDouble("RESTA")
        Me.sRecibo.Text = sx_GetString("RECIBO")
        Me.sRecDt.Text = xx_GetDateString("REC_DT")
        ' Days overdue are counted from DATA plus PER, not from VENC. With a 30-day term, the due
        ' day is DATA plus 30; ten days after that, sAtrazo shows 10, and before the due day the
        ' count is negative.
        Dim w_dias As Integer = sx_GetDouble("PER")
        Dim w_Dt_Venc As Date = xx_GetDateString("DATA")
        Dim w_prox As Date
        w_prox = DateAdd(DateInterval.Day, w_dias, w_Dt_Venc)
        Me.sAtrazo.Text = DateDiff(DateInterval.Day, w_prox, Today())
        ' With nothing paid, the received amount, receipt number, receipt date and their labels
        ' are hidden.
        If sx_GetDouble("PAGO") = 0 Then
            Me.sRecvd.Visible = False
            Me.sRecibo.Visible = False
            Me.sRecDt.Visible = False
            Me.Label6.Visible = False
            Me.Label10.Visible = False
            Me.Label11.Visible = False
        Else
            Me.sRecvd.Visible = True
            Me.sRecibo.Visible = True
            Me.sRecDt.Visible = True
            Me.Label6.Visible = True
            Me.Label10.Visible = True
            Me.Label11.Visible = True
        End If
        Call sx_Close()
    End Function

    Private Sub btnCRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCRec.Click
        Call XUSE(fNORVALIA, "SHARE")
        Call sx_SetOrder(sx_TagArea("NORVALIA1"))
        Call sx_Seek(mCliCode)
        ' A seek that ends past the last record counts as client not found. Otherwise the record
        ' number is passed on through mPointerP2, and the file is closed before the dialog opens.
        If Not sx_Eof() Then
            mPointerP2 = sx_RecNo
            Call sx_Close()
            Using w_CC As New NORVALIA_Conta_Corrente
                w_CC.ShowDialog()
            End Using
        Else
            Call sx_Close()
            MsgBox("Erro: Não encontra Cliente " & mCliCode, MsgBoxStyle.Critical)
        End If
    End Sub

End Class
