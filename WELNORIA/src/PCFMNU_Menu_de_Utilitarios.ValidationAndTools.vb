' Utility-menu actions for this form, working mostly on shared form fields rather than parameters.
' The counter check reads the document-number text boxes and reports its outcome only through the
' shared mGood field. It stops at the first broken rule and shows one message. The lock reset
' clears session entries in the operator, terminal and configuration tables, but leaves the rows
' matching mOper and mTermId. The external tool launchers build their command from mEnvironment,
' mPrgFolder and mPath1; the remaining buttons open other forms modally.
Imports Apollo.ApolloAPI

Partial Public Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the counters in two passes: the three-character prefixes of the Inv, NC, ND,
    ''' Proforma, Ord, VD and GR fields must differ pairwise, then characters 4 to 8 of each counter
    ''' must be numeric. Nothing is assigned to the function result, so the outcome lives only in
    ''' mGood. Example: "25F00001" in sInvNum and "25F00123" in sGRNum share "25F" and fail the
    ''' first pass.
    ''' </summary>
    Function xValidaContadores()

        ' Reset on entry, because mGood is shared form state and may still hold "N" from an
        ' earlier run.
        mGood = "Y"

        'sInvNum
        '------
        If Mid(Trim(sInvNum.Text), 1, 3) = Mid(Trim(sGRNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sInvNum.Text), 1, 3) = Mid(Trim(sNCNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sInvNum.Text), 1, 3) = Mid(Trim(sNDNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sInvNum.Text), 1, 3) = Mid(Trim(sProformaNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sInvNum.Text), 1, 3) = Mid(Trim(sOrdNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sInvNum.Text), 1, 3) = Mid(Trim(sVDNum.Text), 1, 3) Then
            mGood = "N"
        End If

        'sNCNum
        '------
        If Mid(Trim(sNCNum.Text), 1, 3) = Mid(Trim(sGRNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNCNum.Text), 1, 3) = Mid(Trim(sNDNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNCNum.Text), 1, 3) = Mid(Trim(sProformaNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNCNum.Text), 1, 3) = Mid(Trim(sOrdNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNCNum.Text), 1, 3) = Mid(Trim(sVDNum.Text), 1, 3) Then
            mGood = "N"
        End If

        'sNDNum
        '------
        If Mid(Trim(sNDNum.Text), 1, 3) = Mid(Trim(sGRNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNDNum.Text), 1, 3) = Mid(Trim(sProformaNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNDNum.Text), 1, 3) = Mid(Trim(sOrdNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sNDNum.Text), 1, 3) = Mid(Trim(sVDNum.Text), 1, 3) Then
            mGood = "N"
        End If

        'sProformaNum
        '------------
        If Mid(Trim(sProformaNum.Text), 1, 3) = Mid(Trim(sGRNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sProformaNum.Text), 1, 3) = Mid(Trim(sOrdNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sProformaNum.Text), 1, 3) = Mid(Trim(sVDNum.Text), 1, 3) Then
            mGood = "N"
        End If

        'Validações na atribuição de numeração
        '-------------------------------------
        'sOrdNum
        '--------
        If Mid(Trim(sOrdNum.Text), 1, 3) = Mid(Trim(sGRNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sOrdNum.Text), 1, 3) = Mid(Trim(sVDNum.Text), 1, 3) Then
            mGood = "N"
        End If

        'sGRNum
        '-------
        If Mid(Trim(sGRNum.Text), 1, 3) = Mid(Trim(sInvNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sGRNum.Text), 1, 3) = Mid(Trim(sNCNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sGRNum.Text), 1, 3) = Mid(Trim(sNDNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sGRNum.Text), 1, 3) = Mid(Trim(sProformaNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sGRNum.Text), 1, 3) = Mid(Trim(sOrdNum.Text), 1, 3) Then
            mGood = "N"
        End If
        If Mid(Trim(sGRNum.Text), 1, 3) = Mid(Trim(sVDNum.Text), 1, 3) Then
            mGood = "N"
        End If

        ' Every prefix comparison has run by this point, so any number of clashes still produces
        ' this one message.
        If mGood = "N" Then
            MsgBox("Prefixos dos números de documento não podem ser iguais")
            Exit Function
        End If

        If mGood = "N" Then
            MsgBox("Prefixos dos números de documento não podem ser iguais")
            Exit Function
        End If

        'Numeros de Factura, Nota de Débito, Nota de Crédito, Recibo, Encomenda e Proforma

        If Not IsNumeric(Mid(Trim(sInvNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Factura tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sNDNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Nota de Débito tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sGRNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Guia de Remessa tem de ser no formato aaxnnnnn")
            Exit Function
        End If


        'Números de Tranformação
        '-----------------

        If Not IsNumeric(Mid(sTransformNum.Text, 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Tranformação tem de ser no formato aaxnnnnn")
            Exit Function
        End If


        'Número de Nota de Débito
        '-----------------

        If mGood = "N" Then
            MsgBox("Número de Nota de Débito tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sVDNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número da Venda a Dinheiro tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sNCNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Nota de Crédito tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sOrdNum.Text), 4, 5)) Then
            mGood = "N"
        End If
        If mGood = "N" Then
            MsgBox("Número de Encomenda tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sProformaNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Proforma tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(Trim(sRecNum.Text), 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número do Recibo tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(sOrcNum.Text, 4, 5)) Then
            mGood = "N"
        End If
        If mGood = "N" Then
            MsgBox("Número de Orçamento tem de ser no formato aaxnnnnn")
            Exit Function
        End If

        If Not IsNumeric(Mid(sTempNum.Text, 4, 5)) Then
            mGood = "N"
        End If

        If mGood = "N" Then
            MsgBox("Número de Folio tem de ser no formato aaxnnnnn")
            Exit Function
        End If


    End Function

    Private Sub btnSelectFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFile.Click

        Dim mFile As Object
        Dim FileDialog1 As New System.Windows.Forms.OpenFileDialog

        FileDialog1.DefaultExt = "rpt"
        FileDialog1.Filter = "Mapas de Crystal Reports (*.rpt)|*.rpt"
        FileDialog1.CheckPathExists = True
        FileDialog1.CheckFileExists = True
        FileDialog1.Title = "Seleccione um ficheiro"
        FileDialog1.InitialDirectory = mDirectory

        ' The dialog starts in mDirectory and accepts only an existing .rpt file; on cancel
        ' sFormFct keeps its previous text.
        If FileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            mFile = FileDialog1.FileName
            sFormFct.Text = CStr(mFile)
            sFormFct.Refresh()
        End If

    End Sub

    Private Sub btnAjusta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAjusta.Click
        ' Modal, so the menu waits until the price adjustment form is closed.
        Dim h As New PCFPRC_Ajusta_Preços
        h.ShowDialog()
    End Sub

    Private Sub btnSemaforos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSemaforos.Click

        Dim mblank As Object
        Dim ans As Object

        ' Only a Yes answer runs the reset; any other answer leaves every table as it was.
        ans = MsgBox("Limpa a totalidade dos semáforos do Lasernet 2000?", vbYesNo)

        If ans = vbYes Then

            ' The lock table is opened in EXCLUSIVE mode, handed to sx_Zap and closed before the
            ' next table is opened.
            XUSE(fPCFLOK, "EXCLUSIVE")

            sx_Zap()
            sx_Close()

            '-----------
            'Operadores
            '-----------
            XUSE(fPCFOPE, "EXCLUSIVE")

            ' Walks every operator row in PCFOPE tag order until sx_Eof reports the end.
            ' sx_Skip(1) runs for every row, matched or not, so the loop always advances.
            sx_SetOrder(sx_TagArea("PCFOPE"))
            sx_GoTop()

            While (sx_Eof() = 0)

                ' The row of the operator running this menu is skipped, so the current session
                ' keeps its entries. Every other operator gets space-filled terminal, logon and
                ' logoff time and program slots, using the widths shown (2, 8 and 5 spaces).
                If sx_GetString("O_OPER") <> mOper Then

                    sx_PutString("O_TERMID", Space(2))
                    sx_PutString("O_LOGOND", mblank)
                    sx_PutString("O_LOGONT", Space(8))
                    sx_PutString("O_LOGOFD", mblank)
                    sx_PutString("O_LOGOFT", Space(8))
                    sx_PutString("O_PROG1", Space(5))
                    sx_PutString("O_PROG2", Space(5))
                    sx_PutString("O_PROG3", Space(5))

                End If
                sx_Skip(1)
            End While

            sx_Close()

            '--------
            'Terminal
            '--------
            XUSE(fPCFTER, "EXCLUSIVE")

            sx_SetOrder(sx_TagArea("PCFTER"))
            sx_GoTop()

            While (sx_Eof() = 0)

                ' Same pass over PCFTER: every terminal except mTermId loses its operator and
                ' logon entries.
                If sx_GetString("T_TERMID") <> mTermId Then
                    sx_PutString("T_OPER", Space(4))
                    sx_PutString("T_LOGOND", mblank)
                    sx_PutString("T_LOGONT", Space(8))

                End If
                sx_Skip(1)
            End While
            sx_Close()

            '------------------------------
            'Configuração do Ficheiro PCFCNF
            '------------------------------

            XUSE(fPCFCNF, "EXCLUSIVE")

            ' Only the first record of PCFCNF is touched; its R_RDD field is set to three spaces.
            sx_GoTop()
            sx_PutString("R_RDD", Space(3))
            sx_Close()
            MsgBox("Limpou semáforos do Lasernet 2000", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Modal, so the menu waits until the backup form is closed.
        Dim g As New PCFBKF_Backups
        g.ShowDialog()
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Avisa os clientes que não têm a rotina de transferência programada
        '-------------------------------------------------

        If Trim(mContrib) <> "500782482" And Trim(mContrib) <> "500344647" Then
            mMsg = "Esta opção é programada de acordo com as necessidades de cada Utilizador especifíco." & vbCrLf
            mMsg = mMsg & "Para mais informações, por favor contacte a Beldavel"
            MsgBox(mMsg, MsgBoxStyle.Information)
        End If

        Dim h As New PCFXPC_Transferencia_Contabilidade
        h.ShowDialog()

    End Sub

    Private Sub btnCalculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculo.Click

        Dim ans As Object
        ' Only a Yes answer starts the external tool.
        ans = MsgBox("Recalcula a totalidade da Base de Dados?", vbYesNo)

        If ans = vbYes Then

            Dim pInfoPrints As New ProcessStartInfo

            ' mEnvironment selects the executable: a fixed development path, otherwise a path
            ' under mPrgFolder. Here mPath1 is passed unchanged as the whole argument string,
            ' without quotes.
            If mEnvironment = "Desenvolvimento" Then
                pInfoPrints.FileName = "e:\xpcf\pcfcva.exe"
            Else
                pInfoPrints.FileName = mPrgFolder & "\Beldavel\LaserWin\pcfcva.exe"
            End If

            pInfoPrints.Arguments = mPath1
            pInfoPrints.WindowStyle = ProcessWindowStyle.Normal
            ' Process.Start returns once the program is launched and nothing waits for it to
            ' finish, so the menu stays usable while the recalculation runs.
            Process.Start(pInfoPrints)

        End If

    End Sub

    Private Sub btnIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndex.Click
        Dim ans As Object
        ans = MsgBox("Ajusta e Reindexa a Base de Dados?", vbYesNo)

        If ans = vbYes Then

            Dim pInfoPrints As New ProcessStartInfo

            ' Same launch rules as the recalculation tool: a fixed development path, otherwise
            ' under mPrgFolder, and mPath1 as the argument: in quotes, as a production data folder lies
            ' under Program Files, with its closing backslashes doubled so that the quote stays a quote.
            If mEnvironment = "Desenvolvimento" Then
                pInfoPrints.FileName = "e:\xpcf\pcfcdx.exe"
            Else
                pInfoPrints.FileName = mPrgFolder & "\Beldavel\LaserWin\pcfcdx.exe"
            End If

            ' With mPath1 = C:\Dados\ the argument becomes C:\Dados\\ inside quotes, which
            ' standard Windows argument parsing reads back as C:\Dados\. A path without a trailing
            ' backslash is only wrapped in quotes.
            pInfoPrints.Arguments = """" & System.Text.RegularExpressions.Regex.Replace(mPath1, "\\+$", "$0$0") & """"
            pInfoPrints.WindowStyle = ProcessWindowStyle.Normal
            ' As with the recalculation tool, nothing waits for the reindex to end.
            Process.Start(pInfoPrints)

        End If
    End Sub


End Class
