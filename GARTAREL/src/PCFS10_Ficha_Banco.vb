' Shows and edits one bank or credit-card account record in the PCFBAN table, keyed by the bank
' code mBank. On load, the account-type list is filled and xLoadBank picks the mode. A non-blank
' mBank opens the table shared, seeks that code through the PCFBAN1 order and copies the stored
' fields into the controls. Otherwise the form waits for a new code. Save runs xSavebank and then
' closes the form: xSavebank validates, appends the code row when adding, rewrites the fields on
' the row found by seeking mBank, and refreshes the opening-balance row in the temporary T0000BAN
' table.
Option Explicit On

Imports Apollo.ApolloAPI

Public Class PCFS10_Ficha_Banco

    ''' <summary>
    ''' Captions for the account-type list, filled in the Load handler with the two types offered.
    ''' </summary>
    Dim aTipos(3) As String
    ''' <summary>
    ''' Mode flag set by xLoadBank: "M" when a code was supplied, "A" when adding. xSavebank reads
    ''' it to decide whether to check for a duplicate and append before writing, so xLoadBank must
    ''' run first.
    ''' </summary>
    Dim mAddModify As String

    ''' <summary>
    ''' Fills the type list before xLoadBank runs, so loading a record can set the list's edit text.
    ''' </summary>
    Private Sub PCFS10_Ficha_Banco_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cnt As Integer

        sAcctTp.AllHeaderCaptions = "Tipo de Conta"
        sAcctTp.MaxVisible = 2

        aTipos(0) = "1 - Conta Bancária"
        aTipos(1) = "2 - Cartão de Crédito"

        ' Row index cnt matches the array index, so column 0 lists "1 - ..." then "2 - ...".
        For cnt = 0 To 1
            sAcctTp.AddRow()
            sAcctTp.ItemText(cnt, 0) = aTipos(cnt)
        Next

        xLoadBank()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' The mode depends on mBank alone, not on whether the seek succeeds: a non-blank code that is
    ''' not on file still sets "M" but loads nothing.
    ''' </summary>
    Public Function xLoadBank()
        Dim cTipo As Object


        ' ==========================================================================
        ' MODIFY RECORD
        ' ==========================================================================
        If Not Trim(mBank) = "" Then
            mAddModify = "M"

            ' Opened shared only for reading, and closed below whether or not the seek found the
            ' row.
            XUSE(fPCFBAN, "SHARE")

            sx_SetOrder(sx_TagArea("PCFBAN1"))
            sx_Seek(mBank)

            ' Eof right after the seek means no row carries this code in the PCFBAN1 order.
            If Not sx_Eof() Then
                ' The code is the key used to find the row again on save, so it cannot be edited
                ' while modifying.
                sCode.Enabled = False
                sCode.Text = sx_GetString("B_CODE")
                sName.Text = sx_GetString("B_NAME")
                sAccount.Text = sx_GetString("B_ACCOUNT")
                sAcctNm.Text = sx_GetString("B_ACCT_NM")
                sNIB.Text = sx_GetString("B_NIB")
                cTipo = sx_GetString("B_ACCT_TP")
                ' The stored text goes straight into the list's edit box, so it shows the same
                ' caption that was saved from it.
                sAcctTp.EditText = cTipo
                sManager.Text = sx_GetString("B_MANAGER")

                sAddr1.Text = sx_GetString("B_ADDR_1")
                sAddr2.Text = sx_GetString("B_ADDR_2")
                sCity.Text = sx_GetString("B_CITY")
                sPostal.Text = sx_GetString("B_POSTAL")
                sPtlNm.Text = sx_GetString("B_PTL_NM")
                sCountry.Text = sx_GetString("B_COUNTRY")
                sTel.Text = sx_GetString("B_TEL")
                sFax.Text = sx_GetString("B_FAX")
                sEmail.Text = sx_GetString("B_EMAIL")
                sOpenDt.Text = xx_GetDateString("B_OPEN_DT")
                sBalDt.Text = xx_GetDateString("B_BAL_DT")
                ' Numeric amounts assigned to Text are converted to their string form.
                sBalInit.Text = sx_GetDouble("B_BAL_INIT")
                sBalMin.Text = sx_GetDouble("B_BAL_MIN")

                sContact1.Text = sx_GetString("B_CONTACT1")
                sDept1.Text = sx_GetString("B_DEPT1")
                sTel1.Text = sx_GetString("B_TEL1")
                sEmail1.Text = sx_GetString("B_EMAIL1")

                sContact2.Text = sx_GetString("B_CONTACT2")
                sDept2.Text = sx_GetString("B_DEPT2")
                sTel2.Text = sx_GetString("B_TEL2")
                sEmail2.Text = sx_GetString("B_EMAIL2")

                sContact3.Text = sx_GetString("B_CONTACT3")
                sDept3.Text = sx_GetString("B_DEPT3")
                sTel3.Text = sx_GetString("B_TEL3")
                sEmail3.Text = sx_GetString("B_EMAIL3")

                sRemarks.Text = sx_GetString("B_REMARKS")

                sLimCred.Text = sx_GetDouble("B_LIM_CRED")
                sName.Focus()
            End If
            sx_Close()

            ' ==========================================================================
            ' ADD NEW RECORD
            ' ==========================================================================
        Else
            ' The code box is opened for typing because the code entered there becomes the key.
            mAddModify = "A"
            sCode.Enabled = True
            sCode.Focus()
        End If
    End Function


    ''' <summary>
    ''' Checks run in order (code, duplicate code in add mode only, name, account type), and the
    ''' first failure shows a message and exits before anything is written.
    ''' </summary>
    Public Function xSavebank() As Object

        Dim cIndex As Object

        If Trim(sCode.Text) = "" Then
            MsgBox("Código de Banco é obrigatório", MsgBoxStyle.Critical)
            Exit Function
        Else
            ' In add mode, saving is refused when a record already matches mBank.
            ' A new account is sought (and saved) under the code typed in.
            If mAddModify = "A" Then mBank = sCode.Text
            If mAddModify = "A" Then
                ' Opened read-write only to look for the code, and closed on both paths before the
                ' remaining checks.
                XUSE(fPCFBAN, "RW")
                sx_SetOrder(sx_TagArea("PCFBAN1"))
                sx_Seek(mBank)
                If Not sx_Eof() Then
                    sx_Close()
                    MsgBox("Código de Banco já existe", MsgBoxStyle.Critical)
                    Exit Function
                End If
                sx_Close()
            End If

            If Trim(sName.Text) = "" Then
                MsgBox("Nome do Banco é obrigatório", MsgBoxStyle.Critical)
                Exit Function
            End If

            If Trim(sAcctTp.EditText) = "" Then
                MsgBox("Tipo de Conta é obrigatório", MsgBoxStyle.Critical)
                Exit Function
            End If

            '==============================================================
            'GRAVA REGISTO NO ARQUIVO DE BANCOS
            '==============================================================


            XUSE(fPCFBAN, "RW")
            sx_SetOrder(sx_TagArea("PCFBAN1"))

            If mAddModify = "A" Then
                ' In add mode a blank row holding only the code is appended and committed first,
                ' so the seek below finds it and the same update path fills new and existing
                ' records.
                sx_AppendBlank()
                sx_Rlock(sx_RecNo())

                sx_PutString("B_CODE", sCode.Text)
                sx_Commit()

            End If

            ' In modify mode mBank is the code loaded into the form, so the row written is the one
            ' that was shown.
            sx_Seek(mBank)
            If Not sx_Eof() Then
                sx_Rlock(sx_RecNo)

                sx_PutString("B_NAME", sName.Text)
                sx_PutString("B_ACCOUNT", sAccount.Text)
                sx_PutString("B_ACCT_NM", sAcctNm.Text)
                sx_PutString("B_NIB", sNIB.Text)
                sx_PutString("B_ACCT_TP", sAcctTp.EditText)

                ' Both currency fields get "EUR" on every save; no control feeds them.
                sx_PutString("B_MODO", "EUR")
                sx_PutString("B_MOEDA", "EUR")

                sx_PutString("B_MANAGER", sManager.Text)

                sx_PutString("B_ADDR_1", sAddr1.Text)
                sx_PutString("B_ADDR_2", sAddr2.Text)
                sx_PutString("B_CITY", sCity.Text)
                sx_PutString("B_POSTAL", sPostal.Text)
                sx_PutString("B_PTL_NM", sPtlNm.Text)
                sx_PutString("B_COUNTRY", sCountry.Text)
                sx_PutString("B_TEL", sTel.Text)
                sx_PutString("B_FAX", sFax.Text)
                sx_PutString("B_EMAIL", sEmail.Text)

                sx_PutDateString("B_OPEN_DT", sOpenDt.Text)
                sx_PutDateString("B_BAL_DT", sBalDt.Text)
                sx_PutDouble("B_BAL_INIT", sBalInit.Text)
                sx_PutDouble("B_BAL_MIN", sBalMin.Text)

                sx_PutString("B_CONTACT1", sContact1.Text)
                sx_PutString("B_DEPT1", sDept1.Text)
                sx_PutString("B_TEL1", sTel1.Text)
                sx_PutString("B_EMAIL1", sEmail1.Text)

                sx_PutString("B_CONTACT2", sContact2.Text)
                sx_PutString("B_DEPT2", sDept2.Text)
                sx_PutString("B_TEL2", sTel2.Text)
                sx_PutString("B_EMAIL2", sEmail2.Text)

                sx_PutString("B_CONTACT3", sContact3.Text)
                sx_PutString("B_DEPT3", sDept3.Text)
                sx_PutString("B_TEL3", sTel3.Text)
                sx_PutString("B_EMAIL3", sEmail3.Text)

                sx_PutString("B_REMARKS", sRemarks.Text)
                sx_PutDouble("B_LIM_CRED", sLimCred.Text)
                sx_Commit()
                sx_Close()

            End If


            ' ***********************************************************************
            ' CRIA REGISTO DE SALDO INICIAL NO ARQ TMP
            ' ***********************************************************************

            cIndex = sx_Use(mTempFolder & "T0000BAN", "Temp", OPEN_EXCLUSIVE, SDEFOX)
            ' The temporary table is opened exclusively and read in TmpCdx1 order from its first
            ' row.
            sx_SetOrder(sx_TagArea("TmpCdx1"))

            sx_GoTop()
            ' Only when that first row has TIPO "B" is it deleted, the table packed and a fresh
            ' opening-balance row appended from the form's balance date and initial balance.
            ' Otherwise the table keeps its rows.
            If sx_GetString("TIPO") = "B" Then
                sx_Delete()
                sx_Pack()
                sx_AppendBlank()

                sx_PutString("BANCO", mBank)
                sx_PutString("TIPO", "B")
                sx_PutDateString("DATA", sBalDt.Text)
                sx_PutString("CLIFOR", "SALDO")
                sx_PutString("DESCR", "SALDO INICIAL")
                sx_PutDouble("VALOR", sBalInit.Text)
                sx_PutString("SIT", "0")
                ' The status date is today's date, and SALDO and RECNO start at zero.
                sx_PutDateString("STAT_DT", Today)
                sx_PutDouble("SALDO", 0)
                sx_PutDouble("RECNO", 0)

            End If
            sx_Commit()
            sx_Close()


        End If

    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Dispose follows xSavebank whatever happened inside it, so a validation message is shown
        ' and then the form closes as well.
        xSavebank()
        Dispose()
    End Sub
End Class
