' Fills three pick-lists (client type, region, salesperson) from shared tables, then on print
' copies the matching client addresses into a temporary FoxPro-format table and opens a report for
' one of two label layouts. btnPrint_Click sets w_file, calls xCriaTempFile to build the empty
' table and its NOME index, then calls xExtraiDados to fill it. The module-level variables such as
' mReport are set just before CRPrint is shown. xExtraiDados opens w_file itself, so it relies on
' btnPrint_Click having set the field and on xCriaTempFile having run first.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports Apollo.ApolloAPI

Public Class NORVALIA_Labels

    ''' <summary>
    ''' Base path of the temporary table, without extension. xCriaTempFile takes it as a parameter
    ''' of the same name, which hides this field inside that function.
    ''' </summary>
    Dim w_file As String

    ''' <summary>
    ''' Each list is filled the same way: open the table, set headers, size the list to the record
    ''' count, then walk from top to Eof adding one row per record.
    ''' </summary>
    Private Sub NORVALIA_Labels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call XUSE(fPCFTIP, "SHARE")                                             'TIPO de CLIENTE
        sType.AllHeaderCaptions = "Cod;Tipo"
        Dim I = sx_RecCount()
        sType.MaxVisible = I
        sx_GoTop()
        ' w must track AddRow so that ItemText writes into the row just added; it is reset to 0
        ' before each table.
        Dim w = 0
        Do While sx_Eof() = 0
            sType.AddRow()
            sType.ItemText(w, 0) = sx_GetString("T_CODE")    'codigo
            sType.ItemText(w, 1) = sx_GetString("T_NAME")    'descricao
            w += 1
            sx_Skip(1)
        Loop
        sx_Close()

        Call XUSE(fPCFREG, "SHARE")                                          'Região
        sRegion.AllHeaderCaptions = "Cod;Região"
        I = sx_RecCount()
        sRegion.MaxVisible = I
        sx_GoTop()
        w = 0
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.ItemText(w, 0) = sx_GetString("R_CODE")    'codigo
            sRegion.ItemText(w, 1) = sx_GetString("R_NAME")    'descricao
            w += 1
            sx_Skip(1)
        Loop
        sx_Close()

        Call XUSE(fPCFVEN, "SHARE")                                         'VENDEDOR
        sVend.AllHeaderCaptions = "Cod;Vendedor"
        I = sx_RecCount()
        sVend.MaxVisible = I
        sx_GoTop()
        w = 0
        Do While sx_Eof() = 0
            sVend.AddRow()
            sVend.ItemText(w, 0) = sx_GetString("A_CODE")    'codigo
            sVend.ItemText(w, 1) = sx_GetString("A_NAME")    'descricao
            w += 1
            sx_Skip(1)
        Loop
        sx_Close()

        ' Defaults are active clients only and format index 0, which btnPrint_Click maps to the 7
        ' x 3 layout.
        sActive.Checked = True
        sFormat.CheckedIndex = 0

    End Sub

    ' cria um ficheiro temporário
    Public Function xCriaTempFile(ByRef w_file As String)

        ' Old DBF and CDX files are removed so the new table starts empty; File.Delete does not
        ' fail when a file is absent.
        File.Delete(w_file + ".DBF")
        Dim w_file_cdx As String = w_file + ".CDX"
        File.Delete(w_file_cdx)

        'criar Temp.DBF
        Dim w_ret
        Dim w_nCampos As Integer = 8
        ' The field count 8 matches the eight sx_CreateField calls that follow, and nothing is
        ' written until sx_CreateExec.
        w_ret = sx_CreateNew((w_file + ".DBF"), "Tmp", SDEFOX, w_nCampos)
        sx_CreateField("CODE", "C", 8, 0)
        sx_CreateField("NOME", "C", 50, 0)
        sx_CreateField("ADDR1", "C", 40, 0)
        sx_CreateField("ADDR2", "C", 40, 0)
        sx_CreateField("CITY", "C", 30, 0)
        sx_CreateField("POSTAL", "C", 14, 0)
        sx_CreateField("PTL_NM", "C", 30, 0)
        sx_CreateField("COUNTRY", "C", 30, 0)
        sx_CreateExec()
        sx_Close()

        'tmp*.cdx
        w_ret = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The table is reopened exclusively to build tag TmpCdx1 on NOME, which xExtraiDados later
        ' sets as the order.
        w_ret = sx_IndexTag(w_file_cdx, "TmpCdx1", "NOME", 0, 0, "")
        sx_Close()

    End Function

    Public Function xExtraiDados()

        ' i and t are the work-area handles for the client table and the temporary table, and
        ' sx_Select switches between them.
        Dim i = XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))

        Dim t = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))                                                          ' NOME

        ' Opening the temporary table made it current, so the client table is selected again
        ' before reading.
        sx_Select(i)

        sx_GoTop()
        Dim w = 0
        Do While sx_Eof() = 0

            ' Each filter applies only when its control is not blank, and a record must pass every
            ' active filter. Only sGrupo is trimmed before it is compared.
            Dim ok As Boolean = True
            If sType.EditText <> "" Then If sType.EditText <> sx_GetString("C_TYPE") Then ok = False
            If sRegion.EditText <> "" Then If sRegion.EditText <> sx_GetString("C_REGION") Then ok = False

            If sNivel.Text <> "" Then If sNivel.Text <> sx_GetString("C_NIVEL") Then ok = False
            If sGrupo.Text <> "" Then If Trim(sGrupo.Text) <> sx_GetString("C_GRUPO") Then ok = False


            If sVend.EditText <> "" Then If sVend.EditText <> sx_GetString("C_VEND") Then ok = False

            If sActive.Checked = True Then If sx_GetString("C_STATUS") <> "A" Then ok = False

            If ok = True Then
                zCliCode = sx_GetString("C_CLIENT")    'codigo
                zCliName = sx_GetString("C_NAME")      'designação
                Dim xAddr_1 = sx_GetString("C_ADDR_1")   'Direcção
                Dim xAddr_2 = sx_GetString("C_ADDR_2")   'Direcção
                Dim xCity = sx_GetString("C_CITY")        'Cidade
                Dim xPostal = sx_GetString("C_POSTAL")    'Cod Postal
                Dim xPtl_NM = sx_GetString("C_PTL_NM")    'descrição Cod Postal
                Dim xCTY = sx_GetString("C_COUNTRY")    'País
                ' Matches with a blank first address line are neither written nor counted,
                ' so the message shows the number of rows written.
                If Len(Trim(xAddr_1)) > 0 Then
                    w += 1
                    'GRAVA
                    sx_Select(t)
                    sx_AppendBlank()
                    sx_PutString("CODE", zCliCode)
                    sx_PutString("NOME", zCliName)
                    sx_PutString("ADDR1", xAddr_1)
                    sx_PutString("ADDR2", xAddr_2)
                    sx_PutString("CITY", xCity)
                    sx_PutString("POSTAL", xPostal)
                    sx_PutString("PTL_NM", xPtl_NM)
                    sx_PutString("COUNTRY", xCTY)

                End If
                ' The client table is reselected whether or not a row was written, so that sx_Skip
                ' advances through clients.
                sx_Select(i)
            End If
            sx_Skip(1)
        Loop

        ' Closing all areas also releases the exclusive hold on the temporary table.
        sx_CloseAll()

        MsgBox(w & " etiquetas", MsgBoxStyle.Information)

    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Me.Cursor = Cursors.WaitCursor
        ' The file name is fixed, so each run replaces the previous table.
        w_file = mTempFolder + "T0000LBL" 'File Temporario

        'Cria um temporário para aceitar os dados
        xCriaTempFile(w_file)

        'extrai dados
        xExtraiDados()

        Me.Cursor = Cursors.Default

        ' Index 0 selects the 7 x 3 layout, and any other index selects 8 x 3.
        If sFormat.CheckedIndex = 0 Then        '7 X 3
            mReport = mPath8 + "CR_NORVALIA_Labels7.rpt"
        Else                                    '8 X 3
            mReport = mPath8 + "CR_NORVALIA_Labels8.rpt"
        End If
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = False
        mSelectedSort = ""
        mRepName = "Etiquetas de Endereço"

        Me.Cursor = Cursors.Default

        ' This check runs after extraction, so the table is rebuilt even when the report file is
        ' missing.
        If Not IO.File.Exists(mReport) Then
            MsgBox("O mapa " + mReport + " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim Form2 As CRPrint
        Form2 = New CRPrint
        Form2.ShowDialog()
        Form2.Dispose()
        ' The form closes once the report dialog returns.
        Me.Dispose()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

End Class
