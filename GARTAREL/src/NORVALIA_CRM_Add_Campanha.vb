' Sets up a marketing campaign: on load it fills the vendor, client-type, region and activity-type
' pickers from shared tables, proposes the next campaign number and recreates an empty temporary
' DBF whose path is held in w_file1. xExtract filters the customer table into that temporary file.
' Grid1 mirrors it through Show_Clientes, and the user ticks rows, which Grid1_AfterEdit writes
' back by record number. btnGera then copies the ticked rows into the campaign-client table,
' appends one campaign header and creates one numbered marketing activity per ticked client. Every
' handler opens and closes its own work areas. The enabled state of the buttons keeps extraction
' ahead of generation.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class NORVALIA_CRM_Add_Campanha
    ''' <summary>
    ''' Base path of the temporary table, without extension; set on load and reopened by every
    ''' handler that touches the client list.
    ''' </summary>
    Dim w_file1 As String
    Private Sub NORVALIA_CRM_Add_Campanha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sDate.Text = Today
        ' The deadline defaults to 15 days after today.
        sLimit.Text = DateAdd(DateInterval.Day, 15, Today)
        sFollowUp.Checked = True
        xLoadTiposCliente()
        xLoadRegioes()
        xLoadTiposActividade()
        XUSE(fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        ' MaxVisible is set to the record count so the dropdown can show every vendor.
        Dim nSVend = Sx_RecCount()
        sVend.MaxVisible = nSVend
        Sx_GoTop()
        Dim i = 0
        While Sx_Eof() = 0
            sVend.AddRow()
            sVend.set_ItemText(i, 0, Sx_GetString("A_CODE"))
            sVend.set_ItemText(i, 1, Sx_GetString("A_NAME"))
            i = i + 1
            Sx_Skip(1)
        End While
        Sx_Close()
        XUSE(fPCFCAM, "SHARE")
        ' Under PCFCAM1 the bottom record holds the last campaign number; an empty table reports
        ' Eof and the numbering starts at CA-00001.
        Sx_SetOrder(Sx_TagArea("PCFCAM1"))
        Sx_GoBottom()
        If Sx_Eof() <> 0 Then
            sNumber.Text = "CA-00001"
        Else
            Dim Num As String = Sx_GetString("C_CAMPANHA")
            ' The number is taken as a three-character prefix plus five digits. Example:
            ' "CA-00041" gives 41, 100001+41 = 100042, Mid from position 2 gives "00042", so the
            ' result is "CA-00042". A last value of 99999 gives "00000".
            Dim Num1 = CInt(Mid(Num, 4, 5))
            Dim Num2 = Mid(Num, 1, 3) + Mid(CStr(100001 + Num1), 2, 5)
            sNumber.Text = Num2
        End If
        Sx_Close()
        sCampName.Focus()
        ' xCriaTemp deletes and rebuilds this file, so each opening of the form starts with an
        ' empty client list.
        w_file1 = mTempFolder + "T0000CAI"
        xCriaTemp()
        Gauge2.Visible = False
        btnGera.Enabled = False
        btnPrint.Enabled = False
        ' The purchase cutoff defaults to 1 January of this year, or of last year when the form is
        ' opened in January.
        If Today.Month = 1 Then
            sAfter.Text = "1/1/" + (Today.Year - 1).ToString
        Else
            sAfter.Text = "1/1/" + Today.Year.ToString
        End If
        ' The columns follow the row built in Show_Clientes: 0 blank, 1 SEL, 2 to 8 client data, 9
        ' the temporary record number. Only the SEL column is editable.
        Grid1.Cols.Count = 10
        Grid1.Cols(1).AllowEditing = True
        Grid1.Cols(2).AllowEditing = False
        Grid1.Cols(3).AllowEditing = False
        Grid1.Cols(4).AllowEditing = False
        Grid1.Cols(5).AllowEditing = False
        Grid1.Cols(6).AllowEditing = False
        Grid1.Cols(7).AllowEditing = False
        Grid1.Cols(8).AllowEditing = False
        Grid1.Cols(9).AllowEditing = False
    End Sub

    Private Sub Grid1_AfterEdit(sender As Object, e As C1.Win.C1FlexGrid.RowColEventArgs) Handles Grid1.AfterEdit
        ' Column 9 holds the temporary record number, so the edited row maps back to its DBF
        ' record however the grid is sorted.
        Dim Lin = e.Row
        Dim x = Grid1.GetData(Lin, Grid1.Cols.Count - 1)
        Dim R = Grid1.GetData(Lin, 1)
        Dim M = Sx_Use(w_file1, "Temp", OPEN_READWRITE, SDEFOX)
        Sx_Go(x)
        ' The record is locked while SEL is written. Any cell value equal to False is stored as
        ' "0" and anything else as "1".
        Sx_RLock(Sx_RecNo)
        If R = False Then
            Sx_PutString("SEL", "0")
        Else
            Sx_PutString("SEL", "1")
        End If
        Sx_Commit()
        Sx_UnLock(Sx_RecNo)
        Sx_Close()
    End Sub
    Function xCriaTemp()
        Dim x
        Dim Num As Integer
        ' Both the DBF and its CDX index are removed first; File.Delete does nothing when a file
        ' is absent, so the first run also works.
        File.Delete(w_file1 + ".DBF")
        File.Delete((w_file1 + ".CDX"))
        ' The count of 11 matches the eleven fields declared below.
        Num = 11
        x = Sx_CreateNew(w_file1 + ".DBF", "Tmp", SDEFOX, Num)
        Sx_CreateField("SEL", "C", 1, 0)
        Sx_CreateField("CAMPANHA", "C", 8, 0)
        Sx_CreateField("CLIENTE", "C", 8, 0)
        Sx_CreateField("NOME", "C", 40, 0)
        Sx_CreateField("TIPO", "C", 1, 0)
        Sx_CreateField("GRUPO", "C", 3, 0)
        Sx_CreateField("REGIAO", "C", 3, 0)
        Sx_CreateField("CONTACT", "C", 40, 0)
        Sx_CreateField("TELEFONE", "C", 40, 0)
        Sx_CreateField("EMAIL", "C", 40, 0)
        Sx_CreateField("VEND", "C", 4, 0)
        ' The fields are declared first, and the table is written only when Sx_CreateExec runs.
        Sx_CreateExec()
        Sx_Close()
    End Function

    Private Sub miDeselect_Click(sender As Object, e As EventArgs) Handles miDeselect.Click
        ' Opens the table exclusively and clears SEL on every record, then repaints so the grid
        ' matches the file.
        mTmp = Sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Sx_GoTop()
        While Sx_Eof() = 0
            Sx_PutString("SEL", "0")
            Sx_Skip(1)
        End While
        Sx_Commit()
        Sx_Close()
        Show_Clientes()
    End Sub

    Private Sub miSelect_Click(sender As Object, e As EventArgs) Handles miSelect.Click
        ' Same as deselect, but marks every record as selected.
        mTmp = Sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Sx_GoTop()
        While Sx_Eof() = 0
            Sx_PutString("SEL", "1")
            Sx_Skip(1)
        End While
        Sx_Commit()
        Sx_Close()
        Show_Clientes()
    End Sub

    Private Sub miClearList_Click(sender As Object, e As EventArgs) Handles miClearList.Click
        If MsgBox("Apaga a lista de Clientes no ecrã?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            mTmp = Sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            ' After confirmation the temporary table is emptied. Extraction is re-enabled, and
            ' generation and printing are disabled until a new extraction finds clients.
            Sx_Zap()
            Sx_Close()
            Show_Clientes()
            btnExtract.Enabled = True
            btnGera.Enabled = False
            btnPrint.Enabled = False
        End If
    End Sub
    Private Sub Show_Clientes()
        Dim nMode
        Dim nRec As Integer
        Dim linha As String = ""
        ' Keeps only the header row before rebuilding the grid from the file.
        Grid1.Rows.Count = 1
        mTmp = Sx_Use(w_file1, "Temp", nMode, SDEFOX)
        TotRec = Sx_RecCount
        If TotRec > 0 Then
            Sx_GoTop()
            While Sx_Eof() = 0
                ' Each record becomes a tab-separated row. The leading tab fills blank column 0,
                ' and the record number goes last so Grid1_AfterEdit can find the record.
                linha = Chr(9)
                linha = linha & Sx_GetString("SEL") & Chr(9)
                linha = linha & Sx_GetString("CLIENTE") & Chr(9)
                linha = linha & Sx_GetString("NOME") & Chr(9)
                linha = linha & Sx_GetString("TIPO") & Chr(9)
                linha = linha & Sx_GetString("GRUPO") & Chr(9)
                linha = linha & Sx_GetString("REGIAO") & Chr(9)
                linha = linha & Sx_GetString("CONTACT") & Chr(9)
                linha = linha & Sx_GetString("VEND") & Chr(9)
                linha = linha & Sx_RecNo()
                Grid1.AddItem(linha)
                Sx_Skip(1)
                nRec = nRec + 1
            End While
        End If
        Sx_Close()
        Grid1.Refresh()
        Grid1.Focus()
    End Sub
    Function xExtract()
        Dim qtd As Integer = 0
        Gauge2.Visible = True
        ' Opens customers, invoices (order PCFFCT2) and movements (order PCFMOV4) shared, plus the
        ' temporary table exclusively. Each filter below runs only while Flag is still True, so a
        ' client is dropped at its first failed test.
        Dim x = XUSE(fNORVALIA, "SHARE")
        Dim y = XUSE(fPCFFCT, "SHARE")
        Sx_SetOrder(Sx_TagArea("PCFFCT2"))

        mMov = XUSE(fPCFMOV, "SHARE")
        Sx_SetOrder(Sx_TagArea("PCFMOV4"))

        mTmp = Sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Sx_Select(x)
        Dim R = Sx_RecCount
        Dim nRec As Integer = 0
        Gauge2.LinearGauges("Default").Scales("Default").Minimum = 0
        Gauge2.LinearGauges("Default").Scales("Default").Maximum = R
        Sx_GoTop()
        While Sx_Eof() = 0
            nRec = nRec + 1
            ' The gauge is repainted every 50 customers instead of on every record.
            If nRec Mod 50 = 0 Then
                Gauge2.LinearGauges("Default").Pointers("Default").Value = nRec
                Gauge2.Refresh()
            End If
            Dim xClient = Sx_GetString("C_CLIENT")
            mVend = Sx_GetString("C_VEND")
            Dim xType = Sx_GetString("C_TYPE")
            Dim xRegion = Sx_GetString("C_REGION")
            Dim Flag As Boolean = True
            If Flag = True Then
                If Trim(sVend.EditText) <> "" Then
                    ' The picker text is padded and cut to four characters. For example, "V1"
                    ' becomes "V1  ", which must equal the customer's C_VEND exactly.
                    If mVend <> (Mid((sVend.EditText & Space(4)), 1, 4)) Then
                        Flag = False
                    End If
                End If
            End If
            If Flag = True Then
                If Trim(sTypeCli.EditText) <> "" Then
                    ' Only the first character of the client-type picker is compared.
                    If xType <> (Mid(sTypeCli.EditText, 1, 1)) Then
                        Flag = False
                    End If
                End If
            End If
            If Flag = True Then
                If Trim(sRegion.EditText) <> "" Then
                    If xRegion <> (Mid((sRegion.EditText & Space(4)), 1, 4)) Then
                        Flag = False
                    End If
                End If
            End If
            If Flag = True Then
                ' Soft seek places the pointer on the client's first invoice key at or after the
                ' cutoff date. Only type "F" totals are summed until the client code changes.
                ' Example: a threshold of 1000 with invoices of 600 and 300 sums to 900, and the
                ' client is excluded.
                If sCompras.Text > 0 Then
                    Dim vPurchase As Double = 0
                    Sx_Select(y)
                    Dim Filter = xClient & DTOS(sAfter.Text)
                    Sx_SetSoftSeek(-1)
                    Sx_Seek(Filter)
                    ' Soft seek is switched off again at once, so the exact seek on movements is
                    ' not affected.
                    Sx_SetSoftSeek(0)
                    While Sx_GetString("F_CLIENT") = xClient And Sx_Eof = 0
                        If Sx_GetString("F_TYPE") = "F" Then
                            vPurchase += Sx_GetDouble("F_TOTLIQ")
                        End If
                        Sx_Skip(1)
                    End While
                    If vPurchase < sCompras.Text Then Flag = False
                End If
            End If
            If Flag = True Then
                If Len(Trim(sFamilias.Text)) > 0 Then
                    Dim vPass As Boolean = False
                    Sx_Select(mMov)
                    ' Movements are scanned from the first type-"2" line of this client. A client
                    ' passes if any "F" line has the family text inside the first mClassLen
                    ' characters of its product code.
                    Sx_Seek("2" + xClient)
                    While Sx_GetString("A_TYPE") = "2" And Sx_GetString("A_CLIENT") = xClient And Sx_Eof = 0
                        If Sx_GetString("A_DOC_TP") = "F" Then
                            If InStr(Mid(Sx_GetString("A_PRODUCT"), 1, mClassLen), Trim(sFamilias.Text)) > 0 Then
                                vPass = True
                                ' Moving to the bottom makes the next skip reach Eof, which ends
                                ' the scan at the first match.
                                Sx_GoBottom()
                            End If
                        End If
                        Sx_Skip(1)
                    End While
                    If vPass = False Then Flag = False
                End If
            End If
            If Flag = True Then
                ' The customer area is reselected because the invoice or movement filters left
                ' another area selected.
                Sx_Select(x)
                Dim xName = Sx_GetString("C_NAME")
                Dim xContact = Sx_GetString("C_CONTACT")
                Dim xPhone = Sx_GetString("C_PHONE1")
                ' The EMAIL column is filled from the customer's C_PHONE3 field.
                Dim xEmail = Sx_GetString("C_PHONE3")

                Sx_Select(mTmp)
                Sx_AppendBlank()
                Sx_PutString("SEL", "1")
                Sx_PutString("CAMPANHA", sNumber.Text)
                Sx_PutString("CLIENTE", xClient)
                Sx_PutString("NOME", xName)
                Sx_PutString("TIPO", xType)
                Sx_PutString("REGIAO", xRegion)
                ' VEND is stored from the picker text, not from the customer's own C_VEND.
                Sx_PutString("VEND", sVend.EditText)
                Sx_PutString("CONTACT", xContact)
                Sx_PutString("TELEFONE", xPhone)
                Sx_PutString("EMAIL", xEmail)
                Sx_Commit()

                qtd = qtd + 1
            End If
            ' Skipping must act on the customer area, whichever area the filters or the append
            ' left selected.
            Sx_Select(x)
            Sx_Skip(1)
        End While
        Sx_CloseAll()
        Show_Clientes()
        Gauge2.Visible = False
        MsgBox("Extraiu " & qtd & " clientes")

        ' When nothing is found, extraction stays available. Otherwise only generation and
        ' printing are enabled, until the list is cleared.
        If qtd = 0 Then
            btnExtract.Enabled = True
            btnGera.Enabled = False
            btnPrint.Enabled = False
        Else
            btnExtract.Enabled = False
            btnGera.Enabled = True
            btnPrint.Enabled = True
        End If
    End Function

    Function xLoadTiposCliente()
        ' The row index i follows AddRow, so each code and name land on the row just added.
        Dim x = XUSE(fPCFTIP, "SHARE")
        sTypeCli.AllHeaderCaptions = "Cod;Tipo"
        Dim i
        Dim nRec = Sx_RecCount()
        sTypeCli.MaxVisible = nRec
        sTypeCli.Clear()
        Sx_GoTop()
        i = 0
        Do While Sx_Eof() = 0
            sTypeCli.AddRow()
            sTypeCli.set_ItemText(i, 0, Sx_GetString("T_CODE"))
            sTypeCli.set_ItemText(i, 1, Sx_GetString("T_NAME"))
            i = i + 1
            Sx_Skip(1)
        Loop
        Sx_Close()
        ' Regions are reloaded here too, so loading the form fills sRegion twice.
        xLoadRegioes()
    End Function
    Function xLoadRegioes()
        Dim x = XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Região"
        Dim i
        Dim nRec = Sx_RecCount()
        sRegion.MaxVisible = nRec
        sRegion.Clear()
        Sx_GoTop()
        i = 0
        Do While Sx_Eof() = 0
            sRegion.AddRow()
            sRegion.set_ItemText(i, 0, Sx_GetString("R_CODE"))
            sRegion.set_ItemText(i, 1, Sx_GetString("R_NAME"))
            i = i + 1
            Sx_Skip(1)
        Loop
        Sx_Close()
    End Function
    Function xLoadTiposActividade()
        Dim x = XUSE(fPCFTAB, "SHARE")
        ' Table PCFTAB keeps many code tables keyed by T_TABELA. Seeking "K" under PCFTAB1 and
        ' reading while T_TABELA = "K" loads only the activity types.
        Sx_SetOrder(Sx_TagArea("PCFTAB1"))
        Dim nRec = 8
        Sx_GoTop()
        Sx_Seek("K")
        Dim i = 0
        sTypeAct.Clear()
        While Sx_GetString("T_TABELA") = "K" And Sx_Eof() = 0
            sTypeAct.AddRow()
            sTypeAct.set_ItemText(i, 0, Sx_GetString("T_CODE"))
            sTypeAct.set_ItemText(i, 1, Sx_GetString("T_DESCR"))
            i += 1
            Sx_Skip(1)
        End While
        Sx_Close()
        ' The picker defaults to code "NOT".
        sTypeAct.EditText = "NOT"
    End Function

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub
    Private Sub btnExtract_Click(sender As Object, e As EventArgs) Handles btnExtract.Click
        ' Number, name and vendor are required before extracting, because xExtract filters on the
        ' vendor and stamps the campaign number on each row.
        If Trim(sNumber.Text) = "" Then
            MsgBox("Nº de Campanha tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(sCampName.Text) = "" Then
            MsgBox("Nome de Campanha tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If Trim(sVend.EditText) = "" Then
            MsgBox("Código de Vendedor tem de ser introduzido", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        xExtract()
        Show_Clientes()
    End Sub

    Private Sub btnGera_Click(sender As Object, e As EventArgs) Handles btnGera.Click
        ' After confirmation it checks the same fields as extraction plus the activity type. It
        ' copies ticked rows to PCFCAI, appends the campaign header, then creates one PCFMKT
        ' activity per ticked row.
        If MsgBox("Cria Actividades para os Clientes seleccionados?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If Trim(sNumber.Text) = "" Then
                MsgBox("Nº de Campanha tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Trim(sCampName.Text) = "" Then
                MsgBox("Nome de Campanha tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Trim(sVend.EditText) = "" Then
                MsgBox("Código de Vendedor tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Trim(sTypeAct.EditText) = "" Then
                MsgBox("Tipo de Actividade tem de ser introduzido", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim c As Integer = 0
            mTmp = Sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Dim win = XUSE(fPCFCAI, "RW")
            Dim sel, xCamp, Client, xName, xContact
            Sx_Select(mTmp)
            Sx_GoTop()
            While Sx_Eof() = 0
                sel = Sx_GetString("SEL")
                ' Only rows with SEL = "1" are copied, so rows unticked in the grid are skipped.
                If sel = "1" Then
                    xCamp = Sx_GetString("CAMPANHA")
                    Client = Sx_GetString("CLIENTE")
                    xName = Sx_GetString("NOME")
                    mVend = Sx_GetString("VEND")
                    xContact = Sx_GetString("CONTACT")
                    Sx_Select(win)
                    Sx_AppendBlank()
                    Sx_PutString("C_SEL", sel)
                    Sx_PutString("C_CAMPANHA", xCamp)
                    Sx_PutString("C_CLIENT", Client)
                    Sx_PutString("C_NAME", xName)
                    Sx_PutString("C_VEND", mVend)
                    Sx_PutString("C_CONTACT", xContact)
                    Sx_Commit()
                    Sx_Select(mTmp)
                    c = c + 1
                End If
                Sx_Skip(1)
            End While
            Sx_CloseAll()

            Dim camp = XUSE(fPCFCAM, "RW")
            Sx_AppendBlank()
            Sx_PutString("C_CAMPANHA", sNumber.Text)
            Sx_PutDateString("C_DATE", sDate.Text)
            Sx_PutDateString("C_LIMIT", sLimit.Text)
            Sx_PutString("C_CAMP_NM", sCampName.Text)
            Sx_PutString("C_TIPO_CLI", sTypeCli.EditText)
            Sx_PutString("C_REGIAO", sRegion.EditText)
            Sx_PutString("C_VEND", sVend.EditText)
            Sx_PutString("C_OPER", mOper)
            Sx_PutString("C_STATUS", "A")
            Sx_PutString("C_TIPO_ACT", sTypeAct.EditText)
            If sFollowUp.Checked = True Then
                Sx_PutString("C_FOLLOW", "S")
            Else
                Sx_PutString("C_FOLLOW", "N")
            End If
            Sx_PutString("C_DESCR", sDescr.Text)
            Sx_PutDouble("C_COMPRAS", sCompras.Text)
            Sx_PutDateString("C_AFTER", sAfter.Text)
            Sx_PutString("C_FAMILIAS", sFamilias.Text)
            ' The header's record number is kept so it can be reopened later to store the final
            ' activity count in C_ITEMS.
            Dim Rec = Sx_RecNo()
            Sx_Commit()
            Sx_Close()

            Dim Config = XUSE(fPCFCNF, "SHARE")
            Sx_GoTop()
            ' The activity counter is read from the first configuration record. Any value not
            ' exactly eight characters after trimming restarts at "ACT00000".
            Dim xNumber = Sx_GetString("R_ACTIVNUM")
            If Len(Trim(xNumber)) <> 8 Then
                xNumber = "ACT00000"
            End If
            Dim xFirst3 = Mid(xNumber, 1, 3)
            Dim xLast5 = Mid(xNumber, 4, 5)
            ' The five-digit part is converted to an integer for counting.
            Dim xCount As Integer = xLast5
            Sx_Close()
            Dim d As Double = 0
            mTmp = Sx_Use(w_file1, "Temp", OPEN_EXCLUSIVE, SDEFOX)
            Dim win1 = XUSE(fPCFMKT, "RW")
            Dim Sel1, xCampanha, xPhone, xEmail
            Dim NewNumber As String
            Sx_Select(mTmp)
            Sx_GoTop()
            While Sx_Eof() = 0
                Sel1 = Sx_GetString("SEL")
                If Sel1 = "1" Then
                    ' Each new number adds 100001 to the counter. Example: with the counter at
                    ' "ACT00041", the first activity is ACT00042 and xCount becomes 42.
                    NewNumber = xFirst3 + Mid(CStr(100001 + xCount), 2, 5)
                    xCampanha = Sx_GetString("CAMPANHA")
                    Client = Sx_GetString("CLIENTE")
                    xName = Sx_GetString("NOME")
                    mVend = Sx_GetString("VEND")
                    xContact = Sx_GetString("CONTACT")
                    xPhone = Sx_GetString("TELEFONE")
                    xEmail = Sx_GetString("EMAIL")
                    Sx_Select(win1)
                    Sx_AppendBlank()
                    Sx_PutString("K_CLIENT", Client)
                    Sx_PutString("K_NAME", xName)
                    Sx_PutString("K_TYPE_ACT", sTypeAct.EditText)
                    Sx_PutString("K_NUMBER", NewNumber)
                    Sx_PutString("K_CAMPANHA", xCampanha)
                    Sx_PutString("K_CAMP_NM", sCampName.Text)
                    Sx_PutString("K_ASSUNTO", sCampName.Text)
                    Sx_PutDateString("K_DATE", sDate.Text)
                    Sx_PutDateString("K_PEDE_DT", sDate.Text)
                    Sx_PutDateString("K_LIMITE", sLimit.Text)
                    Sx_PutDateString("K_ENTRY_DT", Today)
                    Sx_PutString("K_VEND", sVend.EditText)
                    Sx_PutString("K_CONTACT", xContact)
                    Sx_PutString("K_PHONE", xPhone)
                    Sx_PutString("K_EMAIL", xEmail)
                    ' With follow-up on, the follow-up date is the campaign deadline. Otherwise it
                    ' is set to mNodate.
                    If sFollowUp.Checked = True Then
                        Sx_PutString("K_FLUP_IND", "S")
                        Sx_PutDateString("K_FOLLOW", sLimit.Text)
                    Else
                        Sx_PutString("K_FLUP_IND", "N")
                        Sx_PutDateString("K_FOLLOW", mNodate)
                    End If
                    Sx_PutString("K_STATUS", "B")
                    Sx_PutDateString("K_STAT_DT", Today)
                    Sx_PutString("K_OPER", mOper)
                    Sx_Commit()
                    ' The description text is saved as a note of type "K" under the activity
                    ' number just assigned.
                    xSaveNotes("K", NewNumber, Trim(sDescr.Text))
                    d = d + 1
                    xCount = xCount + 1
                End If
                Sx_Select(mTmp)
                Sx_Skip(1)
            End While
            Sx_CloseAll()
            Dim y = XUSE(fPCFCAM, "RW")
            Sx_Go(Rec)
            ' d counts only the activities created, so C_ITEMS equals the number of ticked rows.
            Sx_PutDouble("C_ITEMS", d)
            Sx_Commit()
            Sx_Close()
            Dim z = XUSE(fPCFCNF, "RW")
            Sx_GoTop()
            Sx_RLock(1)
            ' This adds 100000, not 100001, so the counter stores the last number used. Continuing
            ' the example, "ACT00042" is written back and the next run starts at ACT00043.
            Sx_PutString("R_ACTIVNUM", xFirst3 + Mid(CStr(100000 + xCount), 2, 5))
            Sx_Commit()
            Sx_Close()
            Show_Clientes()
            MsgBox("Criou " & Str(d) & " novas Actividades", MsgBoxStyle.Information)
            ' Only generation is disabled here; extraction stays disabled from xExtract, so a new
            ' run needs the list cleared first.
            btnGera.Enabled = False
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        MsgBox("Imprime detalhes desta Campanha ainda não está implementado")

    End Sub

    Private Sub btnTypeActivity_Click(sender As Object, e As EventArgs) Handles btnTypeActivity.Click
        ' mTabela is set to "K", the same table code that xLoadTiposActividade reads. The picker
        ' is reloaded after the dialog closes.
        mTabela = "K"
        Dim win As New PCFTAB_Tabelas
        win.ShowDialog()
        xLoadTiposActividade()
    End Sub

    Private Sub btnTypeCli_Click(sender As Object, e As EventArgs) Handles btnTypeCli.Click
        Dim win As New PCFTAB_Tipos_Cli
        win.ShowDialog()
        ' The picker is reloaded after the modal dialog closes, so changes made there appear at
        ' once.
        xLoadTiposCliente()
    End Sub

    Private Sub btnRegion_Click(sender As Object, e As EventArgs) Handles btnRegion.Click
        Dim win As New PCFTAB_Regions
        win.ShowDialog()
        ' The picker is reloaded after the modal dialog closes, so changes made there appear at
        ' once.
        xLoadRegioes()
    End Sub
End Class
