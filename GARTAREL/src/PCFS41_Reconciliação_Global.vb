' Marks as reconciled every bank transaction dated on or before an operator-chosen date, tagging
' it with a reconciliation number. On load the form looks up the bank name for mBank and presets
' an empty number and today's date. Saving refuses a blank number or one already found through the
' PCFCBA6 index. It then runs xUpdate, which walks the temporary T0000BAN table and updates each
' qualifying row there and, through its RECNO field, the matching PCFCBA record.
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports C1.C1Excel
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Apollo.ApolloAPI
Partial Public Class PCFS41_Reconciliação_Global

    Private Sub PCFS41_Reconciliação_Global_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XUSE(fPCFBAN, "SHARE")
        sx_SetOrder((sx_TagArea("PCFBAN1")))
        sx_Seek(mBank)
        Dim fBname
        ' If mBank is not found, fBname stays unset and the name box is left empty.
        If sx_Eof() Then
            ' já não existe
        Else
            fBname = Trim(sx_GetString("B_NAME"))
        End If
        sx_Close()


        sCode.Text = mBank
        sName.Text = fBname
        ' The number starts blank, so the operator must type one before the save check passes.
        sNumber.Text = Space(8)
        sDate.Text = Today.ToShortDateString

        Dim fhelp = "Esta opção coloca na situação Reconciliado todas as transacções Bancárias com data igual ou inferior à data indicada pelo Operador." & vbCrLf & vbCrLf
        fhelp &= "Normalmente, esta opção é utilizada para marcar como reconciliadas as transações já existêntes durante o arranque de um novo sistema." & vbCrLf & vbCrLf
        Label2.Text = fhelp

        sNumber.Focus()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If Trim(sNumber.Text) = "" Then
            MsgBox("Por favor, entre primeiro o número de Reconciliação", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        XUSE(fPCFCBA, "SHARE") ' abre bancos
        sx_SetOrder((sx_TagArea("PCFCBA6")))
        sx_Seek(sNumber.Text)
        If sx_Eof() Then
            'está ok
        Else
            ' The area is closed before leaving, so the table is not left open when the number is
            ' rejected.
            sx_Close()
            MsgBox("Esse número de Reconciliação já foi utilizado." & vbCrLf & "Por favor, use outro número.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        sx_Close()

        xUpdate()

        Me.Dispose()
    End Sub


    Function xUpdate()
        Dim fPath = mTempFolder & "T0000BAN" 'cria arquivo temporário
        Dim ffile = "Temp1"


        Dim cnt = 0
        Dim f8d = sx_Use(fPath, ffile, OPEN_EXCLUSIVE, SDEFOX)

        Dim f4b = XUSE(fPCFCBA, "RW") 'abre bancos
        sx_Select(f8d)
        sx_GoTop()
        Dim f8d_recno
        While sx_Eof() = 0

            Dim data = DTOS(xx_GetDateString("DATA"))

            ' Only unreconciled rows (RECIND "0") qualify, and dates are compared as DTOS strings,
            ' so a row dated exactly on the chosen date is included.
            If (sx_GetString("RECIND") = "0") And (DTOS(xx_GetDateString("DATA")) <= DTOS(sDate.Text)) Then


                'adiciona os itens agui
                cnt = cnt + 1

                sx_Select(f8d)
                sx_PutString("RECIND", "1")
                sx_PutString("EXTRATO", sNumber.Text)
                sx_PutDateString("EXTR_DT", sDate.Text)
                ' RECNO in the temporary row holds the record position in PCFCBA, which sx_Go uses
                ' below.
                Dim f8d_posix = sx_GetDouble("RECNO")
                sx_Commit()


                sx_Select(f4b)
                sx_Go(f8d_posix)
                sx_PutString("C_STATUS", "1")
                sx_PutString("C_EXTRATO", sNumber.Text)
                sx_PutDateString("C_EXTR_DT", sDate.Text)
                sx_Commit()

                ' The temporary area is reselected so that sx_Skip advances the temporary table
                ' rather than PCFCBA.
                sx_Select(f8d)

            End If
            sx_Skip(1)
        End While

        sx_CloseAll()

        MsgBox("Reconciliou " & cnt & " itens", MsgBoxStyle.Information)

    End Function

End Class
