' Runs a pre-export check of accounting data before the SAF-T file is built. It checks, in order,
' the company identification, customers, suppliers, products, invoices and their lines, document
' numbering per type, invoice lines by date, and each invoice's stored digital signature, writing
' each finding to the report through xWriterBox. MaxErr counts the findings of each section and
' drives its "OK" or "n erro(s)" summary line. Every table section opens its file with xSAFT_USE,
' sets an Apollo index tag and walks the records; the date-bound sections soft-seek to mStartDate
' and stop past mEndDate by jumping to end of file. Some checks also write corrections back to the
' records, and the loops poll mStop so the operator can cancel.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports C1.Win.C1FlexGrid
Imports Apollo
Imports System.Security.Cryptography


Partial Public Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments: reads the date range from sDt1/sDt2 and the company fields from the
    ''' form, and reports only through xWriterBox, the Label21/Label22 progress labels and a closing
    ''' message box.
    ''' </summary>
    Private Sub xVerificaDados()

        ' Late-bound Object locals; with Option Strict Off, comparisons and arithmetic on them are
        ' resolved at run time, so a string field compared with a number is converted implicitly.
        Dim bannerA As Object
        Dim sigla As Object
        Dim buff As Object
        Dim xBuff As Object
        Dim sDoc As Object
        Dim sDocTp As Object
        Dim sStatus As Object
        Dim sStockTp As Object
        Dim sClient As Object
        Dim returnCode As Object
        Dim sNumber As Object
        Dim sCargaHr As Object
        Dim sDCargaHr As Object
        Dim i1 As Object
        Dim i2 As Object
        Dim i3 As Object
        Dim i4 As Object
        Dim i5 As Object
        Dim i6 As Object
        Dim i7 As Object
        Dim p1 As Object
        Dim p2 As Object
        Dim numberValid As Object
        Dim resto As Object
        Dim divinteira As Object
        Dim xProduct As Object
        Dim sMatSer As Object
        Dim numMot As Object
        Dim mClient As Object
        Dim mdesctot As Object
        Dim mDescT As Object
        Dim mObs As Object
        Dim sLn As Object
        Dim nI As Object
        Dim nQt As Object
        Dim nID As Object
        Dim sPr As Object
        Dim msContrib As Object
        Dim xIsen As Object
        Dim xIsento As Object
        Dim mDesc As Object
        Dim pValor As Object
        Dim areaFct As Object
        Dim areaMov As Object
        Dim areaPro As Object
        Dim sDocT As Object
        Dim sCddy As Object
        Dim BuffDt As Object
        ' Per-section counter of errors and warnings, reset at the start of each section and
        ' printed in that section's summary line.
        Dim MaxErr As Double = 0
        ' The cancel button is shown for the run; clicking it is expected to set mStop, which
        ' every record loop polls.
        btnCancel.Visible = True
        ' The range bounds are kept as strings and later compared with F_INV_DT and A_DATE using
        ' string comparison, so the range filtering only works if this format sorts the same way
        ' as the stored dates.
        mStartDate = xSAFT_DTOS(sDt1.Value)
        mEndDate = xSAFT_DTOS(sDt2.Value)
        ' Report header: company name, the optional second name line, title and the time of the
        ' check.
        xWriterBox(sCompany1.Text)
        If Len(Trim(sCompany2.Text)) > 0 Then xWriterBox(sCompany2.Text)
        xWriterBox("-")
        xWriterBox("JalvoTro - SAFT-PT versão 1.04_01 (Validação de dados)")
        xWriterBox("Verificação em: " & Date.Today.ToLongDateString & " " & Date.Now.ToShortTimeString)
        xWriterBox("-")
        ' check identification
        xWriterBox("Verificando Identificação da Empresa - início...")
        xLabel("Clientes")
        Label22.Text = "Verifica Identificação da Empresa"
        Label22.Refresh()
        If VB.Len(Trim(bannerA)) > 100 Then
            buff = "Nome da Empresa tem de ser reduzido para um máximo de 100 caracteres"
            xWriterBox((buff))
            MaxErr += 1
        End If
        If VB.Len(Trim(sigla)) > 60 Then
            buff = "Sigla tem de ser reduzido para um máximo de 60 caracteres"
            xWriterBox((buff))
            MaxErr += 1
        End If
        ' The commercial registry field only has to be non-blank; its format is described in the
        ' message but not checked.
        If VB.Len(Trim(sSaftId.Text)) = 0 Then
            buff = "Registo tem de ser entrado: Nome da Conservatória + espaço + Número do Registo Comercial"
            xWriterBox((buff))
            MaxErr += 1
        End If
        ' Length is tested after trimming, so padded entries count only their visible characters;
        ' the digits themselves are not validated here.
        If VB.Len(Trim(sContrib.Text)) <> 9 Then
            buff = "Número de Contribuinte tem de ter 9 caracteres"
            xWriterBox((buff))
            MaxErr += 1
        End If
        ' Only the length of the postal code is checked, exactly 8 characters after trimming.
        If VB.Len(Trim(sPostal.Text)) <> 8 Then
            buff = "Código Postal tem de ter 8 caracteres"
            xWriterBox((buff))
            MaxErr += 1
        End If
        If VB.Len(Trim(sPhones.Text)) = 0 Then
            buff = "Telefone tem de ser entrado"
            xWriterBox((buff))
            MaxErr += 1
        End If
        If Len(Trim(sFax.Text)) = 0 Then
            buff = "Fax tem de ser entrado"
            xWriterBox(buff)
            MaxErr += 1
        End If
        'checkvalidity
        xWriterBox("-")
        xWriterBox("Verificando ficheiro de Clientes - início...")
        xLabel("Clientes")
        Label22.Text = "Verifica Clientes"
        Label22.Refresh()
        ' The counter restarts here, so the company identification findings above appear only as
        ' single messages and are not part of any summary count.
        MaxErr = 0
        ' Customers are opened read-write because blank countries and tax numbers with spaces are
        ' corrected in place.
        xSAFT_USE(fNORVALIA, "RW")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
        ApolloAPI.sx_GoTop()
        i = 0
        ' Walks every customer in NORVALIA1 order, with no date filter.
        While ApolloAPI.sx_Eof() = 0
            ' Yields to the message loop on records 0, 10, 20 and so on, so the labels repaint and
            ' a click on the cancel button can set mStop.
            If i Mod 10 = 0 Then Application.DoEvents()
            i += 1
            ' On cancel, all work areas are closed and mStop is cleared so the next run starts
            ' clean; nothing after this point runs.
            If mStop Then
                ApolloAPI.sx_CloseAll()
                buff = "***** Interrompido pelo Operador"
                xWriterBox(buff)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            ' The trimmed tax number is used by all checks below; mDesc keeps the untrimmed code,
            ' so its trailing padding separates the code from the message text.
            msContrib = Trim(ApolloAPI.sx_GetString("C_SIN"))
            mClient = Trim(ApolloAPI.sx_GetString("C_CLIENT"))
            mDesc = ApolloAPI.sx_GetString("C_CLIENT")
            Label21.Text = mClient
            Label21.Refresh()
            returnCode = ApolloAPI.sx_GetString("C_NAME")
            ' A blank name is counted as an error; otherwise the name is only passed through
            ' xEncodeString and the result is not used further in this loop.
            If Len(Trim(returnCode)) = 0 Then
                buff = mClient & " cliente sem Nome"
                xWriterBox(buff)
                MaxErr += 1
            Else
                returnCode = xEncodeString(Trim(returnCode))
            End If
            ' A blank country is overwritten with PORTUGAL and reported but not counted, so the
            ' later PORTUGAL-only checks then apply to this customer.
            If Len(Trim(ApolloAPI.sx_GetString("C_COUNTRY"))) = 0 Then
                buff = mDesc & "País não pode ser deixado em branco - CORRIGIDO!"
                ApolloAPI.sx_PutString("C_COUNTRY", "PORTUGAL")
                xWriterBox((buff))
            End If
            ' Spaces inside the tax number are removed, then the record is locked, written and
            ' committed; for customers this correction is reported but not counted in MaxErr.
            If Len(Trim(msContrib)) > 0 And InStr((msContrib), Space(1)) > 0 Then
                buff = mClient & " Nº de contribuinte com espaços " & msContrib & " - CORRIGIDO!"
                xWriterBox(buff)
                msContrib = Replace(msContrib, Space(1), "")
                msContrib = Replace(msContrib, Space(1), "")
                msContrib = Replace(msContrib, Space(1), "")
                ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())
                ApolloAPI.sx_PutString("C_SIN", (msContrib))
                ApolloAPI.sx_Commit()
            End If
            ' Empty tax numbers skip this check, so a Portuguese customer without a number is not
            ' reported here.
            If Trim(ApolloAPI.sx_GetString("C_COUNTRY")) = "PORTUGAL" And Len(Trim(msContrib)) > 0 And Not Len(Trim(msContrib)) = 9 Then
                buff = mDesc & "País PORTUGAL, nº de contribuinte tem de ter 9 caracteres " & msContrib
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' numberValid starts True for every record and stays True unless the check-digit test
            ' below runs and fails, so foreign or wrong-length numbers never reach the "inválido"
            ' message.
            numberValid = True
            If Trim(ApolloAPI.sx_GetString("C_COUNTRY")) = "PORTUGAL" And Len(Trim((msContrib))) = 9 Then
                ' Val turns each character into a digit; a non-digit character yields 0, so
                ' letters are weighted as zeros rather than rejected.
                i1 = Val(VB.Mid((msContrib), 1, 1))
                i2 = Val(VB.Mid((msContrib), 2, 1))
                i3 = Val(VB.Mid((msContrib), 3, 1))
                i4 = Val(VB.Mid((msContrib), 4, 1))
                i5 = Val(VB.Mid((msContrib), 5, 1))
                i6 = Val(VB.Mid((msContrib), 6, 1))
                i7 = Val(VB.Mid((msContrib), 7, 1))
                p1 = Val(VB.Mid((msContrib), 8, 1))
                p2 = Val(VB.Mid((msContrib), 9, 1))
                ' Check-digit sum: the first eight digits weighted 9 down to 2. For 123456789 the
                ' sum is 9+16+21+24+25+24+21+16 = 156.
                numMot = i1 * 9 + i2 * 8 + i3 * 7 + i4 * 6 + i5 * 5 + i6 * 4 + i7 * 3 + p1 * 2
                ' Integer quotient then subtraction gives the remainder modulo 11; for 156,
                ' Int(156/11) = 14 and 156 - 154 = 2.
                divinteira = Int(numMot / 11)
                resto = numMot - (divinteira * 11)
                ' A remainder of 0 or 1 requires a final digit of 0; otherwise the final digit
                ' must be 11 minus the remainder, so 156 needs 9 and 123456789 passes.
                If resto = 0 Or resto = 1 Then
                    If p2 <> 0 Then numberValid = False
                Else
                    If p2 <> 11 - resto Then numberValid = False
                End If
            End If
            If numberValid = False Then
                buff = mDesc & "País PORTUGAL, nº de contribuinte inválido " & msContrib
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' Next customer; the loop ends when sx_Skip moves past the last record of the index.
            ApolloAPI.sx_Skip(1)
        End While
        ApolloAPI.sx_Close()
        ' Summary for the customer section; the corrections marked CORRIGIDO are not counted, so a
        ' file with only those can still report OK.
        If MaxErr = 0 Then
            buff = "Ficheiro de Clientes OK"
            xWriterBox((buff))
        Else
            buff = "Ficheiro de Clientes com " & MaxErr & " erro(s)/aviso(s)"
            xWriterBox((buff))
        End If
        xWriterBox("")
        ' check Suppliers
        xWriterBox("Verificando ficheiro de Fornecedores - início...")
        xLabel("Fornecedores")
        Label22.Text = "Verifica Fornecedores"
        Label22.Refresh()
        MaxErr = 0
        ' Suppliers are opened read-write for the same in-place corrections as customers.
        xSAFT_USE(fPCFFOR, "RW")    '      -- fornecedores
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFOR1")) 'F_SUPPLIER
        ApolloAPI.sx_GoTop()
        i = 0
        While ApolloAPI.sx_Eof() = 0
            If i Mod 10 = 0 Then Application.DoEvents()
            i += 1
            If mStop Then
                ApolloAPI.sx_CloseAll()
                buff = "***** Interrompido pelo Operador"
                xWriterBox(buff)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            sClient = Trim(ApolloAPI.sx_GetString("F_SUPPLIER"))
            mDesc = ApolloAPI.sx_GetString("F_SUPPLIER")
            Label21.Text = sClient
            Label21.Refresh()
            If VB.Len(Trim(ApolloAPI.sx_GetString("F_NAME"))) = 0 Then
                buff = sClient & " fornecedor sem Nome"
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' Same blank-country correction as for customers, reported without counting.
            If Len(Trim(ApolloAPI.sx_GetString("F_COUNTRY"))) = 0 Then
                buff = mDesc & "País não pode ser deixado em branco - CORRIGIDO!"
                ApolloAPI.sx_PutString("F_COUNTRY", "PORTUGAL")
                xWriterBox((buff))
            End If
            msContrib = Trim(ApolloAPI.sx_GetString("F_SIN"))
            ' Unlike the customer loop, removing spaces from a supplier tax number is also counted
            ' in MaxErr.
            If Len(Trim(msContrib)) > 0 And InStr((msContrib), Space(1)) > 0 Then
                buff = mDesc & " Nº de contribuinte com espaços " & msContrib & " - CORRIGIDO!"
                xWriterBox(buff)
                MaxErr += 1
                msContrib = Replace(msContrib, Space(1), "")
                msContrib = Replace(msContrib, Space(1), "")
                msContrib = Replace(msContrib, Space(1), "")
                ApolloAPI.sx_Rlock(ApolloAPI.sx_RecNo())
                ApolloAPI.sx_PutString("F_SIN", (msContrib))
                ApolloAPI.sx_Commit()
            End If
            ' Same length and check-digit rules as the customer loop, applied to F_SIN after the
            ' space removal above.
            If Trim(ApolloAPI.sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(msContrib)) > 0 And Not Len(Trim(msContrib)) = 9 Then
                buff = mDesc & "País PORTUGAL, nº de contribuinte tem de ter 9 caracteres " & msContrib
                xWriterBox(buff)
                MaxErr += 1
            End If
            numberValid = True
            If Trim(ApolloAPI.sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(msContrib)) = 9 Then
                i1 = Val(VB.Mid(msContrib, 1, 1))
                i2 = Val(VB.Mid(msContrib, 2, 1))
                i3 = Val(VB.Mid(msContrib, 3, 1))
                i4 = Val(VB.Mid(msContrib, 4, 1))
                i5 = Val(VB.Mid(msContrib, 5, 1))
                i6 = Val(VB.Mid(msContrib, 6, 1))
                i7 = Val(VB.Mid(msContrib, 7, 1))
                p1 = Val(VB.Mid(msContrib, 8, 1))
                p2 = Val(VB.Mid(msContrib, 9, 1))
                numMot = i1 * 9 + i2 * 8 + i3 * 7 + i4 * 6 + i5 * 5 + i6 * 4 + i7 * 3 + p1 * 2
                divinteira = Int(numMot / 11)
                resto = numMot - (divinteira * 11)
                ' Remainder 0 or 1 needs check digit 0; any other remainder r needs 11 - r.
                If resto = 0 Or resto = 1 Then
                    If p2 <> 0 Then numberValid = False
                Else
                    If p2 <> 11 - resto Then numberValid = False
                End If
            End If
            If numberValid = False Then
                buff = mDesc & "País PORTUGAL, nº de contribuinte inválido " & msContrib
                xWriterBox(buff)
                MaxErr += 1
            End If
            ApolloAPI.sx_Skip(1)
        End While
        ApolloAPI.sx_Close()
        If MaxErr = 0 Then
            buff = "Ficheiro de Fornecedores OK"
            xWriterBox((buff))
        Else
            buff = "Ficheiro de Fornecedores com " & MaxErr & " erro(s)/aviso(s)"
            xWriterBox((buff))
        End If
        xWriterBox("")
        ' check products
        xWriterBox("Verificando ficheiro de Produtos - início...")
        xLabel("Produtos")
        Label22.Text = "Verifica Produtos"
        Label22.Refresh()
        MaxErr = 0
        ' Products are only read, so the table is opened shared.
        xSAFT_USE(fPCFPRO, "SHARE")    ' SAFTPT02-produtos
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1")) 'P_PRODUCT+P_COD
        ApolloAPI.sx_GoTop()
        i = 0
        While ApolloAPI.sx_Eof() = 0
            If i Mod 10 = 0 Then Application.DoEvents()
            i += 1
            If mStop Then
                ApolloAPI.sx_CloseAll()
                buff = "***** Interrompido pelo Operador"
                xWriterBox(buff)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            sPr = Trim(ApolloAPI.sx_GetString("P_PRODUCT"))
            Label21.Text = sPr
            Label21.Refresh()
            returnCode = Trim(ApolloAPI.sx_GetString("P_NAME"))
            If VB.Len(Trim(returnCode)) = 0 Then
                buff = sPr & " produto sem Nome"
                xWriterBox(buff)
                MaxErr += 1
            End If

            ' An empty name also has fewer than 2 characters, so a nameless product produces both
            ' messages and adds 2 to MaxErr.
            If Len(Trim(returnCode)) < 2 Then
                buff = sPr & " Nome tem de ter pelo menos 2 carateres"
                xWriterBox(buff)
                MaxErr += 1
            End If
            sMatSer = ApolloAPI.sx_GetString("P_MATSER")
            ' P_MATSER passes when it is found inside "PSO"; InStr returns 1 for an empty search
            ' string, so a blank classification is not reported.
            If InStr("PSO", (sMatSer)) = 0 Then
                buff = sPr & " Produto com classificação inválida (tem de ser P=Produto, S=Serviços ou O=Outros)"
                xWriterBox(buff)
                MaxErr += 1
            End If

            ApolloAPI.sx_Skip(1)
        End While
        ApolloAPI.sx_Close()
        If MaxErr = 0 Then
            buff = "Ficheiro de Produtos OK"
            xWriterBox(buff)
        Else
            buff = "Ficheiro de Produtos com " & MaxErr & " erro(s)/aviso(s)"
            xWriterBox(buff)
        End If
        xWriterBox("")
        ' check invoice info
        xWriterBox("Verificando ficheiro de Faturas - início...")
        Label22.Text = "Verifica Faturas"
        Label22.Refresh()
        MaxErr = 0
        ' Three work areas are open at once for invoices, their lines and products; xSAFT_USE
        ' returns each area number so the loop can switch between them with sx_Select.
        areaFct = xSAFT_USE(fPCFFCT, "RW")    '      -- Faturas
        ' Each sx_SetOrder applies to the area just opened, so the tag is set right after each
        ' open.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT3"))
        areaMov = xSAFT_USE(fPCFMOV, "RW")    '      -- Movimentos das faturas
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFMOV2")) ' A_TYPE+A_NUMBER
        areaPro = xSAFT_USE(fPCFPRO, "SHARE")    ' SAFTPT02-produtos
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFPRO1")) 'P_PRODUCT+P_COD
        ' Products was opened last and is the current area, so invoices must be reselected before
        ' seeking.
        ApolloAPI.sx_Select(areaFct)
        ' Soft seek places the pointer on the first invoice whose key is at or after mStartDate,
        ' even when no key matches exactly; it is switched off again right after.
        ApolloAPI.sx_SetSoftSeek(-1)
        ApolloAPI.sx_Seek(mStartDate)
        ApolloAPI.sx_SetSoftSeek(0)
        ' If the first invoice found is already after mEndDate, the pointer is moved past the last
        ' record so the loop does not run.
        If ApolloAPI.sx_GetString("F_INV_DT") > mEndDate Then
            ApolloAPI.sx_GoBottom()
            ApolloAPI.sx_Skip(1)
        End If
        i = 0
        While ApolloAPI.sx_Eof() = 0
            If i Mod 10 = 0 Then System.Windows.Forms.Application.DoEvents()
            i += 1
            If mStop Then
                ApolloAPI.sx_CloseAll()
                buff = "***** Interrompido pelo Operador"
                xWriterBox(buff)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            mDocTp = ApolloAPI.sx_GetString("F_TYPE")
            sStatus = ApolloAPI.sx_GetString("F_STATUS")
            sStockTp = ApolloAPI.sx_GetString("F_STOCK_TP")  ' SAZONAL
            sClient = ApolloAPI.sx_GetString("F_CLIENT")
            mNumber = ApolloAPI.sx_GetString("F_NUMBER")
            ' Header checks apply only to types F, C, D, G, T and $ with status B, C, D or X and
            ' stock type "S"; the InStr result on sStatus acts as True when nonzero. The date,
            ' time, temporary-number, motive and line checks further down apply to every invoice
            ' in the range.
            If InStr("FCDGT$", mDocTp) > 0 And InStr("BCDX", sStatus) And sStockTp = "S" Then
                sClient = ApolloAPI.sx_GetString("F_CLIENT")
                mNumber = ApolloAPI.sx_GetString("F_NUMBER")
                Label21.Text = mNumber
                Label21.Refresh()
                ' Guides of type G or T with status B or C must carry an AT transport code.
                If InStr("GT", mDocTp) > 0 And InStr("BC", sStatus) And VB.Len(Trim(ApolloAPI.sx_GetString("F_AT_CODE"))) = 0 Then
                    buff = sClient & " " & mNumber & " Guia de Remessa/Transporte sem autorização de transporte da AT"
                    xWriterBox(buff)
                    MaxErr += 1
                End If

                ' Any nonzero F_DIV amount is reported.
                If ApolloAPI.sx_GetDouble("F_DIV") <> 0 Then
                    buff = sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " Valor de Diversos não é permitido"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                sClient = Trim(ApolloAPI.sx_GetString("F_CLIENT"))
                If VB.Len(Trim(sClient)) = 0 Then
                    buff = mNumber & " falta Código de Cliente"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                If VB.Len(Trim(ApolloAPI.sx_GetString("F_NAME"))) = 0 Then
                    buff = sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " falta Nome de Cliente"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                sCargaHr = ApolloAPI.sx_GetString("F_CARG_HR")
                ' A one-digit hour such as "9:30" has ":" in position 2 and is rewritten as "0" &
                ' "9:30" = "09:30" in the invoice record; two-digit hours are left unchanged.
                If VB.Mid(sCargaHr, 2, 1) = ":" Then
                    sCargaHr = "0" & VB.Mid(sCargaHr, 1, 4)
                    ApolloAPI.sx_PutString("F_CARG_HR", (sCargaHr))
                End If
                sDCargaHr = ApolloAPI.sx_GetString("F_DCARG_HR")
                ' Same zero-padding for the second hour field, F_DCARG_HR.
                If VB.Mid(sDCargaHr, 2, 1) = ":" Then
                    sDCargaHr = "0" & VB.Mid(sDCargaHr, 1, 4)
                    ApolloAPI.sx_PutString("F_DCARG_HR", (sDCargaHr))
                End If
                ' check client VAT number (if country is PT)

                msContrib = Trim(ApolloAPI.sx_GetString("F_SIN"))

                msContrib = Trim(ApolloAPI.sx_GetString("F_SIN"))

                ' Unlike the customer and supplier loops, a Portuguese invoice with an empty tax
                ' number is also reported here, since only the length is tested.
                If Trim(ApolloAPI.sx_GetString("F_COUNTRY")) = "PORTUGAL" And Not Len(Trim(msContrib)) = 9 Then
                    buff = "País PORTUGAL, " & sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " Contribuinte inválido " & Trim(msContrib)
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                ' Same modulo-11 check-digit test as above, reporting each failure directly
                ' instead of through numberValid.
                If Trim(ApolloAPI.sx_GetString("F_COUNTRY")) = "PORTUGAL" And Len(Trim(msContrib)) = 9 Then
                    i1 = Val(VB.Mid(msContrib, 1, 1))
                    i2 = Val(VB.Mid(msContrib, 2, 1))
                    i3 = Val(VB.Mid(msContrib, 3, 1))
                    i4 = Val(VB.Mid(msContrib, 4, 1))
                    i5 = Val(VB.Mid(msContrib, 5, 1))
                    i6 = Val(VB.Mid(msContrib, 6, 1))
                    i7 = Val(VB.Mid(msContrib, 7, 1))
                    p1 = Val(VB.Mid(msContrib, 8, 1))
                    p2 = Val(VB.Mid(msContrib, 9, 1))
                    numMot = i1 * 9 + i2 * 8 + i3 * 7 + i4 * 6 + i5 * 5 + i6 * 4 + i7 * 3 + p1 * 2
                    divinteira = Int(numMot / 11)
                    resto = numMot - (divinteira * 11)
                    If resto = 0 Or resto = 1 Then
                        If p2 <> 0 Then
                            buff = "País PORTUGAL, " & sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " Contribuinte inválido " & Trim(msContrib)
                            xWriterBox(buff)
                            MaxErr += 1
                        End If
                    Else
                        If p2 <> 11 - resto Then
                            buff = "País PORTUGAL, " & sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " Contribuinte inválido " & Trim(msContrib)
                            xWriterBox(buff)
                            MaxErr += 1
                        End If
                    End If
                End If
            End If
            ' The issue date counts as missing when its first two characters are spaces.
            If Mid(ApolloAPI.sx_GetString("F_DATE"), 1, 2) = VB.Space(2) Then
                buff = sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " sem Data de Emissão do documento"
                xWriterBox(buff)
                MaxErr += 1
            End If
            If VB.Len(Trim(ApolloAPI.sx_GetString("F_TIME"))) = 0 Then
                buff = sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " sem Hora de Emissão do documento"
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' Compares the two formatted date strings, so the result follows string order of the
            ' xx_GetDateString output.
            If xx_GetDateString("F_INV_DT") < xx_GetDateString("F_DATE") Then
                buff = sClient & " " & mNumber & " data do documento " & xx_GetDateString("F_INV_DT") & " menor que data de adiçao do documento " & xx_GetDateString("F_DATE")
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' Numbers starting with "ZZ" are treated as temporary documents and reported when they
            ' appear in the range.
            If Mid(mNumber, 1, 2) = "ZZ" Then
                buff = sClient & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " documento temporário fechado?!"
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' Status D documents must have a motive filled in.
            If sStatus = "D" And Len(Trim(ApolloAPI.sx_GetString("F_MOTIVO"))) = 0 Then
                buff = sClient & " " & mNumber & " " & " documento anulado sem ter sido indicado o Motivo"
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' The document-level discount is read now, before switching to the lines area, because
            ' the line loop compares it with each line's own discount.
            mdesctot = ApolloAPI.sx_GetDouble("F_DOWN")
            ApolloAPI.sx_Select(areaMov)
            ' PCFMOV2 is keyed on A_TYPE + A_NUMBER, so "2" plus the invoice number lands on this
            ' invoice's first line; the loop condition stops at the first line of another type or
            ' number, or at end of file.
            ApolloAPI.sx_Seek("2" & mNumber)
            ' nID counts the lines with positive quantity and positive unit price; an invoice with
            ' none is reported after the loop.
            nID = 0
            While ApolloAPI.sx_GetString("A_TYPE") = "2" And ApolloAPI.sx_GetString("A_NUMBER") = mNumber And ApolloAPI.sx_Eof() = 0
                sPr = ApolloAPI.sx_GetString("A_PRODUCT")
                sLn = ApolloAPI.sx_GetString("A_LINHA")
                ' Only priced lines are looked up in the products table; landing at end of file
                ' after the seek means the product code was not found.
                If ApolloAPI.sx_GetDouble("A_QUANT") > 0 And ApolloAPI.sx_GetDouble("A_UNIT") > 0 Then
                    nID += 1
                    sPr = ApolloAPI.sx_GetString("A_PRODUCT")
                    sLn = ApolloAPI.sx_GetString("A_LINHA")
                    ApolloAPI.sx_Select(areaPro)
                    ApolloAPI.sx_Seek(sPr)
                    If ApolloAPI.sx_Eof() Then
                        buff = sClient & " " & mNumber & "/" & sLn & " " & Trim(sPr) & " não existe no PCFPRO"
                        xWriterBox(buff)
                        MaxErr += 1
                    End If
                    ' Switch back to the lines area so the checks below and sx_Skip act on the
                    ' line, not on the product.
                    ApolloAPI.sx_Select(areaMov)
                End If
                If ApolloAPI.sx_GetDouble("A_QUANT") < 0 Then
                    buff = sClient & " " & mNumber & "/" & sLn & " " & Trim(sPr) & " Quantidade menor que zero"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                ' VAT checks apply to any line with a nonzero quantity, priced or not.
                If ApolloAPI.sx_GetDouble("A_QUANT") <> 0 Then
                    mDescT = ApolloAPI.sx_GetDouble("A_DESCT")
                    pValor = ApolloAPI.sx_GetDouble("A_IVA")
                    mObs = ApolloAPI.sx_GetString("A_OBS")
                    xIsen = ApolloAPI.sx_GetString("A_ISENTO")
                    ' A zero-VAT line with blank observations also fails the next check, so it
                    ' counts twice.
                    If pValor = 0 And Len(Trim(mObs)) = 0 Then
                        buff = sClient & " " & mNumber & "/" & sLn & " " & Trim(sPr) & " IVA a zero sem justificação"
                        xWriterBox(buff)
                        MaxErr += 1
                    End If
                    If pValor = 0 And Len(Trim(mObs)) < 6 Then
                        buff = sClient & " " & mNumber & "/" & sLn & " " & Trim(sPr) & " justificação de isenção de IVA < 6 caracteres"
                        xWriterBox(buff)
                        MaxErr += 1
                    End If
                    ' check Tax %
                    If sAno.Text >= "2023" Then

                        ' From 2023 on, M08 is no longer an accepted exemption code; the older
                        ' list below still includes it.
                        xIsento = "M01_M02_M04_M05_M06_M07_M09_M10_M11_M12_M13_M14_M15_M16_M19_M20_M21_M25_M30_M31_M32_M33_M40_M41_M42_M43_M99"

                    Else

                        xIsento = "M01_M02_M04_M05_M06_M07_M08_M09_M10_M11_M12_M13_M14_M15_M16_M19_M20_M21_M25_M30_M31_M32_M33_M40_M41_M42_M43_M99"

                    End If
                    ' The line's code is searched as a substring of the underscore-joined list, so
                    ' a zero-VAT line passes when its code appears anywhere in that text.
                    If pValor = 0 And InStr(xIsento, xIsen) = 0 Then
                        buff = sClient & " " & mNumber & "/" & sLn & " " & Trim(sPr) & " código de isenção de IVA em falta ou inválido " & xIsen
                        xWriterBox(buff)
                        MaxErr += 1
                    End If
                    ' check if having both Global and Line Descuents
                    If mdesctot > 0 And mDescT > 0 And ApolloAPI.sx_GetString("A_LINHA") = "002" Then
                        buff = sClient & " " & mNumber & "/" & sLn & " " & Trim(sPr) & " Desconto Global e desconto de Linha simultaneos. SAFT ERROR"
                        xWriterBox(buff)
                        MaxErr += 1
                    End If

                End If
                ApolloAPI.sx_Skip(1)
            End While
            ' Back to the invoice area before reading its fields and advancing; the record number
            ' is printed so the document can be found directly.
            ApolloAPI.sx_Select(areaFct)
            If nID = 0 Then
                buff = Trim(ApolloAPI.sx_GetString("F_CLIENT")) & " " & ApolloAPI.sx_GetString("F_NUMBER") & " " & xx_GetDateString("F_INV_DT") & " Documento sem linhas valorizadas. Recno:" & Str(ApolloAPI.sx_RecNo())
                xWriterBox(buff)
                MaxErr += 1
            End If
            ' Advance to the next invoice; once one falls after mEndDate the pointer is sent past
            ' the last record, ending the loop.
            ApolloAPI.sx_Skip(1)
            If ApolloAPI.sx_Eof() = 0 Then
                If ApolloAPI.sx_GetString("F_INV_DT") > mEndDate Then
                    ApolloAPI.sx_GoBottom()
                    ApolloAPI.sx_Skip(1)
                End If
            End If
        End While
        ' Closes all three areas opened for this section.
        ApolloAPI.sx_CloseAll()
        If MaxErr = 0 Then
            buff = "Ficheiro de Faturas OK"
            xWriterBox((buff))
        Else
            buff = "Ficheiro de Faturas com " & MaxErr & " erro(s)/aviso(s)"
            xWriterBox((buff))
        End If
        xWriterBox("")
        Dim ndoc As Object
        ' check document numbering
        xWriterBox("Verificando numeração dos documentos - início...")
        Label22.Text = "Verifica Numeração"
        Label22.Refresh()
        Label21.Text = ""
        Label21.Refresh()
        ' PCFFCT6 is sought with the type letter followed by mStartDate, so within a type the
        ' records are read from the start of the range.
        areaFct = xSAFT_USE(fPCFFCT, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT6"))
        ' Four passes, for types $, F, C and D in that order; ndoc selects the next type at the
        ' end of each pass.
        ndoc = 1
        sDoc = "$"
        MaxErr = 0
        While ndoc < 5
            ApolloAPI.sx_Select(areaFct)
            ApolloAPI.sx_SetSoftSeek(-1)
            ApolloAPI.sx_Seek(sDoc & mStartDate)
            ApolloAPI.sx_SetSoftSeek(0)
            ' bannerA holds the 3-character series prefix of the first document found; only
            ' documents in that series are compared in this pass.
            bannerA = Mid(ApolloAPI.sx_GetString("F_NUMBER"), 1, 3)
            i = 0
            ApolloAPI.sx_GetString("F_TYPE")
            If ApolloAPI.sx_GetString("F_TYPE") = sDoc Then
                ' xBuff is the numeric part, characters 4 to 8, of the first document; CInt raises
                ' an exception if that part is not numeric.
                xBuff = CInt(Mid(ApolloAPI.sx_GetString("F_NUMBER"), 4, 5))
            Else
                ' No document of this type from the start date on: the pointer moves past the end
                ' so both loops below are skipped.
                ApolloAPI.sx_GoBottom()
                ApolloAPI.sx_Skip(1)
            End If
            Do While Mid(ApolloAPI.sx_GetString("F_NUMBER"), 1, 3) = bannerA And ApolloAPI.sx_GetString("F_TYPE") = sDoc And Not ApolloAPI.sx_Eof()
                ' The current number and date are saved before skipping so the next record can be
                ' compared with them.
                sDocT = ApolloAPI.sx_GetString("F_NUMBER")
                sCddy = xx_GetDateString("F_INV_DT")
                ApolloAPI.sx_Skip(1)
                If ApolloAPI.sx_Eof() = 0 Then
                    ' Past the end date or into another series, the pointer is sent past the end
                    ' so the loop stops after this record.
                    If ApolloAPI.sx_GetString("F_INV_DT") > mEndDate Or Mid(ApolloAPI.sx_GetString("F_NUMBER"), 1, 3) <> bannerA Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                End If
                ' At end of file or outside the series there is nothing to compare; Continue Do
                ' rechecks the loop condition, which then fails.
                If Mid(ApolloAPI.sx_GetString("F_NUMBER"), 1, 3) <> bannerA Or ApolloAPI.sx_Eof() Then
                    Continue Do
                End If
                ' Expected next number: for xBuff = 41, 100001 + 41 = 100042, and Mid from
                ' position 2 gives "00042", so the expected number is the prefix followed by
                ' 00042.
                BuffDt = bannerA + Mid(100001 + xBuff, 2, 5)
                mNumber = ApolloAPI.sx_GetString("F_NUMBER")
                Label21.Text = sDoc & " " & mNumber
                Label21.Refresh()
                ' The same number twice in a row is reported as a duplicate; otherwise a number
                ' different from the expected one is reported as a gap, with the previous
                ' document's date.
                If mNumber = sDocT Then
                    MaxErr += 1
                    buff = ApolloAPI.sx_GetString("F_CLIENT") & " " & mNumber & " " & xx_GetDateString("F_INV_DT") & " Sit:" & ApolloAPI.sx_GetString("F_STATUS") & " documento duplicado"
                    xWriterBox(buff)
                ElseIf BuffDt <> mNumber Then
                    MaxErr += 1
                    buff = BuffDt & " " & DTOS(sCddy) & " falta documento"
                    xWriterBox(buff)
                End If
                ' The comparison base moves to the actual number found, so a gap reports only the
                ' first missing number and numbering then resumes from the document that followed
                ' it.
                xBuff = CInt(Mid(ApolloAPI.sx_GetString("F_NUMBER"), 4, 5))
            Loop
            ' Advances the pointer until end of file, stopping early only by being sent there when
            ' a date after mEndDate is reached, so only the first series found for each type is
            ' checked.
            While ApolloAPI.sx_Eof() = 0
                ApolloAPI.sx_Skip(1)
                If ApolloAPI.sx_Eof() = 0 Then
                    If ApolloAPI.sx_GetString("F_INV_DT") > mEndDate Then
                        ApolloAPI.sx_GoBottom()
                        ApolloAPI.sx_Skip(1)
                    End If
                End If
            End While
            ndoc += 1
            If ndoc = 2 Then
                sDoc = "F"
            ElseIf ndoc = 3 Then
                sDoc = "C"
            ElseIf ndoc = 4 Then
                sDoc = "D"
            End If
        End While
        ApolloAPI.sx_CloseAll()
        If MaxErr = 0 Then
            buff = "Numeração OK"
            xWriterBox((buff))
        Else
            buff = "Numeração com " & MaxErr & " erro(s)/aviso(s)"
            xWriterBox((buff))
        End If
        xWriterBox("")
        ' check movements
        xWriterBox("Verificando ficheiro de Movimentos - início...")
        Label22.Text = "Verifica Movimentos"
        Label22.Refresh()
        MaxErr = 0
        ' Lines are read through PCFMOV5, which is sought with mStartDate and bounded by A_DATE
        ' below.
        areaMov = xSAFT_USE(fPCFMOV, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFMOV5"))
        ApolloAPI.sx_SetSoftSeek(-1)
        ApolloAPI.sx_Seek(mStartDate)
        ApolloAPI.sx_SetSoftSeek(0)
        If ApolloAPI.sx_GetString("A_DATE") > mEndDate Then
            ApolloAPI.sx_GoBottom()
            ApolloAPI.sx_Skip(1)
        End If
        i = 0
        While ApolloAPI.sx_Eof() = 0
            If i Mod 10 = 0 Then Application.DoEvents()
            i += 1
            If mStop Then
                ApolloAPI.sx_CloseAll()
                buff = "***** Interrompido pelo Operador"
                xWriterBox(buff)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            sDocTp = ApolloAPI.sx_GetString("A_DOC_TP")
            ' Only sales lines (A_TYPE "2") of document types F, C, D and $ are checked, and
            ' numbers beginning with "ZZ" are skipped.
            If InStr("FCD$", sDocTp) > 0 And ApolloAPI.sx_GetString("A_TYPE") = "2" And Mid(ApolloAPI.sx_GetString("A_NUMBER"), 1, 2) <> "ZZ" Then
                sClient = ApolloAPI.sx_GetString("A_CLIENT")
                sNumber = ApolloAPI.sx_GetString("A_NUMBER")
                sLn = ApolloAPI.sx_GetString("A_Linha")
                Label21.Text = sNumber & "/" & sLn
                Label21.Refresh()
                xProduct = ApolloAPI.sx_GetString("A_PRODUCT")
                nQt = ApolloAPI.sx_GetDouble("A_QUANT")
                nI = ApolloAPI.sx_GetDouble("A_UNIT")
                ' A line with both quantity and unit price must have a product code.
                If Len(Trim(xProduct)) = 0 And nQt <> 0 And nI <> 0 Then
                    buff = sClient & " " & sNumber & ":" & sLn & " Linha valorizada sem Código de Produto"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                ' check Tax %
                pValor = ApolloAPI.sx_GetDouble("A_IVA")
                ' Any VAT rate outside this fixed list of accepted values, including 0, is
                ' reported with the rate found.
                If pValor <> 23 And pValor <> 22 And pValor <> 18 And pValor <> 16 And pValor <> 9 And pValor <> 4 And _
                   pValor <> 21 And pValor <> 20 And _
                   pValor <> 13 And pValor <> 12 And pValor <> 6 And _
                   pValor <> 5 And pValor <> 0 Then
                    buff = sClient & " " & sNumber & " linha " & sLn & ": item com Iva a " & pValor & "%"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                ' Zero-VAT lines with a product and quantity must give the exemption reason in
                ' A_OBS.
                If Len(Trim(xProduct)) > 0 And nQt <> 0 And pValor = 0 And Len(Trim(ApolloAPI.sx_GetString("A_OBS"))) = 0 Then
                    buff = sClient & " " & sNumber & " linha " & sLn & ": item com Iva = 0% sem indicação do motivo da isenção"
                    xWriterBox(buff)
                    MaxErr += 1
                End If

                ' Priced lines with a product must state the sales unit.
                If Len(Trim(xProduct)) > 0 And nQt <> 0 And nI <> 0 And Len(Trim(ApolloAPI.sx_GetString("A_UN"))) = 0 Then
                    buff = sClient & " " & sNumber & " linha " & sLn & ": Unidades de venda em branco"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
                ' Lines with status "A" are reported.
                If ApolloAPI.sx_GetString("A_STATUS") = "A" Then
                    buff = sClient & " " & sNumber & " " & sLn & " na situação A"
                    xWriterBox(buff)
                    MaxErr += 1
                End If
            End If
            ApolloAPI.sx_Skip(1)
            ' Same end-of-range exit as the invoice loop, using the line date A_DATE.
            If ApolloAPI.sx_Eof() = 0 Then
                If ApolloAPI.sx_GetString("A_DATE") > mEndDate Then
                    ApolloAPI.sx_GoBottom()
                    ApolloAPI.sx_Skip(1)
                End If
            End If
        End While
        ApolloAPI.sx_Close()
        If MaxErr = 0 Then
            buff = "Ficheiro de Movimentos OK"
        Else
            buff = "Ficheiro de Movimentos com " & MaxErr & " erro(s)/aviso(s)"
        End If
        ' The movements summary is built in either branch and written once here.
        xWriterBox((buff))
        xWriterBox("")
        'check digital signatures

        xWriterBox("Verificando Assinaturas digitais - início...")
        Label22.Text = "Verifica Assinaturas"
        Label22.Refresh()
        areaFct = xSAFT_USE(fPCFFCT, "SHARE")
        ' Invoices are read in PCFFCT3 order, the same date order and range as the invoice
        ' section.
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT3"))
        areaMov = xSAFT_USE(fPCFMOV, "SHARE")
        ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFMOV2")) 'A_TYPE+A_NUMBER
        ApolloAPI.sx_Select(areaFct)
        ApolloAPI.sx_SetSoftSeek(-1)
        ApolloAPI.sx_Seek(mStartDate)
        ApolloAPI.sx_SetSoftSeek(0)
        If ApolloAPI.sx_GetString("F_INV_DT") > mEndDate Then
            ApolloAPI.sx_GoBottom()
            ApolloAPI.sx_Skip(1)
        End If
        i = 0
        MaxErr = 0
        While ApolloAPI.sx_Eof() = 0
            If i Mod 10 = 0 Then Application.DoEvents()
            i += 1
            If mStop Then
                ApolloAPI.sx_CloseAll()
                buff = "***** Interrompido pelo Operador"
                xWriterBox(buff)
                btnCancel.Visible = False
                mStop = False
                Exit Sub
            End If
            mDocTp = ApolloAPI.sx_GetString("F_TYPE")
            sStatus = ApolloAPI.sx_GetString("F_STATUS")
            mNumber = ApolloAPI.sx_GetString("F_NUMBER")
            Label21.Text = mNumber
            Label21.Refresh()
            ' Signatures are checked for types F, C, D, $, G and T with status B, C, D or X.
            If InStr("FCD$GT", mDocTp) > 0 And InStr("BCDX", sStatus) Then
                ' Documents numbered 00001 in characters 4 to 8, the first of a series, are
                ' skipped.
                If Not Mid(mNumber, 4, 5) = "00001" Then

                    Dim bHash_Str As Object
                    Dim bHash As Object
                    ' The record number is saved because the pointer has to be brought back to
                    ' this invoice after the hash call.
                    Dim bRecno As Double = ApolloAPI.sx_RecNo()

                    ' The stored hash string, hash and F_BITS are read from this invoice before
                    ' the call; mBits and M_HASH_CODE are shared fields of the form.
                    bHash_Str = Trim(ApolloAPI.sx_GetString("F_HASH_STR"))
                    bHash = Trim(ApolloAPI.sx_GetString("F_HASH"))
                    mBits = Trim(ApolloAPI.sx_GetString("F_BITS"))
                    ' M_HASH_CODE is cleared before the call so the comparison below sees only a
                    ' value produced by this call, never one left from the previous invoice.
                    M_HASH_CODE = ""
                    mResult = xOpenSSL2(bRecno)
                    ' The index order and record position are restored after the call so the
                    ' fields read below and the following sx_Skip act on this invoice.
                    ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFFCT3"))
                    ApolloAPI.sx_Go(CInt(bRecno))

                    ' The code is compared with the stored F_HASH after trimming both; a match is
                    ' logged as HASH OK, so the report lists every invoice checked.
                    If Not (Trim(M_HASH_CODE) = Trim(bHash)) Then
                        buff = ApolloAPI.sx_GetString("F_CLIENT") & " " & ApolloAPI.sx_GetString("F_NUMBER") & " " & xx_GetDateString("F_INV_DT") & " Sit:" & sStatus & " Assinatura inválida" & Str(ApolloAPI.sx_RecNo())
                        xWriterBox(buff)
                        MaxErr += 1
                    Else
                        buff = ApolloAPI.sx_GetString("F_CLIENT") & " " & ApolloAPI.sx_GetString("F_NUMBER") & " " & xx_GetDateString("F_INV_DT") & " HASH OK"
                        xWriterBox(buff)
                    End If

                End If
            End If
            ApolloAPI.sx_Skip(1)
            If ApolloAPI.sx_Eof() = 0 Then
                ' Once the next invoice falls after mEndDate the pointer moves past the end,
                ' ending the signature scan.
                If ApolloAPI.sx_GetString("F_INV_DT") > mEndDate Then
                    ApolloAPI.sx_GoBottom()
                    ApolloAPI.sx_Skip(1)
                End If
            End If
        End While
        ' Closes both the invoice and line areas opened for the signature check.
        ApolloAPI.sx_CloseAll()
        xWriterBox(" ")
        If MaxErr = 0 Then
            buff = "Assinaturas digitais da Faturação OK"
        Else
            buff = "Assinaturas digitais da Faturação  " & MaxErr & " erro(s)/aviso(s)"
        End If
        xWriterBox((buff))

        xWriterBox("")
        xWriterBox("Terminou a verificação de dados")
        ' The closing note asks for corrections before the SAF-T is extracted and sent; the run
        ' itself only reports, apart from the corrections already written.
        buff = "No caso de ocorrência de erros, por favor, corrija antes de proceder à Extracção e Envio do SAFT"
        xWriterBox(buff)

        ' Progress labels are cleared before the final message box, which uses mSystem as its
        ' title.
        Label22.Text = ""
        Label22.Refresh()
        Label21.Text = ""
        Label21.Refresh()
        MsgBox("Terminou a Verificação", MsgBoxStyle.Information, mSystem)

    End Sub

End Class
