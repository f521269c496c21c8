' Builds, for the bank in mUseBank, a temporary table of its transactions with a running balance,
' and handles this form's menu, toolbar and grid events. xExtraiDados reads the opening balance
' and its date from PCFBAN, writes them as the first temp row, then walks that bank's PCFCBA
' records and appends each one dated on or after the balance date, adding or subtracting its
' amount to carry the balance forward. MainMenu0S_ToolClick matches the clicked tool key in order
' and, for most keys, opens a modal dialog. Several keys first set shared Dranovik1 fields that
' the dialog they open relies on. Paging keys on Toolbar1 are handled here and every other
' Toolbar1 key goes to Dranovik1.xToolBar1Click.
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Office.Interop
Imports Infragistics
Imports C1.Win.C1Schedule
Imports C1.C1Excel
Imports Apollo.ApolloAPI


Partial Public Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the exclusive temp table w_file in order: the opening balance row first, then one row
    ''' per transaction kept, each carrying the balance after it in SALDO and the source record
    ''' number in RECNO.
    ''' </summary>
    Public Function xExtraiDados()

        DranovikX.XUSE(Dranovik1.fPCFBAN, "SHARE")
        ' The bank record is found by seeking mUseBank on the PCFBAN1 tag. If no record matches,
        ' the opening balance is 0 and the fallback date is used.
        sx_SetOrder(sx_TagArea("PCFBAN1"))
        sx_Seek(mUseBank)
        If Not sx_Eof() Then
            Dranovik1.mBalance = sx_GetDouble("B_BAL_INIT")
            ' A date string starting with a space is treated as blank, so the fixed fallback date
            ' is used in place of CDate, which would fail on it.
            If Mid$(Dranovik4.xx_GetDateString("B_BAL_DT"), 1, 1) = Space(1) Then
                mBalDt = #1/1/2003#
            Else
                mBalDt = CDate(Dranovik4.xx_GetDateString("B_BAL_DT"))
            End If
        Else
            Dranovik1.mBalance = 0
            mBalDt = #1/1/2003#
        End If
        sx_Close()

        Dim W_Used_1 As Object = DranovikX.XUSE(Dranovik1.fPCFCBA, "RW")
        sx_SetOrder(sx_TagArea("PCFCBA1"))

        ' The temp table opens exclusively under the alias Temp, so no other open of w_file can
        ' share it while this runs.
        Dim W_Used_TEMP As Object = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' The opening balance row uses CLIFOR "SALDO", RECIND "1" and RECNO 0, and its SALDO
        ' equals its VALOR, giving the starting point for the running balance.
        sx_AppendBlank()
        sx_PutString("BANCO", mUseBank)
        sx_PutString("TIPO", "B")
        sx_PutDateString("DATA", CStr(mBalDt))
        sx_PutString("CLIFOR", "SALDO")
        sx_PutString("DESCR", "SALDO INICIAL")
        sx_PutDouble("VALOR", Dranovik1.mBalance)
        sx_PutString("RECIND", "1")
        sx_PutDouble("SALDO", Dranovik1.mBalance)
        sx_PutDouble("RECNO", 0)
        sx_Commit()
        Dim w_lines As Object = 0

        sx_Select(W_Used_1)
        sx_Seek(mUseBank)
        ' Seek positions on the first record for the bank. The loop relies on the PCFCBA1 order
        ' keeping a bank's records together, and stops at the first record of another bank or at
        ' end of file.
        Do While Trim(sx_GetString("C_BANK")) = mUseBank And Not sx_Eof()
            Dranovik1.mBank = sx_GetString("C_BANK")
            Dranovik1.mType = sx_GetString("C_TYPE")
            Dim mDate As Object = Dranovik4.xx_GetDateString("C_ENTRY_DT")
            Dim mStatus As Object = sx_GetString("C_STATUS")
            ' Any status that is not a substring of "01" is rewritten to "0" in the source record,
            ' under a record lock, before it is copied. For example, "2" becomes "0" and "1" is
            ' kept.
            If InStr("01", mStatus) = 0 Then
                sx_Rlock(sx_RecNo)
                sx_PutString("C_STATUS", "0")
                sx_Commit()
                mStatus = "0"
            End If
            Dim mEXTRATO As Object = sx_GetString("C_EXTRATO")
            Dim mEXTR_DT As Object = Dranovik4.xx_GetDateString("C_EXTR_DT")
            Dim mCheque As Object = sx_GetString("C_CHEQUE")
            Dim mEntity As Object = sx_GetString("C_PAYEE")
            Dim mDescr As Object = sx_GetString("C_DESCR")
            Dim mValue As Object = sx_GetDouble("C_AMOUNT")
            Dim mRecno As Object = sx_RecNo
            Dim mResp As Object = "n"
            ' Only transactions dated on or after the opening balance date are kept, because the
            ' opening balance already covers earlier ones.
            If CDate(mDate) >= mBalDt Then mResp = "s"
            If mResp = "s" Then
                ' Rows are appended to the temp work area. W_Used_1 must be reselected before
                ' sx_Skip, or the skip would move the temp table instead of the transaction table.
                sx_Select(W_Used_TEMP)
                sx_AppendBlank()
                sx_PutString("BANCO", Dranovik1.mBank)
                sx_PutString("TIPO", Dranovik1.mType)
                sx_PutDateString("DATA", CStr(mDate))
                sx_PutString("CLIFOR", mEntity)
                sx_PutString("DESCR", mDescr)
                sx_PutString("CHEQUE", mCheque)
                sx_PutDouble("VALOR", mValue)
                sx_PutString("RECIND", mStatus)
                sx_PutString("EXTRATO", mEXTRATO)
                sx_PutDateString("EXTR_DT", CStr(mEXTR_DT))
                ' A type found in "DPZLB" adds to the balance and any other type subtracts. For
                ' example, with an opening balance of 1000, a type D for 200 gives 1200, then a
                ' type C for 50 gives 1150.
                If InStr("DPZLB", Dranovik1.mType) > 0 Then
                    Dranovik1.mBalance = Dranovik1.mBalance + mValue
                Else
                    Dranovik1.mBalance = Dranovik1.mBalance - mValue
                End If
                sx_PutDouble("SALDO", Dranovik1.mBalance)
                sx_PutDouble("RECNO", mRecno)
                sx_Commit()
                sx_Select(W_Used_1)
                w_lines = w_lines + 1
            End If
            sx_Skip(1)
        Loop

        ' Every work area is closed, including the temp table, and mPointer is reset to 0, the
        ' same reset the config branch does before Show_Data.
        sx_CloseAll()
        Dranovik1.mPointer = 0
    End Function

    ''' <summary>
    ''' Exit handling is left entirely to Dranovik1.Exit_Query.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dranovik1.Exit_Query()

    End Sub

    ''' <summary>
    ''' Keys are tested in sequence and each matching branch ends with Exit Sub, so the first match
    ''' wins. A key that matches no branch falls through to the closing "not defined" message.
    ''' </summary>
    Private Sub MainMenu0S_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles MainMenu0S.ToolClick
        If e.Tool.Key = "miUtilCalc" Then
            Dim form As New PCFCAL
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilEmail" Then
            ' When the mOutlookInstalled flag is "0", the email dialog is refused with a message
            ' instead of opening.
            If Dranovik1.mOutlookInstalled = "0" Then
                MsgBox("Esta opção necessita do MS Outlook instalado no seu computador", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim form As New PCFEML
            form.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miUtilMessage" Then
            Dim form As New PCFSYS_Nova_Mensagem
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilCalend" Then
            Dim form As New PCFCLD
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miUtilProfile" Then
            Dim form As New PCFOPE_Profile
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilConfig" Then
            Dim form As New PCFCNF
            form.ShowDialog()
            ' After the configuration dialog closes, mSeq and mPointer are reset and Show_Data
            ' runs, so the form redisplays under any changed settings.
            Dranovik1.mSeq = 1
            Dranovik1.mPointer = 0
            Show_Data()
            Exit Sub
        End If
        If e.Tool.Key = "miDataDict" Then
            Dim form As New PCFDCT_Dicionario_de_Dados
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miInternetSpeed" Then
            Dim form As New PCFSYS_InternetSpeed
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miReportGen1" Then
            Dim form As New PCFUTL_Report_Gen1
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miSMS" Then
            Dim form As New PCFSYS_SMS
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilBonus" Then
            Dim form As New PCFUTL_Bonus
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangPort" Then
            ' Only Portuguese changes mLang. The other language keys just show a reserved message
            ' and refresh.
            Dranovik1.mLang = "p"
            Me.Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangEng" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangFre" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If

        If e.Tool.Key = "miUtilLangSpa" Then
            MsgBox("Reservado para uso futuro", MsgBoxStyle.Information)
            Me.Refresh()
            Exit Sub
        End If
        'HELP
        If e.Tool.Key = "miHelpManual" Then
            ' Help opens the file named in mHelpFile at its index page.
            Help.ShowHelp(Me, Dranovik1.mHelpFile, HelpNavigator.Index)
            Exit Sub
        End If

        If e.Tool.Key = "miWebPage" Then
            System.Diagnostics.Process.Start("IExplore.exe", "www.vendor-site.example")
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadMe" Then
            MsgBox("Read me", MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        If e.Tool.Key = "miHelpVersion" Then
            Dim form As New PCFVER
            form.ShowDialog()
            Exit Sub
        End If

        'PROFILE
        If e.Tool.Key = "miUtilProfile" Then
            Dim form As New PCFOPE_Profile
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewCli" Then
            Dim form As New NORVALIA_Novo
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewForn" Then
            Dim form As New PCFFOR_Novo
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miAddNewProd" Then
            Dim form As New PCFPRO_Novo
            form.ShowDialog()
            Exit Sub
        End If

        ' This key exits with no action, so it never reaches the "not defined" message.
        If e.Tool.Key = "miPrintList" Then
            Exit Sub
        End If


        If e.Tool.Key = "miBaseCli" Then
            Dim form As New NORVALIA
            form.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseSupp" Then
            Dim form As New PCFFOR
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseProd" Then
            Dim form As New PCFPRO_Lista
            form.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabFam" Then
            Dim form As New PCFTAB_Familias
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabVend" Then
            Dim form As New PCFTAB_Vendedores
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabWareh" Then
            Dim form As New PCFTAB_Armazens
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabDesc" Then
            ' mCallFrom is set before the discounts form is created. This branch does not set
            ' mSubFunction, so the form sees whatever value an earlier client or supplier discount
            ' click left there.
            Dranovik1.mCallFrom = "X"
            Dim form As New PCFTAB_Descontos
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabMet" Then
            Dim form As New PCFTAB_Metodos_Pag
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseDesctCli" Then
            ' The client and supplier discount entries open the same form and differ only in
            ' mSubFunction, "C" or "F", set together with mCallFrom "X".
            Dranovik1.mCallFrom = "X"
            Dranovik1.mSubFunction = "C"
            Dim form As New PCFTAB_Descontos
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseDesctForn" Then
            Dranovik1.mCallFrom = "X"
            Dranovik1.mSubFunction = "F"
            Dim form As New PCFTAB_Descontos
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabReg" Then
            Dim form As New PCFTAB_Regions
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabTipos" Then
            Dim form As New PCFTAB_Tipos_Cli
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabBan" Then
            Dim form As New PCFTAB_Bancos
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miBaseTabMoe" Then
            Dim form As New PCFTAB_Moedas
            form.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabDept" Then
            Dim form As New PCFTAB_Departamentos
            form.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabRefs" Then
            Dim form As New PCFTAB_Referencias
            form.ShowDialog()
            Exit Sub
        End If


        If e.Tool.Key = "miBaseTabTiposdeObra" Then
            ' One shared form, PCFTAB_Tabelas, serves three tables, chosen by mTabela: "G", "M" or
            ' "X".
            Dranovik1.mTabela = "G"
            Dim form As New PCFTAB_Tabelas
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabMotivos" Then
            Dranovik1.mTabela = "M"
            Dim form As New PCFTAB_Tabelas
            form.ShowDialog()
            Exit Sub
        End If
        If e.Tool.Key = "miBaseTabGenericos" Then
            Dranovik1.mTabela = "X"
            Dim form As New PCFTAB_Tabelas
            form.ShowDialog()
            Exit Sub
        End If

        If e.Tool.Key = "miHelpReadme" Then
            MsgBox("Read Me here", MsgBoxStyle.OkOnly)
            Exit Sub
        End If


        ' Unmatched keys show the key followed by a "not defined" text, which xLang picks from its
        ' per-language arguments.
        MsgBox(e.Tool.Key & Dranovik1.xLang(" não definida", " not defined", "no esta definida", "???"), MsgBoxStyle.OkOnly)
    End Sub


    ''' <summary>
    ''' A right click while mGridActive is set turns off the focus rectangle and highlighting and
    ''' recolours the focus style. Because the flag is then cleared, further right clicks do nothing
    ''' until it is set again.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        If Dranovik1.mGridActive = True And e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dranovik1.mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub


    ''' <summary>
    ''' What a double click does is decided entirely by xDecideWhatToDo.
    ''' </summary>
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Paging keys are handled locally. Every other key is passed, together with the toolbar, the
    ''' ContextS80 menu and this form, to the shared Dranovik1.xToolBar1Click.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then Page_Up() : Exit Sub
        If e.Tool.Key = "Pg Dn" Then Page_Down() : Exit Sub
        Dranovik1.xToolBar1Click(Toolbar1, e.Tool.Key, ContextS80, Me)
    End Sub
End Class
