' Lets the user pick a client type, region and salesperson, then builds a filtered list of client
' contacts and opens a report on it. On load, three lookup tables fill the sType, sRegion and
' sVend pick-lists. On print, btnPrint_Click sets the w_file field, xCriaTempFile recreates an
' empty temporary table at that path, xExtraiDados copies the matching client rows into it, and
' the report settings go on Dranovik1 before CRPrint is shown. The sx_ calls share one current
' table, so each open, select and close below decides which table the next read or write touches.
Imports Apollo.ApolloAPI
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports Infragistics.Win
Imports System.IO

Public Class PCFMAP_CLI_Imprime_Contactos
    ''' <summary>
    ''' Base path of the temporary table, with no extension. btnPrint_Click sets it and xExtraiDados
    ''' opens it.
    ''' </summary>
    Dim w_file As String


    Private Sub PCFMAP_CLI_Imprime_Contactos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens the type lookup table in shared mode. The sx_ calls that follow act on it until
        ' sx_Close.
        DranovikX.XUSE(Dranovik1.fPCFTIP, "SHARE")
        sType.AllHeaderCaptions = "Cod;Tipo"
        Dim hOt = sx_RecCount()
        ' Sizes the list to the record count so every row can be shown.
        sType.MaxVisible = hOt
        sx_GoTop()
        ' Zero-based row index. AddRow appends a row, so the record read third lands in row 2.
        Dim w_linha = 0
        ' sx_Eof returns 0 while records remain.
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(w_linha, 0) = sx_GetString("T_CODE")
            sType.ItemText(w_linha, 1) = sx_GetString("T_NAME")
            w_linha = w_linha + 1
            sx_Skip(1)
        Loop
        ' Must close before the next XUSE, or the region reads would still hit this table.
        sx_Close()

        ' Same fill pattern as the type list, using the region table's R_ fields.
        DranovikX.XUSE(Dranovik1.fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Região"
        hOt = sx_RecCount()
        sRegion.MaxVisible = hOt
        sx_GoTop()
        w_linha = 0
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(w_linha, 0) = sx_GetString("R_CODE")
            sRegion.ItemText(w_linha, 1) = sx_GetString("R_NAME")
            w_linha = w_linha + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Same pattern again for salespeople, using the A_ fields.
        DranovikX.XUSE(Dranovik1.fPCFVEN, "SHARE")
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        hOt = sx_RecCount()
        sVend.MaxVisible = hOt
        sx_GoTop()
        w_linha = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(w_linha, 0) = sx_GetString("A_CODE")
            sVend.ItemText(w_linha, 1) = sx_GetString("A_NAME")
            w_linha = w_linha + 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Starts with the active-only filter on, so xExtraiDados keeps only rows whose C_STATUS is
        ' "A".
        sActive.Checked = True

        sMapName.Text = "Lista de Contactos"

    End Sub

    ''' <summary>
    ''' Recreates the output table. It deletes the old .DBF and .CDX, defines the fields, then
    ''' builds an index tag on NOME. Returns True in every path.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String) As Boolean
        File.Delete(w_file & ".DBF")
        Dim w_arquivo As String
        w_arquivo = w_file & ".CDX"
        File.Delete(w_arquivo)
        Dim w_rc As Object
        Dim w_fcount As Integer
        ' Equals the number of sx_CreateField calls below (41). Adding or removing a field means
        ' changing this count too.
        w_fcount = 41
        w_rc = sx_CreateNew(w_file & ".DBF", "Tmp", Dranovik1.SDEFOX, w_fcount)
        sx_CreateField("COD", "C", 8, 0)
        sx_CreateField("CLASSE", "C", 8, 0)
        sx_CreateField("TIPO", "C", 8, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("CONTACT", "C", 40, 0)
        sx_CreateField("SEX", "C", 1, 0)
        sx_CreateField("TITULO", "C", 15, 0)
        sx_CreateField("END1", "C", 40, 0)
        sx_CreateField("END2", "C", 40, 0)
        sx_CreateField("CITY", "C", 30, 0)
        sx_CreateField("POSTAL", "C", 14, 0)
        sx_CreateField("PTL_NM", "C", 30, 0)
        sx_CreateField("COUNTRY", "C", 30, 0)
        sx_CreateField("REG", "C", 4, 0)
        sx_CreateField("TEL", "C", 20, 0)
        sx_CreateField("FAX", "C", 20, 0)
        sx_CreateField("EMAIL", "C", 49, 0)
        sx_CreateField("MOVEL", "C", 20, 0)
        sx_CreateField("PLAFOND", "N", 12, 0)
        sx_CreateField("EXTRA", "N", 12, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("DEPT", "C", 20, 0)
        sx_CreateField("CONTACT1", "C", 40, 0)
        sx_CreateField("DEPT1", "C", 20, 0)
        sx_CreateField("TEL1", "C", 20, 0)
        sx_CreateField("MOVEL1", "C", 20, 0)
        sx_CreateField("EMAIL1", "C", 50, 0)
        sx_CreateField("CONTACT2", "C", 40, 0)
        sx_CreateField("DEPT2", "C", 20, 0)
        sx_CreateField("TEL2", "C", 20, 0)
        sx_CreateField("MOVEL2", "C", 20, 0)
        sx_CreateField("EMAIL2", "C", 50, 0)
        sx_CreateField("CONTACT3", "C", 40, 0)
        sx_CreateField("DEPT3", "C", 20, 0)
        sx_CreateField("TEL3", "C", 20, 0)
        sx_CreateField("MOVEL3", "C", 20, 0)
        sx_CreateField("EMAIL3", "C", 50, 0)
        sx_CreateField("NIVEL", "C", 2, 0)
        sx_CreateField("OBS", "C", 20, 0)
        sx_CreateField("AVISOS", "C", 40, 0)
        sx_CreateExec()
        sx_Close()

        ' Reopens the new table exclusively so the index tag can be built. The path is passed
        ' without its extension.
        w_rc = sx_Use(w_file, "Tmp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        ' Adds tag TmpCdx1 on NOME to the .CDX. xExtraiDados makes it the active order before
        ' appending rows.
        w_rc = sx_IndexTag(w_arquivo, "TmpCdx1", "NOME", 0, 0, "")
        sx_Close()
        Return True
    End Function

    ''' <summary>
    ''' Scans the client table in NORVALIA1 order, applies the form's filters and appends each
    ''' matching client to the temporary table. It needs xCriaTempFile to have run first, because it
    ''' opens w_file and sets TmpCdx1.
    ''' </summary>
    Function xExtraiDados() As Boolean
        Dim w_Tabel1 = DranovikX.XUSE(Dranovik1.fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        ' Opening the temporary table makes it current. w_Tabel2 keeps its handle for the switches
        ' inside the loop.
        Dim w_Tabel2 = sx_Use(w_file, "Temp", Dranovik1.OPEN_EXCLUSIVE, Dranovik1.SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))
        ' Switches back to the client table so the scan reads from it.
        sx_Select(w_Tabel1)
        sx_GoTop()
        Dim w_count = 0
        Do While sx_Eof() = 0
            Dim iok = True
            ' An empty pick-list means no filter. Otherwise the field must match exactly. Example:
            ' type "A" with active-only checked rejects a row with C_TYPE "A" and C_STATUS "I".
            If sType.EditText <> "" Then If sType.EditText <> sx_GetString("C_TYPE") Then iok = False
            If sRegion.EditText <> "" Then If sRegion.EditText <> sx_GetString("C_REGION") Then iok = False
            If sVend.EditText <> "" Then If sVend.EditText <> sx_GetString("C_VEND") Then iok = False
            If sActive.Checked Then If sx_GetString("C_STATUS") <> "A" Then iok = False
            If iok = True Then
                w_count = w_count + 1
                Dim w_Cod = sx_GetString("C_CLIENT")
                ' The Dranovik2 fields are overwritten on every matching row, so after the loop
                ' they hold the last match's values.
                Dranovik2.zClass = sx_GetString("C_CLASS")
                Dim w_Tipo = sx_GetString("C_TYPE")
                Dim w_Nome = sx_GetString("C_NAME")
                Dranovik2.zContact = sx_GetString("C_CONTACT")
                Dim w_Sexo = sx_GetString("C_SEX")
                Dim w_titulo = sx_GetString("C_TITLE")
                Dim w_End1 = sx_GetString("C_ADDR_1")
                Dim w_End2 = sx_GetString("C_ADDR_2")
                Dim w_City = sx_GetString("C_CITY")
                Dim w_Cp = sx_GetString("C_POSTAL")
                Dim w_Cp_n = sx_GetString("C_PTL_NM")
                Dim w_Pais = sx_GetString("C_COUNTRY")
                Dranovik2.zRegion = sx_GetString("C_REGION")
                Dim w_Tel = sx_GetString("C_PHONE1")
                Dim w_Fax = sx_GetString("C_PHONE2")
                ' The source fields map by position: C_PHONE2 goes to FAX and C_PHONE3 to EMAIL.
                Dim w_Mail = sx_GetString("C_PHONE3")
                Dim w_Mov = sx_GetString("C_PHONE4")
                ' Both numbers are read as Double and written to N(12,0) fields.
                Dranovik2.zPlafond = sx_GetDouble("C_PLAFOND")
                Dranovik2.zPlafInt = sx_GetDouble("C_PLAF_INT")
                Dim w_Sit = sx_GetString("C_STATUS")
                Dranovik2.zVend = sx_GetString("C_VEND")
                Dim w_Dep = sx_GetString("C_DEPT")
                Dim w_Cont_1 = sx_GetString("C_CONTACT1")
                Dim w_Dep1 = sx_GetString("C_DEPT1")
                Dim w_Tel1 = sx_GetString("C_TEL1")
                Dim w_Mov1 = sx_GetString("C_TELMOV1")
                Dim w_Mail1 = sx_GetString("C_EMAIL1")
                Dim w_Cont_2 = sx_GetString("C_CONTACT2")
                Dim w_Dep2 = sx_GetString("C_DEPT2")
                Dim w_Tel2 = sx_GetString("C_TEL2")
                Dim w_Mov2 = sx_GetString("C_TELMOV2")
                Dim w_Mail2 = sx_GetString("C_EMAIL2")
                Dim w_Cont_3 = sx_GetString("C_CONTACT3")
                Dim w_Dep3 = sx_GetString("C_DEPT3")
                Dim w_Tel3 = sx_GetString("C_TEL3")
                Dim w_Mov3 = sx_GetString("C_TELMOV3")
                Dim w_Mail3 = sx_GetString("C_EMAIL3")
                Dim w_nivel = sx_GetString("C_NIVEL")
                Dranovik2.zRemarks = sx_GetString("C_REMARKS")
                Dranovik2.zWarn = sx_GetString("C_WARN")
                ' Switches to the temporary table, appends a blank record and fills it. Switching
                ' back to w_Tabel1 before sx_Skip is required, or the skip would move through the
                ' temporary table instead of the clients.
                sx_Select(w_Tabel2)
                sx_AppendBlank()
                sx_PutString("COD", w_Cod)
                sx_PutString("CLASSE", Dranovik2.zClass)
                sx_PutString("TIPO", w_Tipo)
                sx_PutString("NOME", w_Nome)
                sx_PutString("CONTACT", Dranovik2.zContact)
                sx_PutString("SEX", w_Sexo)
                sx_PutString("TITULO", w_titulo)
                sx_PutString("END1", w_End1)
                sx_PutString("END2", w_End2)
                sx_PutString("CITY", w_City)
                sx_PutString("POSTAL", w_Cp)
                sx_PutString("PTL_NM", w_Cp_n)
                sx_PutString("COUNTRY", w_Pais)
                sx_PutString("REG", Dranovik2.zRegion)
                sx_PutString("TEL", w_Tel)
                sx_PutString("FAX", w_Fax)
                sx_PutString("EMAIL", w_Mail)
                sx_PutString("MOVEL", w_Mov)
                sx_PutDouble("PLAFOND", Dranovik2.zPlafond)
                sx_PutDouble("EXTRA", Dranovik2.zPlafInt)
                sx_PutString("SIT", w_Sit)
                sx_PutString("VEND", Dranovik2.zVend)
                sx_PutString("DEPT", w_Dep)
                sx_PutString("CONTACT1", w_Cont_1)
                sx_PutString("DEPT1", w_Dep1)
                sx_PutString("TEL1", w_Tel1)
                sx_PutString("MOVEL1", w_Mov1)
                sx_PutString("EMAIL1", w_Mail1)
                sx_PutString("CONTACT2", w_Cont_2)
                sx_PutString("DEPT2", w_Dep2)
                sx_PutString("TEL2", w_Tel2)
                sx_PutString("MOVEL2", w_Mov2)
                sx_PutString("EMAIL2", w_Mail2)
                sx_PutString("CONTACT3", w_Cont_3)
                sx_PutString("DEPT3", w_Dep3)
                sx_PutString("TEL3", w_Tel3)
                sx_PutString("MOVEL3", w_Mov3)
                sx_PutString("EMAIL3", w_Mail3)
                sx_PutString("NIVEL", w_nivel)
                sx_PutString("OBS", Dranovik2.zRemarks)
                sx_PutString("AVISOS", Dranovik2.zWarn)
                sx_Select(w_Tabel1)
            End If
            sx_Skip(1)
        Loop
        ' Closes both tables so the output file is no longer held exclusively.
        sx_CloseAll()
        ' w_count counts only the rows that passed every filter.
        MsgBox(w_count & " clientes seleccionados", MsgBoxStyle.Information)
        Return True
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Cursor = Cursors.WaitCursor
        ' Uses a fixed name in the temp folder, so each print replaces the previous table.
        w_file = Dranovik1.mTempFolder & "T0000CNT"
        xCriaTempFile(w_file)
        xExtraiDados()
        Cursor = Cursors.Default
        ' These report settings go on the shared Dranovik1 object. Nothing else is passed to
        ' CRPrint from this form.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_NORVALIA2.rpt"
        Dranovik1.mSubRep = ""
        Dranovik1.mPrtFilter = ""
        Dranovik1.mChangeSeq = True
        Dranovik1.mSelectedSort = ""
        Dranovik1.mRepName = sMapName.Text
        Cursor = Cursors.Default

        ' The report file is checked only after the data has been extracted. If it is missing, the
        ' sub exits and the form stays open.
        If System.IO.File.Exists(Dranovik1.mReport) Then
        Else
            MsgBox("O mapa " & Dranovik1.mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim Report As New CRPrint()
        Dim _printForm As CRPrint = Report
        ' Shown modally. When the viewer closes, it is disposed and then this form disposes
        ' itself.
        _printForm.ShowDialog()
        _printForm.Dispose()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the form without building the list or printing.
    ''' </summary>
    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        MyBase.Dispose()
    End Sub


End Class
