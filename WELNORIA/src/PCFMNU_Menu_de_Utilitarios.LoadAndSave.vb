Imports Infragistics.Win.UltraWinGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.Security.Cryptography
Imports Infragistics.Win.UltraWinToolbars
Imports Apollo.ApolloAPI


Partial Public Class PCFMNU_Menu_de_Utilitarios
Inherits System.Windows.Forms.Form


    'Carrega informação para menu CONFIGURACAO

    Public Function xLoadData()

        ' Fills the warehouse list first, then the parameter controls from fPCFCNF and fPCFCNF2.
        ' Checkboxes and option buttons here are only ever set to True, so a control that was
        ' already checked stays checked when the stored flag does not match.
        XUSE(fPCFARM, "SHARE")

        sArm.AllHeaderCaptions = "Cod;Armazém"
        sArm.MaxVisible = sx_RecCount()

        sx_GoTop()
        ' i is the index of the row just added by AddRow. Column 0 gets the code and column 1 the
        ' name, matching the two captions "Cod;Armazém".
        Dim i
        i = 0
        Do Until sx_Eof()
            sArm.AddRow()
            sArm.ItemText(CInt(i), 0) = sx_GetString("A_CODE")
            sArm.ItemText(CInt(i), 1) = sx_GetString("A_NAME")
            i = i + 1
            sx_Skip(1)
        Loop
        sx_Close()

        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()

        sProdLen.Text = sx_GetInteger("R_PRODLEN")
        sFamLen.Text = sx_GetInteger("R_CLASS")
        sDec.EditText = sx_GetInteger("R_DEC")
        sVendaOrc.EditText = sx_GetString("R_ORCVEN")
        sCustoOrc.EditText = sx_GetString("R_ORCCUS")
        ' Set after the rows are added, so the stored R_LOC code is placed in a list that already
        ' holds the warehouse codes.
        sArm.EditText = sx_GetString("R_LOC")

        If sx_GetString("R_WARNING") = "S" Then sAvisosCred.Checked = True

        If sx_GetString("R_STOCKS") = "S" Then sAvisosStocks.Checked = True

        If sx_GetString("R_LOG") = "S" Then sActividades.Checked = True

        ' R_INV_TP picks one of six invoice options. W also shows sInvFormat. For X, the field is
        ' shown by sUserDefined_CheckedChanged when the box becomes checked. Any other code leaves
        ' every option as it was.
        If sx_GetString("R_INV_TP") = "B" Then
            sInvBranco.Checked = True
        ElseIf sx_GetString("R_INV_TP") = "P" Then
            sInvPreTipoP.Checked = True
        ElseIf sx_GetString("R_INV_TP") = "L" Then
            sInvPreTipoL.Checked = True
        ElseIf sx_GetString("R_INV_TP") = "E" Then
            sPreTipoE.Checked = True
        ElseIf sx_GetString("R_INV_TP") = "W" Then
            sPScript.Checked = True
            sInvFormat.Visible = True
        ElseIf sx_GetString("R_INV_TP") = "X" Then
            sUserDefined.Checked = True
        End If

        If sx_GetString("R_RCB_TP") = "S" Then sRecibosAuto.Checked = True

        ' R_ACT_STK holds G or F. Any other value checks neither box.
        If sx_GetString("R_ACT_STK") = "G" Then sStocksNaGuia.Checked = True

        If sx_GetString("R_ACT_STK") = "F" Then sStocksNaFactura.Checked = True

        sInvFormat.Text = sx_GetString("R_FORMAT")
        sCambio.Text = sx_GetDouble("R_CAMBIO")
        sIvaCommon.Text = sx_GetDouble("R_TAXDEF")
        sInicio.Text = xx_GetDateString("R_PMC_DT")
        sComm1.Text = sx_GetString("R_COMM_1")
        sComm2.Text = sx_GetString("R_COMM_2")
        sComm3.Text = sx_GetString("R_COMM_3")

        sTransp.Text = sx_GetString("R_TRANSP")
        sCarg.Text = sx_GetString("R_CARG")
        sDCarg.Text = sx_GetString("R_DCARG")

        sBobId.Text = sx_GetString("R_BOB_ID")

        sCliClose.Text = xx_GetDateString("R_MTH_CLO")
        sForClose.Text = xx_GetDateString("R_FOR_CLO")

        sx_Close()

        XUSE(fPCFCNF2, "SHARE")
        sx_GoTop()

        Select Case sx_GetString("R_PROCBOB")
            Case "N"
                rbBobOff.Checked = True
            Case "I"
                rbBobInt.Checked = True
            Case "S"
                rbBobInd.Checked = True
            Case Else
        End Select

        If sx_GetString("R_SHOWKIL") = "S" Then sShowKill.Checked = True

        sFormFct.Text = sx_GetString("R_FORM_FCT")
        sNib.Text = sx_GetString("R_NIB")
        sEcovalor.Text = sx_GetString("R_ECOPROD")
        ' xLoadContadores also fills sTempNum from the same field, so the value from whichever
        ' method runs last stays in the box. sStruNum is loaded only here, although
        ' btnSaveContadores_Click saves it.
        sTempNum.Text = sx_GetString("R_TEMPNUM")
        sStruNum.Text = sx_GetString("R_STRUNUM")

        sx_Close()

    End Function

    ''' <summary>
    ''' The mU* variables take the new control values before any check. They keep those values even
    ''' when the country or licence check rejects the save.
    ''' </summary>
    Private Sub btnSaveUser_Click(sender As Object, e As EventArgs) Handles btnSaveUser.Click

        mUCountry = sCountry.EditText
        mUContrib = Trim(sContrib.Text)
        mUSigla = Trim(sSigla.Text)
        mUCompany = Trim(sCompany1.Text)

        ' Only the four codes offered in the list built by xLoadUser pass this check. For example,
        ' "ESP" is rejected and nothing is written.
        If mUCountry <> "POR" And mUCountry <> "MAD" And mUCountry <> "SPA" And mUCountry <> "ANG" Then
            MsgBox("País/Região tem de ser POR, MAD, SPA ou ANG", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' xVerifyUser gets the trimmed tax number, country, company and acronym. A False result
        ' stops the save before the table is opened.
        If xVerifyUser(mUContrib, mUCountry, mUCompany, mUSigla) = False Then
            MsgBox("Empresa não licenciada - por favor contacte a Beldavel, Lda.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' CDbl throws on empty or non-numeric text, so the capital is converted here, before the
        ' table is opened and its record locked.
        Dim CAPITAL As Double = CDbl(sCapital.Text)

        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        ' The lock must be taken before any sx_Put and is held until sx_Commit. The record
        ' receives the untrimmed control text, not the trimmed values that were checked.
        sx_Rlock(sx_RecNo())
        sx_PutString("R_COUNTRY", Mid(sCountry.EditText, 1, 3))
        sx_PutString("R_COMPANY1", sCompany1.Text)
        sx_PutString("R_COMPANY2", sCompany2.Text)
        sx_PutString("R_SIGLA", sSigla.Text)
        sx_PutString("R_CONTRIB", sContrib.Text)
        sx_PutString("R_ADDR_1", sAddr1.Text)
        sx_PutString("R_ADDR_2", sAddr2.Text)
        sx_PutString("R_ADDR_3", sAddr3.Text)
        sx_PutString("R_PHONES", sPhones.Text)
        sx_PutString("R_TELEX", sTelex.Text)
        sx_PutString("R_FAX", sFax.Text)
        sx_PutDouble("R_CAPITAL", CAPITAL)
        sx_PutString("R_CAP_MOE", scapMoe.Text)
        sx_PutString("R_REG_1", sReg1.Text)
        sx_PutString("R_REG_2", sReg2.Text)
        sx_Commit()  'Liberta registo
        sx_Close()   'Fecha Tabela

        ' mUserCountry changes only after the record has been committed.
        mUserCountry = sCountry.EditText

        MsgBox("Dados do Utilizador foram actualizados", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Loads the company record into the mU* variables and the controls, then builds the four-entry
    ''' country list. EditText is set after the rows exist, so the stored code can match one of
    ''' them.
    ''' </summary>
    Public Function xLoadUser()
        XUSE(fPCFCNF, "SHARE")
        sx_GoTop()

        mUCountry = sx_GetString("R_COUNTRY")
        mUCompany = sx_GetString("R_COMPANY1")
        mUSigla = sx_GetString("R_SIGLA")
        mUContrib = sx_GetString("R_CONTRIB")

        sCompany1.Text = mUCompany
        sCompany2.Text = sx_GetString("R_COMPANY2")
        sSigla.Text = mUSigla
        sContrib.Text = mUContrib
        sAddr1.Text = sx_GetString("R_ADDR_1")
        sAddr2.Text = sx_GetString("R_ADDR_2")
        sAddr3.Text = sx_GetString("R_ADDR_3")
        sPhones.Text = sx_GetString("R_PHONES")
        sTelex.Text = sx_GetString("R_TELEX")
        sFax.Text = sx_GetString("R_FAX")
        ' The Double is shown as text, and btnSaveUser_Click turns it back into a number with
        ' CDbl.
        sCapital.Text = sx_GetDouble("R_CAPITAL")
        scapMoe.Text = sx_GetString("R_CAP_MOE")
        sReg1.Text = sx_GetString("R_REG_1")
        sReg2.Text = sx_GetString("R_REG_2")

        sx_Close()

        sCountry.AllHeaderCaptions = "País/Região"
        sCountry.MaxVisible = 4
        sCountry.AddRow()
        sCountry.ItemText(0, 0) = "POR"
        sCountry.ItemText(0, 1) = "Portugal Continental"
        sCountry.AddRow()
        sCountry.ItemText(1, 0) = "MAD"
        sCountry.ItemText(1, 1) = "Portugal Madeira"
        sCountry.AddRow()
        sCountry.ItemText(2, 0) = "SPA"
        sCountry.ItemText(2, 1) = "Espanha"
        sCountry.AddRow()
        sCountry.ItemText(3, 0) = "ANG"
        sCountry.ItemText(3, 1) = "Angola"

        sCountry.EditText = mUCountry

    End Function

    ''' <summary>
    ''' Reads the document number counters. Unlike the other readers, it calls no sx_GoTop and reads
    ''' wherever XUSE leaves the record pointer.
    ''' </summary>
    Public Function xLoadContadores()

        XUSE(fPCFCNF, "SHARE")
        sInvNum.Text = sx_GetString("R_FACTNUM")
        sVDNum.Text = sx_GetString("R_CASHNUM")
        sNCNum.Text = sx_GetString("R_CREDNUM")
        sNDNum.Text = sx_GetString("R_DEBINUM")
        sOrdNum.Text = sx_GetString("R_ORDENUM")
        sEncNum.Text = sx_GetString("R_ENCNUM")
        sProformaNum.Text = sx_GetString("R_PROFNUM")
        sRecNum.Text = sx_GetString("R_RECNUM")
        sOrcNum.Text = sx_GetString("R_QUOTNUM")
        sTransformNum.Text = sx_GetString("R_TRANSNUM")
        sOFNum.Text = sx_GetString("R_OFANUM")
        sDocInternoNum.Text = sx_GetString("R_FDOCNUM")
        sGRNum.Text = sx_GetString("R_GUIANUM")
        sTrpNum.Text = sx_GetString("R_TRPNUM")
        sReciboProvNum.Text = sx_GetString("R_REPNUM")
        sPagamentoNum.Text = sx_GetString("R_PAGNUM")
        sDocContabNum.Text = sx_GetString("R_DOCNUM")
        sCorteNum.Text = sx_GetString("R_CORNUM")
        sLetraNum.Text = sx_GetString("R_LETNUM")
        sRoloNum.Text = sx_GetString("R_ROLONUM")
        sx_Close()

        XUSE(fPCFCNF2, "SHARE")

        sProcessoNum.Text = sx_GetString("R_PROCNUM")
        sOrcObraNum.Text = sx_GetString("R_ORXNUM")
        sObraNum.Text = sx_GetString("R_OBRNUM")
        sAutoMedNum.Text = sx_GetString("R_MEDNUM")
        ' Overwrites the sTempNum value that xLoadData may already have loaded from the same
        ' field.
        sTempNum.Text = sx_GetString("R_TEMPNUM")
        sx_Close()

    End Function
    ''' <summary>
    ''' Chooses the import form by the value of mContrib. Two specific tax numbers get their own
    ''' forms, and every other value gets the general product import. ShowDialog opens each form
    ''' modally, so this handler waits until it is closed.
    ''' </summary>
    Private Sub miImportaExcel_Click(sender As Object, e As EventArgs) Handles miImportaExcel.Click

        'Este pequeno código apenas serve para carregar o ficheiro de produtos do cliente, uma vez que cada um deles tem uma estrutura
        'completamente diferente, texto completo, logo incluido eventuais vírgulas ou pontos e vírgulas - NÃO UTILIZAR EM MAIS NENHUMA
        'CIRCUNSTÃNCIA

        If mContrib = "502884347" Then
            Dim mVarPCFACP_Actualiza_Clientes_Excel As New PCFACP_Actualiza_Talberel_Excel
            mVarPCFACP_Actualiza_Clientes_Excel.ShowDialog()
        ElseIf mContrib = "509884598" Then
            Dim mVarPCFACP_Actualiza_Clientes_Excel As New PCFACP_Actualiza_Tallator_Excel
            mVarPCFACP_Actualiza_Clientes_Excel.ShowDialog()
        Else
            Dim mVarPCFACP_Actualiza_Clientes_Excel As New PCFACP_Actualiza_Produtos_Excel
            mVarPCFACP_Actualiza_Clientes_Excel.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Counters are written only when mGood equals "Y" after xValidaContadores returns. Otherwise
    ''' nothing is opened or changed.
    ''' </summary>
    Private Sub btnSaveContadores_Click(sender As Object, e As EventArgs) Handles btnSaveContadores.Click
        'GRAVA COMTADORES

        xValidaContadores()

        If mGood = "Y" Then

            XUSE(fPCFCNF, "RW")
            sx_GoTop()
            sx_Rlock(sx_RecNo())
            sx_PutString("R_FACTNUM", sInvNum.Text)
            sx_PutString("R_CASHNUM", sVDNum.Text)
            sx_PutString("R_CREDNUM", sNCNum.Text)
            sx_PutString("R_DEBINUM", sNDNum.Text)
            sx_PutString("R_ORDENUM", sOrdNum.Text)
            sx_PutString("R_ENCNUM", sEncNum.Text)
            sx_PutString("R_PROFNUM", sProformaNum.Text)
            sx_PutString("R_RECNUM", sRecNum.Text)
            sx_PutString("R_QUOTNUM", sOrcNum.Text)
            sx_PutString("R_TRANSNUM", sTransformNum.Text)
            sx_PutString("R_OFANUM", sOFNum.Text)
            sx_PutString("R_FDOCNUM", sDocInternoNum.Text)
            sx_PutString("R_GUIANUM", sGRNum.Text)
            sx_PutString("R_TRPNUM", sTrpNum.Text)
            sx_PutString("R_REPNUM", sReciboProvNum.Text)
            sx_PutString("R_PAGNUM", sPagamentoNum.Text)
            sx_PutString("R_DOCNUM", sDocContabNum.Text)
            sx_PutString("R_CORNUM", sCorteNum.Text)
            sx_PutString("R_LETNUM", sLetraNum.Text)
            sx_PutString("R_ROLONUM", sRoloNum.Text)
            sx_Commit()  'Liberta registo
            sx_Close()   'Fecha Tabela

            ' The second table has its own lock and commit, so the fPCFCNF counters are already
            ' committed before this block starts.
            XUSE(fPCFCNF2, "RW")
            sx_GoTop()
            sx_Rlock(sx_RecNo())
            sx_PutString("R_PROCNUM", sProcessoNum.Text)
            sx_PutString("R_ORXNUM", sOrcObraNum.Text)
            sx_PutString("R_OBRNUM", sObraNum.Text)
            sx_PutString("R_MEDNUM", sAutoMedNum.Text)
            ' R_STRUNUM is saved here but xLoadContadores does not read it back. Its box is filled
            ' by xLoadData.
            sx_PutString("R_STRUNUM", sStruNum.Text)
            sx_PutString("R_TEMPNUM", sTempNum.Text)
            sx_Commit()  'Liberta registo
            sx_Close()   'Fecha Tabela

            MsgBox("Salvou os Contadores", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

        End If

    End Sub

    ''' <summary>
    ''' Writes the parameters back in the same field order that xLoadData reads them. Numeric fields
    ''' get the control text directly, with no conversion before the lock is taken, unlike the
    ''' capital in btnSaveUser_Click.
    ''' </summary>
    Private Sub btnSaveParameters_Click(sender As Object, e As EventArgs) Handles btnSaveParameters.Click
        'GRAVA PARAMETROS

        XUSE(fPCFCNF, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo())

        sx_PutInteger("R_PRODLEN", sProdLen.Text)
        sx_PutInteger("R_CLASS", sFamLen.Text)
        sx_PutInteger("R_DEC", sDec.EditText)
        sx_PutString("R_ORCVEN", sVendaOrc.EditText)
        sx_PutString("R_ORCCUS", sCustoOrc.EditText)

        sx_PutString("R_LOC", sArm.EditText)


        If sAvisosCred.Checked = True Then
            sx_PutString("R_WARNING", "S")
        Else
            sx_PutString("R_WARNING", "N")
        End If

        If sAvisosStocks.Checked = True Then
            sx_PutString("R_STOCKS", "S")
        Else
            sx_PutString("R_STOCKS", "N")
        End If

        If sActividades.Checked = True Then
            sx_PutString("R_LOG", "S")
        Else
            sx_PutString("R_LOG", "N")
        End If
        ' If none of the six invoice options is checked, R_INV_TP is not written and keeps its
        ' stored value.
        If sInvBranco.Checked = True Then
            sx_PutString("R_INV_TP", "B")
        ElseIf sInvPreTipoP.Checked = True Then
            sx_PutString("R_INV_TP", "P")
        ElseIf sInvPreTipoL.Checked = True Then
            sx_PutString("R_INV_TP", "L")
        ElseIf sPreTipoE.Checked = True Then
            sx_PutString("R_INV_TP", "E")
        ElseIf sPScript.Checked = True Then
            sx_PutString("R_INV_TP", "W")
        ElseIf sUserDefined.Checked = True Then
            sx_PutString("R_INV_TP", "X")
        End If

        If sRecibosAuto.Checked = True Then
            sx_PutString("R_RCB_TP", "S")
        Else
            sx_PutString("R_RCB_TP", "N")
        End If

        ' R_ACT_STK is written only when one of the two boxes is checked. If both are checked, G
        ' wins because it is tested first.
        If sStocksNaGuia.Checked = True Then
            sx_PutString("R_ACT_STK", "G")
        ElseIf sStocksNaFactura.Checked = True Then
            sx_PutString("R_ACT_STK", "F")
        End If

        sx_PutString("R_FORMAT", sInvFormat.Text)
        sx_PutDouble("R_CAMBIO", sCambio.Text)
        sx_PutDouble("R_TAXDEF", sIvaCommon.Text)
        ' Dates go back through sx_PutDateString, matching the xx_GetDateString reads in
        ' xLoadData.
        sx_PutDateString("R_PMC_DT", sInicio.Text)

        sx_PutString("R_COMM_1", sComm1.Text)
        sx_PutString("R_COMM_2", sComm2.Text)
        sx_PutString("R_COMM_3", sComm3.Text)

        sx_PutString("R_TRANSP", sTransp.Text)
        sx_PutString("R_CARG", sCarg.Text)
        sx_PutString("R_DCARG", sDCarg.Text)

        sx_PutString("R_BOB_ID", sBobId.Text)

        sx_PutDateString("R_MTH_CLO", sCliClose.Text)
        sx_PutDateString("R_FOR_CLO", sForClose.Text)

        sx_Commit()  'Liberta registo
        sx_Close()   'Fecha Tabela

        XUSE(fPCFCNF2, "RW")
        sx_GoTop()
        sx_Rlock(sx_RecNo())

        ' This mirrors the R_PROCBOB mapping in xLoadData. With no option checked, the stored code
        ' is left unchanged.
        If rbBobOff.Checked Then
            sx_PutString("R_PROCBOB", "N")
        ElseIf rbBobInt.Checked Then
            sx_PutString("R_PROCBOB", "I")
        ElseIf rbBobInd.Checked Then
            sx_PutString("R_PROCBOB", "S")
        End If

        If sShowKill.Checked Then
            sx_PutString("R_SHOWKIL", "S")
        Else
            sx_PutString("R_SHOWKIL", "N")
        End If

        sx_PutString("R_FORM_FCT", sFormFct.Text)
        ' Only the NIB is trimmed before storing. The other text fields keep any surrounding
        ' spaces.
        sx_PutString("R_NIB", Trim(sNib.Text))
        sx_PutString("R_ECOPROD", sEcovalor.Text)
        sx_Commit()
        sx_Close()

        MsgBox("Salvou a Configuração", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' The format field follows this box. When sUserDefined becomes unchecked the field is hidden,
    ''' even if sPScript is now the checked option, although xLoadData shows it for W.
    ''' </summary>
    Private Sub sUserDefined_CheckedChanged(sender As Object, e As EventArgs) Handles sUserDefined.CheckedChanged
        'SE ESCOLHER FATURA COM FORMATO DEFINIDO PELO UTILIZADOR, MOSTRA A JANELA PARA DEFINIÇÃO DE STRING
        If sUserDefined.Checked Then
            sInvFormat.Visible = True
        Else
            sInvFormat.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs both when the user clicks and when xLoadData sets rbBobOff. With bobbin processing off,
    ''' the related controls are hidden, but their values are still saved by
    ''' btnSaveParameters_Click.
    ''' </summary>
    Private Sub rbBobOff_CheckedChanged(sender As Object, e As EventArgs) Handles rbBobOff.CheckedChanged
        'SE A BOBINADEIRA NÃO ESTA A FUNCIONAR ESCONDE OS "CONTROLOS" NO ECRÃ DE CONFIGURAÇÃO
        If rbBobOff.Checked Then
            Label10.Visible = False
            sShowKill.Visible = False
            sBobId.Visible = False
        Else
            Label10.Visible = True
            sShowKill.Visible = True
            sBobId.Visible = True
        End If
    End Sub


End Class
