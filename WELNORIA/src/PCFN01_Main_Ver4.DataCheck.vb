' Checks the company's master and billing data before the audit file is extracted, and writes each
' finding as a line through xWriterBox. The passes run in a fixed order: company identification,
' clients, suppliers, products, invoices with their movement lines, document numbering, movement
' lines on their own, then stored invoice hashes. Each pass opens its tables with SAFT1.xSAFT_USE,
' walks them with the sx_ cursor calls, closes them and reports a count. The invoice, numbering,
' movement and hash passes only cover documents dated from sDt1 to sDt2. Some checks also rewrite
' records, and any pass can be stopped between records through mStop.
Imports Apollo.ApolloAPI
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine



Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Most of these locals are declared As Object, so arithmetic, Mid and comparisons on them are
    ''' late bound and converted at run time. State shared with other members (mStop, mDocTp,
    ''' mStatus, mNumber, mCliName, mTaxaIva and the M_HASH_ and W_HASH_ fields) belongs to the
    ''' class, not to this method.
    ''' </summary>
    Private Sub xVerificaDados()
        Dim W_RESULT = 0
        Dim g, h, Recno, i, j, k, No1, No2, No3, No4, No5, No6, No7, No8, No9, No10, No11, No As Object
        Dim Info, l, wClient, W_Company, W_FD, W_FD_Alfa, W_Activity, W_ADDRESS, W_LOCAL, W_POSTAL, W_COUNTRY, W_CPA, W_CAE As Object
        Dim Start, w_Array_ResComp, w_Residente, W_TX_IVA, W_FT_TX_IVA As Object
        Dim W_SUPP_ADDRESS, W_SUPP_LOCAL, W_SUPP_POSTAL, W_SUPP_COUNTRY, W_FISICAL_ADDRESS, W_FISICAL_LOCAL As Object
        Dim W_FISICAL_POSTAL, W_FISICAL_COUNTRY, W_FT_SIGNATURE, W_FT_SIGNATURE_AD, W_SFISICAL_ADDRESS, W_SFISICAL_LOCAL, W_SFISICAL_POSTAL, W_SFISICAL_COUNTRY As Object
        Dim WW_TOT_NLIQUIDO, WW_TOT_DESCONTO As Object
        Dim X1, TpPreco, W_Produto, nf As Object
        Dim m As Object
        Dim W_FileData, X2, W_FileDataHora As Object
        Dim W_Inicio As Object
        Dim W_LoteTot As Object
        Dim W_BucketDt As Object
        Dim W_EacCode, W_AddrStr As Object
        Dim W_DiaColDt As Object
        Dim W_NumLinhas, W_RowId, W_DebConta, W_CredConta As Object
        Dim W_Data2, W_Data As Object
        Dim W_AccUnico, W_PC_Acc, W_SalCodCta, W_SalDescCta As Object
        Dim W_DataIni, W_DataFim, W_Up, W_TABELA_ISENCAO As Object
        Dim a As Object
        Dim W_MVIVA As Object
        Dim W_MVPRICE As Object
        Dim k1 As Object
        Dim W_FTTOT_PVPC As Object
        Dim k2 As Object
        Dim W_REG_IVA As Object
        Dim W_REG_IVA1 As Object
        Dim k3 As Object
        Dim k4 As Object
        Dim W_MVDIV As Object
        Dim W_REG_DIV As Object
        Dim W_FAC_DIV As Object
        Dim W_FTTOT_DIV As Object
        Dim WW_Cat As Object
        Dim w_Margin As Object
        Dim w_Valor As Object
        Dim WW_ANO_ACT As Object
        Dim WW_PRODUTOS As Object
        Dim WW_TAXAS As Object
        Dim WW_ENC As Object
        Dim W_REG_TOTAL_PROD As Object
        Dim W_REG_TOTAL_SERV As Object
        Dim W_FAC_PROD_NC As Object
        Dim W_FAC_TAXAS As Object
        Dim W_MVPROD, W_MVSERV As Object
        Dim W_OTH_STAT As Object
        Dim Where1 As Object
        Dim WW_ANO As Object
        Dim W2_PRODUTOS As Object
        Dim W2_TAXAS As Object
        Dim W2_ENC As Object
        Dim p As Object
        Dim W2_PRODUTOS_s As Object
        Dim WW_W2_C As Object
        Dim WW_W2_D As Object
        Dim W2_NUMREC_s As Object
        Dim W_ANCDSLD As Object
        Dim W_DIFC As Object
        Dim W_DIFD As Object
        Dim WW_VLRLC As Object
        Dim WW_TOT_PROD_C As Object
        Dim WW_TOT_PROD_D As Object
        Dim W_SIT As Object
        Dim W_Numdocs As Object
        Dim W_LIQUIDOTAXAS As Object
        Dim WW_VLRLD As Object
        Dim WW_TOT_SD As Object
        Dim WW_TOT_SC As Object
        Dim W_SALANT As Object
        Dim WW_BASE_ACTUAL As Object
        Dim W_CENTRALCOMPRAS As Object
        Dim W_CODCC As Object
        Dim W_CODGRP As Object
        Dim W_DT3 As Object
        Dim W_TDESC As Object
        Dim W_TESC As Object
        Dim W_TESCC As Object
        Dim W_CONTAFT As Object
        Dim W_CONTART As Object
        Dim W_DESCTPL As Object
        Dim W_FILTERA As Object
        Dim W_ENTRY As Object
        Dim W_TEK As Object
        Dim W_FL_ARQ As Object
        Dim W_CONTASAF As Object
        Dim W_NOP As Object
        Dim W_ANOINI As Object
        Dim W_DRCR As Object
        Dim W_ANOACT As Object
        Dim W_SADT As Object
        Dim W_SACT As Object
        Dim W_DIFER As Object
        Dim W_Art As Object
        Dim W_SalD, W_SalC As Object
        Dim W_DouDt, W_FirstDt, W_Code, W_CompanyId As Object
        Dim W_Countries, W_ZipType As Object
        Dim W_PostalCod, W_Email, W_Fax, W_DocumentId, W_TelNum As Object
        Dim W_HOME As ULong
        Dim W_VERSION As Object
        Dim W_Row, W_SIN, W_NAME_C As Object
        Dim W_NAME As Object
        Dim W_PG_LINE As Object
        Dim HeaderPart As Object
        Dim W_INFO_RowId As Object
        Dim HeaderPart2 As Object
        Dim WW_W As Object
        Dim W_VDIST, W_VNORMA, W_TYPE_2 As Object
        Dim W_SIGNATURE_AD As Object
        Dim W_NOW, W_LFCR As Object
        Dim W_EAC_M1, W_EAC_M2, W_EAC_M3, W_EAC_M4 As Object
        Dim W_DESCRIPTION, W_ANALYSIS, W_MAX_EACCODE, W_INPUT_EACCODE As Object
        Dim W_INVOICE As Object
        Dim W_NOMULTI As Object
        Dim W_VENDAS, W_WORK As Object
        Dim W_GEN As Object
        Dim W_DATA_ANT As Object
        Dim W_PRIM_DIA_HOST, W_FIM_DIA_HOST As Object
        Dim w_Nano As Object
        Dim W_No_Cat_Proc, W_No_Cat_Cod, w_fixa_cliovo, w_msg_fixa, w_msg_fixa1 As Object
        Dim w_msg_fixa2, w_msg_fixa3, w_msg_fixa4 As Object
        Dim WW_PROD_EMPRESA As Object
        Dim WW_CONTA, WW_DESIGNACAO, WW_COD_PROD, WW_COD_CC, WW_COD_CCLTR2 As Object
        Dim W_FIXA_EACCODE As Integer
        Dim Line_width, D As Single
        Dim y As Single
        Dim Where As Object
        Dim W_ERROS_QT, W_ERROS_FT, W_ERROS_FTL As Object
        Dim w_ErrosStock As Double
        Dim W_PROD_NAME As Object
        Dim W_SFT_TYPE, w_SfMeio As Object
        Dim w_SfNomeCli, w_SfDtoLin, w_SfDtoLinP, w_SfDtoGlobal, w_SfDtoGlobalP As Object
        Dim w_SfDescrLinha, w_SfTipoSerie, nLin, nInd, w_Quant, w_NrUnid, w_DescrUnid As Object
        Dim w_PrUnit, w_ObsS, w_SfNrLinha As Object
        Dim W_DTCANCEL_k, W_DTCANCEL_k1, W_DTCANCEL As Object
        Dim W_LINHA As Object
        Dim W_ERROS_MOV, w_IsencaoIva, wLiniIva As Object
        Dim W_ERROS_REF, w_NrLinha, w_erro_refun As Object
        Dim W_Linha2 As Object
        Dim W_PRO_STOCK, W_LOT_SERV As Object
        Dim W_TOTAL_ERROS As Object
        Dim W_LIVRE, W_LIVRE1 As Object
        Dim W_NUMBER As Object
        Dim W2_NUMBER As Object
        Dim W_TPDOC As Object
        Dim W_ATCUD As Object
        Dim W_CLIENT, W_CLIENT_NAME, W_STOCK_TP, W_INV_DT As Object
        Dim w_ValorEmp As Object
        Dim w_SinClie, w_SinClieNAme, w_MovCli, w_MovDt As Object
        Dim w_MovNumDoc As Object
        Dim w_MovLiNum As Object
        Dim w_MovProd As Object
        Dim w_MovQt As Object
        Dim w_MovIva As Object
        Dim w_MovIsencao As Object
        Dim w_MovObs As Object
        Dim w_tabela_isencoes As Object
        Dim W_DTCANCEL_m, W_DTCANCEL_m1, W_NUMBER_HASH As Object
        Dim W_TYPE As Object
        Dim txIva As Object
        Dim w_DtFt, w_AssDigital, w_AssDigita2, w_AT_ATCUD As Object
        Dim w_AssDig, W_STOCK_MV, w_MovCli1, w_MovNumDoc1, w_MovClicod1, w_MovNumero1, w_MovLinha1 As Object
        Dim w_MovTipoRec, w_MovTipoPrinc, w_MovClicod, w_MovProddsc, w_MovMoeda As Object
        Dim w_MovPrUnit, w_MovdDesc, w_MovTotalNet, w_Local1, w_MovTotalIva, w_MovTotalBruto As Object
        Dim w_MovSerie As Object
        Dim w_MovNumero, w_AT_TAXType, w_AT_STAMPID, w_FT_Acres_VAX_Values As Object
        Dim w_FT_Acres_Code, w_FT_Acres_Code1, w_MovDt1, w_MovObs1, w_MovStatus As Object
        Dim w_NumDocumento, w_Numero, w_SerieDoc, w_SerieNum As Object
        Dim W_TYPE_DOC, W_AD_AT_CODE, W_STATUS As Object
        Dim w_Cliente As Object
        Dim w_Hora, w_NumDtDifer As Object
        Dim i1, w_NumLinhas1 As Object
        Dim w_PrUnitMov1 As Object
        Dim W_SFT_STATUS As Object
        Dim w_Produto1 As Object
        Dim w_Obs As Object
        Dim w_Isento As Object
        Dim w_Responsabilidades As Object
        Dim w_ObsStr As Object
        Dim w_Line As Object
        Dim w_Ivaline As Object
        Dim w_DescoLine As Object
        Dim w_DT_TO_CHK, w_PARAMET_02, w_PARAMET_03, w_PARAMET_04 As Object
        Dim w_PARAMET_01, w_PARAMET_AT, w_PARAMET_08, w_PARAMET_09, w_DataCria As Object
        Dim w_Qt_Product, w_Re_Number, w_First_Ser As Object
        Dim w_Number_Wri, w_ONLYTEST, w_PRODUCT As Object
        Dim w_TpDocument, w_GT_StTp, w_CliNumber, w_Line1, w_Pr_Alpha, w_VatAlpha, w_Pr_UnitV, w_NoDif As Object
        Dim w_FirstDigit, w_LastDigit, w_FirstPar, w_Mod_11, w_DD, w_NumErr, w_TESTESINO, W_FILEREGISTA As Object
        Dim w_hora_start, wform As Object
        Dim W_MATSER, W_NUMLINHA, W_UNIT, W_BITS As Object
        Dim W_RECNO As Double

        ' Shown for the whole run so the operator can set mStop. Each cancel branch hides it
        ' again.
        btnCancel.Visible = True

        W_INVOICE = ""
        ' W_DT_TO_CHK is the start of the date range and is used as a soft-seek key. W_DATA_ANT is
        ' the end of the range. Records whose date is greater than W_DATA_ANT end each dated pass.
        W_DT_TO_CHK = SAFT1.xSAFT_DTOS(sDt1.Value)
        W_DATA_ANT = SAFT1.xSAFT_DTOS(sDt2.Value)


        ' The report starts with the company name and, if the second name field has any non-blank
        ' text, that line as well.
        xWriterBox(sCompany1.Text)
        If Len(Trim(sCompany2.Text)) > 0 Then

            xWriterBox(sCompany2.Text)

        End If

        xWriterBox("-")
        xWriterBox("RobotNet - SAFT-PT versão 1.04_01 (Validação de dados)")
        xWriterBox("Verificação em: " + System.DateTime.Today.ToLongDateString() + " " + System.DateTime.Now.ToShortTimeString())
        xWriterBox("-")

        ' wErros is the error counter for each section. It is not reset after the company checks,
        ' so the client summary also counts any company identification failures.
        Dim wErros As Double = 0
        xWriterBox("Verificando Identificação da Empresa - início...")


        xLabel("Clientes")

        Label22.Text = "Verifica Identificação da Empresa"
        Label22.Refresh()


        If Len(Trim(W_CompanyId)) > 100 Then
            h = "Nome da Empresa tem de ser reduzido para um máximo de 100 caracteres"
            xWriterBox(h)
            wErros = wErros + 1
        End If
        If Len(Trim(W_Code)) > 60 Then
            h = "Sigla tem de ser reduzido para um máximo de 60 caracteres"
            xWriterBox(h)
            wErros = wErros + 1
        End If
        ' The company checks only read form fields. Each failed rule writes one message and adds
        ' one to wErros, and nothing is corrected.
        If Len(Trim(sSaftId.Text)) = 0 Then
            h = "Registo tem de ser entrado: Nome da Conservatória + espaço + Número do Registo Comercial"
            xWriterBox(h)
            wErros = wErros + 1
        End If
        ' After trimming, the tax number must be exactly 9 characters and the postal code exactly
        ' 8. Only the length is tested here, not the digits.
        If Len(Trim(sContrib.Text)) <> 9 Then
            h = "Número de Contribuinte tem de ter 9 caracteres"
            xWriterBox(h)
            wErros = wErros + 1
        End If
        If Len(Trim(sPostal.Text)) <> 8 Then
            h = "Código Postal tem de ter 8 caracteres"
            xWriterBox(h)
            wErros = wErros + 1
        End If
        If Len(Trim(sPhones.Text)) = 0 Then
            h = "Telefone tem de ser entrado"
            xWriterBox(h)
            wErros = wErros + 1
        End If
        If Len(Trim(sFax.Text)) = 0 Then
            h = "Fax tem de ser entrado"
            xWriterBox(h)
            wErros = wErros + 1
        End If

        xWriterBox("-")


        xWriterBox("Verificando ficheiro de Clientes - início...")


        xLabel("Clientes")

        Label22.Text = "Verifica Clientes"
        Label22.Refresh()

        ' The client table is opened "RW" because this pass can write corrections back: a blank
        ' country and spaces inside the tax number.
        SAFT1.xSAFT_USE(fNORVALIA, "RW")

        ' The pass walks every client from top to bottom in the NORVALIA1 order, with no date
        ' limit.
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        i = 0

        Do While sx_Eof() = 0
            ' DoEvents every 10 records keeps the form responsive and lets btnCancel set mStop
            ' between records.
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1

            ' On cancel, sx_CloseAll releases every open table area, the button is hidden, and
            ' mStop is cleared so the next run does not stop at once. The rest of the report is
            ' not written.
            If (mStop = True) Then
                sx_CloseAll()
                h = "***** Interrompido pelo Operador"
                xWriterBox(h)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If

            ' j holds the tax number and is checked further down. The client code is shown in
            ' Label21 as progress.
            j = Trim(Trim(sx_GetString("C_SIN")))
            W_CLIENT_NAME = Trim(sx_GetString("C_CLIENT"))


            wClient = sx_GetString("C_CLIENT")
            Label21.Text = W_CLIENT_NAME
            Label21.Refresh()
            W_NAME = sx_GetString("C_NAME")
            If Len(Trim(W_NAME)) = 0 Then
                h = W_CLIENT_NAME & " cliente sem Nome"
                xWriterBox(h)
                wErros = wErros + 1
            Else
                W_NAME = SAFT1.xEncodeString(Trim(W_NAME))
            End If

            ' A blank country is set to "PORTUGAL" and reported as corrected, but it is not
            ' counted as an error. Because of this, the country tests that follow see "PORTUGAL".
            If Len(Trim(sx_GetString("C_COUNTRY"))) = 0 Then
                h = wClient & "País não pode ser deixado em branco - CORRIGIDO!"
                sx_PutString("C_COUNTRY", "PORTUGAL")
                xWriterBox(h)
            End If

            ' The three Replace calls remove every space in one go, since Replace already
            ' substitutes all occurrences. The cleaned value is written back while the record is
            ' locked and then committed. In this client pass the fix is reported but not counted.
            If (Len(Trim(j)) > 0) And (InStr(j, Space(1)) > 0) Then
                h = W_CLIENT_NAME & " Nº de contribuinte com espaços " & j & " - CORRIGIDO!"
                xWriterBox(h)

                j = Replace(j, Space(1), "")
                j = Replace(j, Space(1), "")
                j = Replace(j, Space(1), "")

                sx_Rlock(sx_RecNo())
                sx_PutString("C_SIN", j)
                sx_Commit()

            End If

            ' A tax number of the wrong length is reported only when the country is PORTUGAL and
            ' the number is not blank. Foreign and blank tax numbers are left alone.
            If Trim(sx_GetString("C_COUNTRY")) = "PORTUGAL" And Len(Trim(j)) > 0 And Len(Trim(j)) <> 9 Then
                h = wClient & "País PORTUGAL, nº de contribuinte tem de ter 9 caracteres " & j
                xWriterBox(h)
                wErros = wErros + 1
            End If

            ' D is a Single, so True is stored as -1 and False as 0. It stays True unless the
            ' check digit below fails, and a tax number that is not 9 characters long never
            ' reaches that test.
            D = True
            If Trim(sx_GetString("C_COUNTRY")) = "PORTUGAL" And Len(Trim(j)) = 9 Then
                ' Each digit is read with Val, so a character that is not a digit counts as 0
                ' instead of raising an error.
                No2 = Val(Mid(j, 1, 1))
                No3 = Val(Mid(j, 2, 1))
                No4 = Val(Mid(j, 3, 1))
                No5 = Val(Mid(j, 4, 1))
                No6 = Val(Mid(j, 5, 1))
                No7 = Val(Mid(j, 6, 1))
                No8 = Val(Mid(j, 7, 1))
                No9 = Val(Mid(j, 8, 1))
                No10 = Val(Mid(j, 9, 1))
                ' Mod-11 check: the first eight digits are weighted 9 down to 2. For example,
                ' 123456789 gives 9+16+21+24+25+24+21+16 = 156.
                W_ANCDSLD = No2 * 9 + No3 * 8 + No4 * 7 + No5 * 6 + No6 * 5 + No7 * 4 + No8 * 3 + No9 * 2
                ' The remainder comes from Int division. For 156, Int(156/11) is 14 and 156 - 154
                ' leaves W_DIFC = 2.
                No11 = Int(W_ANCDSLD / 11)
                W_DIFC = W_ANCDSLD - No11 * 11

                ' When the remainder is 0 or 1, the ninth digit must be 0. Otherwise it must be 11
                ' minus the remainder: for 123456789 that is 11 - 2 = 9, which matches the last
                ' digit, so the number is valid.
                If W_DIFC = 0 Or W_DIFC = 1 Then
                    If No10 <> 0 Then
                        D = False
                    End If
                Else
                    If No10 <> 11 - W_DIFC Then
                        D = False
                    End If
                End If
            End If
            If D = False Then
                h = wClient & "País PORTUGAL, nº de contribuinte inválido " & j
                xWriterBox(h)
                wErros = wErros + 1
            End If

            sx_Skip(1)

        Loop

        ' sx_Close closes only the table area in use, the client table. The next pass opens its
        ' own table.
        sx_Close()

        If wErros = 0 Then
            h = "Ficheiro de Clientes OK"
            xWriterBox(h)
        Else
            h = "Ficheiro de Clientes com " + CStr(wErros) + " erro(s)/aviso(s)"
            xWriterBox(h)
        End If

        xWriterBox("")

        xWriterBox("Verificando ficheiro de Fornecedores - início...")

        xLabel("Fornecedores")

        Label22.Text = "Verifica Fornecedores"
        Label22.Refresh()

        ' From this point each section resets wErros, so each summary counts only its own
        ' findings.
        wErros = 0

        ' The supplier pass follows the same rules as the client pass, except that a tax number
        ' with spaces is also counted as an error, not only reported.
        SAFT1.xSAFT_USE(fPCFFOR, "RW")

        sx_SetOrder(sx_TagArea("PCFFOR1"))
        sx_GoTop()
        i = 0

        Do While sx_Eof() = 0
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1
            If (mStop = True) Then
                sx_CloseAll()
                h = "***** Interrompido pelo Operador"
                xWriterBox(h)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            ' Messages in this pass start with the supplier code in F_SUPPLIER. Suppliers have no
            ' separate name variable; F_NAME is only tested for blank.
            W_SIN = Trim(sx_GetString("F_SUPPLIER"))
            W_NAME_C = sx_GetString("F_SUPPLIER")
            Label21.Text = W_SIN
            Label21.Refresh()
            If Len(Trim(Trim(sx_GetString("F_NAME")))) = 0 Then
                h = W_SIN & " fornecedor sem Nome"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            If Len(Trim(sx_GetString("F_COUNTRY"))) = 0 Then
                h = W_NAME_C & "País não pode ser deixado em branco - CORRIGIDO!"
                sx_PutString("F_COUNTRY", "PORTUGAL")
                xWriterBox(h)
            End If

            j = Trim(sx_GetString("F_SIN"))


            If (Len(Trim(j)) > 0) And (InStr(j, Space(1)) > 0) Then
                h = W_NAME_C & " Nº de contribuinte com espaços " & j & " - CORRIGIDO!"
                xWriterBox(h)
                wErros = wErros + 1

                j = Replace(j, Space(1), "")
                j = Replace(j, Space(1), "")
                j = Replace(j, Space(1), "")
                sx_Rlock(sx_RecNo())
                sx_PutString("F_SIN", j)
                sx_Commit()

            End If

            If Trim(sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(j)) > 0 And Len(Trim(j)) <> 9 Then
                h = W_NAME_C & "País PORTUGAL, nº de contribuinte tem de ter 9 caracteres " & j
                xWriterBox(h)
                wErros = wErros + 1
            End If

            D = True
            If Trim(sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(j)) = 9 Then
                No2 = Val(Mid(j, 1, 1))
                No3 = Val(Mid(j, 2, 1))
                No4 = Val(Mid(j, 3, 1))
                No5 = Val(Mid(j, 4, 1))
                No6 = Val(Mid(j, 5, 1))
                No7 = Val(Mid(j, 6, 1))
                No8 = Val(Mid(j, 7, 1))
                No9 = Val(Mid(j, 8, 1))
                No10 = Val(Mid(j, 9, 1))
                W_ANCDSLD = No2 * 9 + No3 * 8 + No4 * 7 + No5 * 6 + No6 * 5 + No7 * 4 + No8 * 3 + No9 * 2
                No11 = Int(W_ANCDSLD / 11)
                W_DIFC = W_ANCDSLD - No11 * 11

                If W_DIFC = 0 Or W_DIFC = 1 Then
                    If No10 <> 0 Then
                        D = False
                    End If
                Else
                    If No10 <> 11 - W_DIFC Then
                        D = False
                    End If
                End If
            End If
            If D = False Then
                h = W_NAME_C & "País PORTUGAL, nº de contribuinte inválido " & j
                xWriterBox(h)
                wErros = wErros + 1
            End If

            sx_Skip(1)

        Loop

        sx_Close()

        If wErros = 0 Then
            h = "Ficheiro de Fornecedores OK"
            xWriterBox(h)
        Else
            h = "Ficheiro de Fornecedores com " + CStr(wErros) + " erro(s)/aviso(s)"
            xWriterBox(h)
        End If

        xWriterBox("")
        xWriterBox("Verificando ficheiro de Produtos - início...")

        xLabel("Produtos")

        Label22.Text = "Verifica Produtos"
        Label22.Refresh()

        wErros = 0

        ' Products are opened "SHARE" because this pass only reads them and never writes.
        SAFT1.xSAFT_USE(fPCFPRO, "SHARE")

        sx_SetOrder(sx_TagArea("PCFPRO1"))
        sx_GoTop()
        i = 0

        Do While sx_Eof() = 0
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1

            If (mStop = True) Then
                sx_CloseAll()
                h = "***** Interrompido pelo Operador"
                xWriterBox(h)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If

            W_PRODUCT = Trim(sx_GetString("P_PRODUCT"))

            Label21.Text = W_PRODUCT
            Label21.Refresh()

            W_PROD_NAME = Trim(sx_GetString("P_NAME"))

            If Len(Trim(W_PROD_NAME)) = 0 Then
                h = W_PRODUCT & " produto sem Nome"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            ' A blank name fails both this rule and the one above, so it adds two to the count.
            If Len(Trim(W_PROD_NAME)) < 2 Then
                h = W_PRODUCT & " Nome tem de ter pelo menos 2 carateres"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            W_MATSER = sx_GetString("P_MATSER")

            ' P_MATSER must be one of P, S or O. InStr finds a single letter inside "PSO"; any
            ' longer value that is not a part of "PSO" fails.
            If InStr("PSO", W_MATSER) = 0 Then
                h = W_PRODUCT & " Produto com classificação inválida (tem de ser P=Produto, S=Serviços ou O=Outros)"
                xWriterBox(h)
                wErros = wErros + 1
            End If


            sx_Skip(1)

        Loop

        sx_Close()

        If wErros = 0 Then
            h = "Ficheiro de Produtos OK"
            xWriterBox(h)
        Else
            h = "Ficheiro de Produtos com " + CStr(wErros) + " erro(s)/aviso(s)"
            xWriterBox(h)
        End If

        xWriterBox("")
        xWriterBox("Verificando ficheiro de Faturas - início...")

        Label22.Text = "Verifica Faturas"
        Label22.Refresh()

        ' W_STOCK, W_TESTESINO and W_FILEREGISTA keep the area handles returned by xSAFT_USE. The
        ' pass moves between invoice headers, movement lines and products by passing these handles
        ' to sx_Select.
        Dim W_STOCK = 0
        wErros = 0

        ' Each sx_SetOrder applies to the table that was just opened. Invoices use PCFFCT3, and
        ' the soft seek below treats it as ordered by invoice date.
        W_TESTESINO = SAFT1.xSAFT_USE(fPCFFCT, "RW")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        ' PCFMOV2 is searched with "2" plus the document number, so each invoice's lines can be
        ' reached directly.
        W_FILEREGISTA = SAFT1.xSAFT_USE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOV2"))

        W_STOCK = SAFT1.xSAFT_USE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' The invoice area must be selected again, because opening the other two tables changed
        ' the current area.
        sx_Select(CShort(W_TESTESINO))
        ' Soft seek places the cursor on the first record whose key is at or after the start date,
        ' even when no record has exactly that date.
        sx_SetSoftSeek(True)
        sx_Seek(W_DT_TO_CHK)
        sx_SetSoftSeek(False)
        ' If the first record found is already past the end date, the cursor is moved to the
        ' bottom and one step further. That sets Eof, so the loop does not run. The same step ends
        ' the loop after every skip below.
        If sx_GetString("F_INV_DT") > W_DATA_ANT Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        i = 0

        Do While sx_Eof() = 0

            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1

            If (mStop = True) Then
                sx_CloseAll()
                h = "***** Interrompido pelo Operador"
                xWriterBox(h)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If


            ' These header fields are read for every invoice in the range. The checks that follow
            ' the type filter still use mNumber and W_CLIENT.
            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            W_STOCK_MV = sx_GetString("F_STOCK_TP")
            mNumber = sx_GetString("F_NUMBER")
            W_CLIENT = sx_GetString("F_CLIENT")

            ' Client, name, tax number and time-format checks apply only to types F, C, D, G, T
            ' and $, with status B, C, D or X, and stock flag "S". The date, time, "ZZ",
            ' cancellation and line checks below run on every record in range.
            If InStr("FCDGT$", mDocTp) > 0 And InStr("BCDX", mStatus) And W_STOCK_MV = "S" Then
                W_CLIENT = sx_GetString("F_CLIENT")

                mNumber = sx_GetString("F_NUMBER")
                Label21.Text = mNumber
                Label21.Refresh()


                ' Delivery documents (types G and T) with status B or C need a transport
                ' authorization code in F_AT_CODE.
                If InStr("GT", mDocTp) > 0 And InStr("BC", mStatus) And Len(Trim(sx_GetString("F_AT_CODE"))) = 0 Then
                    h = W_CLIENT & " " & CStr(mNumber) & " Guia de Remessa/Transporte sem autorização de transporte da AT"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                ' Any non-zero miscellaneous amount in F_DIV is rejected.
                If sx_GetDouble("F_DIV") <> 0 Then
                    h = W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " Valor de Diversos não é permitido"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                W_CLIENT = Trim(sx_GetString("F_CLIENT"))

                If Len(Trim(W_CLIENT)) = 0 Then
                    h = mNumber + " falta Código de Cliente"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                mCliName = Trim(sx_GetString("F_NAME"))
                If Len(Trim(mCliName)) = 0 Then
                    h = W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " falta Nome de Cliente"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If


                ' Loading times with one hour digit get a leading zero and are written back. For
                ' example, "9:30" becomes "0" + "9:30" = "09:30". Times whose second character is
                ' not ":" are left as they are.
                No = sx_GetString("F_CARG_HR")
                If Mid(No, 2, 1) = ":" Then
                    No = "0" + Mid(No, 1, 4)
                    sx_PutString("F_CARG_HR", No)
                End If

                No = sx_GetString("F_DCARG_HR")
                If Mid(No, 2, 1) = ":" Then
                    No = "0" + Mid(No, 1, 4)
                    sx_PutString("F_DCARG_HR", No)
                End If
                ' The Portuguese check here differs from the client pass: a blank tax number also
                ' fails the length test, and each check-digit failure is reported on its own
                ' branch.
                j = Trim(sx_GetString("F_SIN"))

                j = Trim(sx_GetString("F_SIN"))

                If Trim(sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(j)) <> 9 Then
                    h = "País PORTUGAL, " & W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " Contribuinte inválido " & Trim(j)
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                If Trim(sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(j)) = 9 Then
                    No2 = Val(Mid(j, 1, 1))
                    No3 = Val(Mid(j, 2, 1))
                    No4 = Val(Mid(j, 3, 1))
                    No5 = Val(Mid(j, 4, 1))
                    No6 = Val(Mid(j, 5, 1))
                    No7 = Val(Mid(j, 6, 1))
                    No8 = Val(Mid(j, 7, 1))
                    No9 = Val(Mid(j, 8, 1))
                    No10 = Val(Mid(j, 9, 1))
                    W_ANCDSLD = No2 * 9 + No3 * 8 + No4 * 7 + No5 * 6 + No6 * 5 + No7 * 4 + No8 * 3 + No9 * 2
                    No11 = Int(W_ANCDSLD / 11)
                    W_DIFC = W_ANCDSLD - No11 * 11

                    If W_DIFC = 0 Or W_DIFC = 1 Then
                        If No10 <> 0 Then
                            h = "País PORTUGAL, " & W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " Contribuinte inválido " & Trim(j)
                            xWriterBox(h)
                            wErros = wErros + 1
                        End If
                    Else
                        If No10 <> 11 - W_DIFC Then
                            h = "País PORTUGAL, " & W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " Contribuinte inválido " & Trim(j)
                            xWriterBox(h)
                            wErros = wErros + 1
                        End If
                    End If
                End If
            End If

            ' The creation date F_DATE counts as missing when its first two characters are blanks.
            If Mid(sx_GetString("F_DATE"), 1, 2) = Space(2) Then
                h = W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " sem Data de Emissão do documento"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            W_FileData = sx_GetString("F_TIME")

            If Len(Trim(W_FileData)) = 0 Then
                h = W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " sem Hora de Emissão do documento"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            ' Both dates are compared as the strings returned by xx_GetDateString. A document date
            ' earlier than its creation date is reported.
            If xx_GetDateString("F_INV_DT") < xx_GetDateString("F_DATE") Then
                h = W_CLIENT & " " & CStr(mNumber) & " data do documento " & xx_GetDateString("F_INV_DT") & " menor que data de adiçao do documento " & xx_GetDateString("F_DATE")
                xWriterBox(h)
                wErros = wErros + 1
            End If

            ' Numbers that start with "ZZ" are reported wherever they fall in the range.
            If Mid(mNumber, 1, 2) = "ZZ" Then
                h = W_CLIENT & " " & CStr(mNumber) & " " & xx_GetDateString("F_INV_DT") & " documento temporário fechado?!"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            ' A document with status D must have a reason in F_MOTIVO.
            If mStatus = "D" And Len(Trim(sx_GetString("F_MOTIVO"))) = 0 Then
                h = W_CLIENT & " " & CStr(mNumber) & " " & " documento anulado sem ter sido indicado o Motivo"
                xWriterBox(h)
                wErros = wErros + 1
            End If

            ' F_DOWN, the header's global discount, is kept before switching areas. Once the line
            ' area is selected, header fields can no longer be read.
            W_SALANT = sx_GetDouble("F_DOWN")
            sx_Select(CShort(W_FILEREGISTA))

            ' This seek has no soft seek. The loop condition stops at the first line whose type or
            ' number differs, or at Eof.
            sx_Seek("2" + mNumber)
            W_LINHA = 0

            ' The loop goes through every line of this invoice. Each line can trigger several
            ' independent messages.
            Do While sx_GetString("A_TYPE") = "2" And sx_GetString("A_NUMBER") = mNumber And sx_Eof() = 0
                W_PRODUCT = sx_GetString("A_PRODUCT")
                W_NUMLINHA = sx_GetString("A_LINHA")

                ' A line is "valued" only when both quantity and unit price are positive. The
                ' number of valued lines in W_LINHA decides the "no valued lines" message after
                ' the loop.
                If sx_GetDouble("A_QUANT") > 0 And sx_GetDouble("A_UNIT") > 0 Then
                    W_LINHA = W_LINHA + 1
                    W_PRODUCT = sx_GetString("A_PRODUCT")
                    W_NUMLINHA = sx_GetString("A_LINHA")

                    ' The product table is selected to look up the code. Eof after the seek means
                    ' the product code is not in the product table.
                    sx_Select(CShort(W_STOCK))
                    sx_Seek(W_PRODUCT)
                    If sx_Eof() Then
                        h = W_CLIENT & " " & CStr(mNumber) & "/" & W_NUMLINHA & " " & Trim(W_PRODUCT) & " não existe no PCFPRO"
                        xWriterBox(h)
                        wErros = wErros + 1
                    End If

                    ' The line area must be selected again before the line fields are read or
                    ' sx_Skip runs. Otherwise the skip would move the product cursor.
                    sx_Select(CShort(W_FILEREGISTA))
                End If

                ' A negative quantity is always reported. A zero quantity leaves out every VAT
                ' check below.
                If sx_GetDouble("A_QUANT") < 0 Then '09/12/2015
                    h = W_CLIENT & " " & CStr(mNumber) & "/" & W_NUMLINHA & " " & Trim(W_PRODUCT) & " Quantidade menor que zero"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                If sx_GetDouble("A_QUANT") <> 0 Then
                    WW_W = sx_GetDouble("A_DESCT")
                    W_MVIVA = sx_GetDouble("A_IVA")
                    W_MVDIV = sx_GetString("A_OBS")
                    w_IsencaoIva = sx_GetString("A_ISENTO")
                    ' A zero-VAT line with blank notes in A_OBS fails both this rule and the
                    ' length rule below, so it counts twice.
                    If W_MVIVA = 0 And Len(Trim(W_MVDIV)) = 0 Then
                        h = W_CLIENT & " " & CStr(mNumber) & "/" & W_NUMLINHA & " " & Trim(W_PRODUCT) & " IVA a zero sem justificação"
                        xWriterBox(h)
                        wErros = wErros + 1
                    End If

                    If W_MVIVA = 0 And Len(Trim(W_MVDIV)) < 6 Then
                        h = W_CLIENT & " " & CStr(mNumber) & "/" & W_NUMLINHA & " " & Trim(W_PRODUCT) & " justificação de isenção de IVA < 6 caracteres"
                        xWriterBox(h)
                        wErros = wErros + 1
                    End If

                    ' sAno.Text is compared as a string. From "2023" onward the accepted exemption
                    ' list no longer contains M08.
                    If sAno.Text >= "2023" Then
                        W_TABELA_ISENCAO = "M01_M02_M04_M05_M06_M07_M09_M10_M11_M12_M13_M14_M15_M16_M19_M20_M21_M25_M30_M31_M32_M33_M40_M41_M42_M43_M99"
                    Else
                        W_TABELA_ISENCAO = "M01_M02_M04_M05_M06_M07_M08_M09_M10_M11_M12_M13_M14_M15_M16_M19_M20_M21_M25_M30_M31_M32_M33_M40_M41_M42_M43_M99"
                    End If
                    ' The exemption code in A_ISENTO must appear as a substring of the list. A
                    ' partial match such as "M0" also passes.
                    If W_MVIVA = 0 And InStr(W_TABELA_ISENCAO, w_IsencaoIva) = 0 Then 'incluido M43 30/08/22

                        h = W_CLIENT & " " & CStr(mNumber) & "/" & W_NUMLINHA & " " & Trim(W_PRODUCT) & " código de isenção de IVA em falta ou inválido " & w_IsencaoIva

                        xWriterBox(h)
                        wErros = wErros + 1
                    End If

                    ' The global and line discount conflict is only checked on line "002" and only
                    ' when both amounts are positive.
                    If W_SALANT > 0 And WW_W > 0 And sx_GetString("A_LINHA") = "002" Then

                        h = W_CLIENT & " " & CStr(mNumber) & "/" & W_NUMLINHA & " " & Trim(W_PRODUCT) & " Desconto Global e desconto de Linha simultaneos. SAFT ERROR"
                        xWriterBox(h)
                        wErros = wErros + 1
                    End If

                End If

                sx_Skip(1)
            Loop
            ' Back on the invoice header, so the fields in the message and the skip refer to the
            ' invoice, not its lines.
            sx_Select(CShort(W_TESTESINO))
            If W_LINHA = 0 Then
                h = Trim(sx_GetString("F_CLIENT")) + " " + sx_GetString("F_NUMBER") + " " & xx_GetDateString("F_INV_DT") & " Documento sem linhas valorizadas. Recno:" & Str(sx_RecNo())
                xWriterBox(h)
                wErros = wErros + 1
            End If
            ' The same end-of-range test as before the loop. The first invoice dated after
            ' W_DATA_ANT forces Eof and ends the pass.
            sx_Skip(1)

            If sx_Eof() = 0 Then
                If sx_GetString("F_INV_DT") > W_DATA_ANT Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        Loop

        ' sx_CloseAll closes the invoice, movement and product areas together.
        sx_CloseAll()

        If wErros = 0 Then
            h = "Ficheiro de Faturas OK"
            xWriterBox(h)
        Else
            h = "Ficheiro de Faturas com " + CStr(wErros) + " erro(s)/aviso(s)"
            xWriterBox(h)
        End If

        xWriterBox("")


        xWriterBox("Verificando numeração dos documentos - início...")

        Label22.Text = "Verifica Numeração"
        Label22.Refresh()

        W_NUMBER = ""
        Label21.Text = ""
        Label21.Refresh()

        ' PCFFCT6 is searched with type followed by start date, so each document type forms its
        ' own block in that order.
        W_TESTESINO = SAFT1.xSAFT_USE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT6"))

        ' Checks numbering for types "$", "F", "C" and "D" in that order. No goes from 1 to 4, and
        ' the Select below sets the next type.
        ' The error count covers all document types, so the summary after the loop counts them all.
        wErros = 0
        No = 1
        W_TYPE_2 = "$"
        Do Until No >= 5
            sx_Select(CShort(W_TESTESINO))

            sx_SetSoftSeek(True)
            ' Soft seek lands on the first document of the current type that is dated at or after
            ' the start date. If none exists, it lands on the next type or at the end.
            sx_Seek(W_TYPE_2 & W_DT_TO_CHK)
            sx_SetSoftSeek(False)

            ' W_LIVRE is the 3-character series prefix of the first document found. Only documents
            ' with this prefix are checked for this type; other series of the same type are not
            ' walked.
            W_LIVRE = Mid$(sx_GetString("F_NUMBER"), 1, 3)

            i = 0

            W_TYPE = sx_GetString("F_TYPE")

            ' W_LIVRE1 starts as the 5-digit number after the prefix. If the seek landed on
            ' another type, Eof is forced so this type is skipped.
            If sx_GetString("F_TYPE") = W_TYPE_2 Then
                W_LIVRE1 = CInt(Mid$(sx_GetString("F_NUMBER"), 4, 5))
            Else
                sx_GoBottom()
                sx_Skip(1)
            End If

            ' Each pass compares the next record with the one just left. W_NUMBER keeps the
            ' previous number and W_CLIENT_NAME keeps its date for the "missing" message.
            Do While Mid(sx_GetString("F_NUMBER"), 1, 3) = W_LIVRE And sx_GetString("F_TYPE") = W_TYPE_2 And Not sx_Eof()

                W_NUMBER = sx_GetString("F_NUMBER")
                W_CLIENT_NAME = xx_GetDateString("F_INV_DT")
                ' Step ahead first, then compare the new record with the previous one.
                sx_Skip(1)

                If (sx_Eof() = 0) Then

                    ' A later date or a different prefix forces Eof, which ends this type's inner
                    ' loop. The checks below are then skipped.
                    If sx_GetString("F_INV_DT") > W_DATA_ANT Or Mid(sx_GetString("F_NUMBER"), 1, 3) <> W_LIVRE Then
                        sx_GoBottom()
                        sx_Skip(1)

                    End If

                End If


                ' The gap and duplicate checks run only while the cursor is on a record of the
                ' same series.
                If Not (Mid(sx_GetString("F_NUMBER"), 1, 3) <> W_LIVRE Or sx_Eof()) Then

                    ' The expected next number is the prefix plus the previous number + 1, padded
                    ' to 5 digits. For example, with W_LIVRE1 = 41, CStr(100001 + 41) is "100042",
                    ' Mid from position 2 gives "00042", and the expected number is the prefix
                    ' followed by "00042".
                    W2_NUMBER = W_LIVRE + Mid(CStr(100001 + W_LIVRE1), 2, 5)
                    mNumber = sx_GetString("F_NUMBER")
                    Label21.Text = W_TYPE_2 & " " & mNumber
                    Label21.Refresh()

                    ' The same number twice in a row is reported as a duplicate, and the gap test
                    ' is skipped for that record.
                    If mNumber = W_NUMBER Then
                        wErros = wErros + 1
                        h = sx_GetString("F_CLIENT") + " " + mNumber + " " & xx_GetDateString("F_INV_DT") & " Sit:" & mStatus & " documento duplicado"
                        xWriterBox(h)
                    Else

                        ' A number other than the expected one is reported once as missing, even
                        ' when several numbers are missing. The number reported is the one
                        ' expected after the previous document.
                        If W2_NUMBER <> CStr(mNumber) Then
                            wErros = wErros + 1
                            h = W2_NUMBER & " " & DTOS(W_CLIENT_NAME) & " falta documento"
                            xWriterBox(h)
                        End If

                    End If

                    ' The next expected number is based on the number actually found. After a gap,
                    ' numbering continues from the new value instead of reporting every later
                    ' document.
                    W_LIVRE1 = CInt(Mid$(sx_GetString("F_NUMBER"), 4, 5))

                End If

            Loop

            ' If the inner loop stopped early, this walks forward to Eof or to the end date.
            ' Either way the type's scan is closed before the next type is searched.
            Do Until sx_Eof()
                sx_Skip(1)
                If sx_Eof() Then
                    Exit Do
                End If

                If sx_GetString("F_INV_DT") > W_DATA_ANT Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            Loop

            ' After the fourth type, No reaches 5 and the outer loop ends. The Select has no
            ' branch for 5.
            No = No + 1
            Select Case No
                Case 2
                    W_TYPE_2 = "F"
                Case 3
                    W_TYPE_2 = "C"
                Case 4
                    W_TYPE_2 = "D"
            End Select

        Loop

        sx_CloseAll()

        If wErros = 0 Then
            h = "Numeração OK"
            xWriterBox(h)
        Else
            h = "Numeração com " + CStr(wErros) + " erro(s)/aviso(s)"
            xWriterBox(h)
        End If

        xWriterBox("")

        xWriterBox("Verificando ficheiro de Movimentos - início...")

        Label22.Text = "Verifica Movimentos"
        Label22.Refresh()

        wErros = 0

        ' The movement pass reads PCFMOV by date through PCFMOV5, independently of the invoice
        ' headers.
        W_FILEREGISTA = SAFT1.xSAFT_USE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV5"))
        sx_SetSoftSeek(True)
        sx_Seek(W_DT_TO_CHK)
        sx_SetSoftSeek(False)
        ' Same range handling as the invoice pass: an empty range forces Eof at once, and the
        ' first line past W_DATA_ANT ends the loop.
        If sx_GetString("A_DATE") > W_DATA_ANT Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        i = 0

        Do While sx_Eof() = 0
            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1

            If (mStop = True) Then
                sx_CloseAll()
                h = "***** Interrompido pelo Operador"
                xWriterBox(h)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If

            W_TPDOC = sx_GetString("A_DOC_TP")

            ' Only lines of documents F, C, D and $ with A_TYPE "2" are checked here. Temporary
            ' "ZZ" documents are left out of this pass.
            If InStr("FCD$", W_TPDOC) > 0 And sx_GetString("A_TYPE") = "2" And Mid(sx_GetString("A_NUMBER"), 1, 2) <> "ZZ" Then
                W_CLIENT = sx_GetString("A_CLIENT")
                W_NUMBER = sx_GetString("A_NUMBER")
                W_LINHA = sx_GetString("A_Linha")
                Label21.Text = W_NUMBER & "/" & W_LINHA
                Label21.Refresh()

                W_PRODUTO = sx_GetString("A_PRODUCT")
                W_QUANT = sx_GetDouble("A_QUANT")
                W_UNIT = sx_GetDouble("A_UNIT")

                ' A line with a quantity and a price but no product code is reported. A text-only
                ' line with zero quantity or zero price passes.
                If Len(Trim(W_PRODUTO)) = 0 And W_QUANT <> 0 And W_UNIT <> 0 Then
                    h = W_CLIENT & " " & W_NUMBER & ":" & W_LINHA & " Linha valorizada sem Código de Produto"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                mTaxaIva = sx_GetDouble("A_IVA")

                ' A_IVA must be one of the rates in this list, 0 included. Any other value,
                ' including a fractional one, is reported with its rate.
                If mTaxaIva <> 23 And
                mTaxaIva <> 22 And
                mTaxaIva <> 18 And
                mTaxaIva <> 16 And
                mTaxaIva <> 9 And
                mTaxaIva <> 4 And
                mTaxaIva <> 21 And
                 mTaxaIva <> 20 And
                mTaxaIva <> 13 And
                mTaxaIva <> 12 And
                mTaxaIva <> 6 And
                mTaxaIva <> 5 And
                mTaxaIva <> 0 Then
                    h = W_CLIENT & " " & W_NUMBER & " linha " & W_LINHA & ": item com Iva a " & CStr(mTaxaIva) & "%"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If


                ' Unlike the invoice pass, this rule tests only that A_OBS is blank. It ignores
                ' the exemption code and the minimum length.
                If Len(Trim(W_PRODUTO)) > 0 And W_QUANT <> 0 And mTaxaIva = 0 And Len(Trim(sx_GetString("A_OBS"))) = 0 Then
                    h = W_CLIENT & " " & W_NUMBER & " linha " & W_LINHA & ": item com Iva = 0% sem indicação do motivo da isenção"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If

                ' A valued line with a product code must carry a sales unit in A_UN.
                If Len(Trim(W_PRODUTO)) > 0 And W_QUANT <> 0 And W_UNIT <> 0 And Len(Trim(sx_GetString("A_UN"))) = 0 Then
                    h = W_CLIENT & " " & W_NUMBER & " linha " & W_LINHA & ": Unidades de venda em branco"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If
                ' Any line in range with status "A" is reported, whatever its other fields hold.
                If sx_GetString("A_STATUS") = "A" Then
                    h = W_CLIENT & " " & W_NUMBER & " " & W_LINHA & " na situação A"
                    xWriterBox(h)
                    wErros = wErros + 1
                End If
            End If


            sx_Skip(1)

            If sx_Eof() = 0 Then
                If sx_GetString("A_DATE") > W_DATA_ANT Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        Loop

        sx_Close()

        If wErros = 0 Then
            h = "Ficheiro de Movimentos OK"
        Else
            h = "Ficheiro de Movimentos com " + CStr(wErros) + " erro(s)/aviso(s)"
        End If

        xWriterBox(h)
        xWriterBox("")



        xWriterBox("Verificando Assinaturas digitais - início...")

        Label22.Text = "Verifica Assinaturas"
        Label22.Refresh()

        ' The hash pass opens the tables again in "SHARE" mode and walks invoices by date in
        ' PCFFCT3, the same way as the invoice pass.
        W_TESTESINO = SAFT1.xSAFT_USE(fPCFFCT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFCT3"))

        W_FILEREGISTA = SAFT1.xSAFT_USE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOV2"))


        sx_Select(CShort(W_TESTESINO))
        sx_SetSoftSeek(True)
        sx_Seek(W_DT_TO_CHK)
        sx_SetSoftSeek(False)
        If sx_GetString("F_INV_DT") > W_DATA_ANT Then
            sx_GoBottom()
            sx_Skip(1)
        End If
        i = 0
        wErros = 0

        Do While sx_Eof() = 0

            If i Mod 10 = 0 Then
                Application.DoEvents()
            End If
            i = i + 1

            If (mStop = True) Then
                sx_CloseAll()
                h = "***** Interrompido pelo Operador"
                xWriterBox(h)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If


            mDocTp = sx_GetString("F_TYPE")
            mStatus = sx_GetString("F_STATUS")
            mNumber = sx_GetString("F_NUMBER")

            Label21.Text = mNumber
            Label21.Refresh()
            ' Hashes are checked for the same types and statuses as the invoice pass, but without
            ' the stock flag condition.
            If InStr("FCD$GT", mDocTp) > 0 And InStr("BCDX", mStatus) Then
                ' Documents whose 5-digit number is "00001" are skipped, so the first document of
                ' each series is never hash-checked.
                If Mid(mNumber, 4, 5) <> "00001" Then
                    ' The record number is saved so the cursor can be brought back to this invoice
                    ' after xOpenSSL2.
                    W_RECNO = sx_RecNo()
                    W_STRING_REG = Trim(sx_GetString("F_HASH_STR"))
                    W_HASH_REG = Trim(sx_GetString("F_HASH"))
                    W_BITS = Trim(sx_GetString("F_BITS"))
                    ' The hash globals are cleared first, so a value left from the previous
                    ' invoice cannot match this one's stored F_HASH.
                    M_HASH_STR = ""
                    M_HASH_CODE = ""
                    W_PREV_HASH = ""
                    ' SAFT1.xOpenSSL2 is given the record number. Afterwards its result in
                    ' M_HASH_CODE is compared with the stored hash.
                    mResult = SAFT1.xOpenSSL2(W_RECNO)
                    ' Order and position are restored because the comparison, the messages and the
                    ' sx_Skip below all need the cursor on this invoice in date order.
                    sx_SetOrder(sx_TagArea("PCFFCT3"))
                    sx_Go(CInt(W_RECNO))

                    ' Both sides are trimmed before comparing. A mismatch is counted; a match is
                    ' listed as "HASH OK" but not counted.
                    If Trim(M_HASH_CODE) <> Trim(W_HASH_REG) Then
                        h = sx_GetString("F_CLIENT") + " " + sx_GetString("F_NUMBER") + " " & xx_GetDateString("F_INV_DT") & " Sit:" & mStatus & " Assinatura inválida" & Str(sx_RecNo())
                        xWriterBox(h)
                        wErros = wErros + 1

                    Else
                        h = sx_GetString("F_CLIENT") + " " + sx_GetString("F_NUMBER") + " " & xx_GetDateString("F_INV_DT") & " HASH OK"
                        xWriterBox(h)
                    End If

                End If
            End If

            ' Same end-of-range handling as the other dated passes.
            sx_Skip(1)

            If sx_Eof() = 0 Then
                If sx_GetString("F_INV_DT") > W_DATA_ANT Then
                    sx_GoBottom()
                    sx_Skip(1)
                End If
            End If

        Loop

        ' Both areas opened for the hash pass are closed before the final summary.
        sx_CloseAll()
        xWriterBox(" ")

        If wErros = 0 Then
            h = "Assinaturas digitais da Faturação OK"
        Else
            h = "Assinaturas digitais da Faturação  " + CStr(wErros) + " erro(s)/aviso(s)"
        End If

        xWriterBox(h)
        xWriterBox("")

        xWriterBox("Terminou a verificação de dados")

        ' Only runs when no pass was cancelled. The log stays on the form and the message box
        ' marks the end of the check.
        h = "No caso de ocorrência de erros, por favor, corrija antes de proceder à Extracção e Envio do SAFT"

        xWriterBox(h)
        Label22.Text = ""
        Label22.Refresh()
        Label21.Text = ""
        Label21.Refresh()
        MsgBox("Terminou a Verificação", MsgBoxStyle.Information, wform)


    End Sub
End Class
