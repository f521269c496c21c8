' Builds a temporary listing of structure records (composed products) and prints it through a
' report. On load, the group combo is filled from PCFTAB rows whose T_TABELA is "G". On print,
' xCriaTempFile first recreates the temporary DBF and its GRUPO+PRODUTO index. xExtraiDados then
' copies PCFEDP rows into it, looks up product names in PCFPRO, optionally filters by the chosen
' group, and sets mResult to "1", which gates the report.
Imports Apollo.ApolloAPI
Imports System.IO

Public Class PCFMAP_Lista_de_Estruturas

    ''' <summary>
    ''' Base path of the temporary table, without extension; btnPrint_Click must set it before
    ''' xExtraiDados reopens the table from it.
    ''' </summary>
    Private w_file As String

    Private Sub PCFMAP_Lista_de_Estruturas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim XX_Use = DranovikX.XUSE(fPCFTAB, "SHARE")
        ' The seek and loop below assume this order keeps the "G" rows together, starting where
        ' sx_Seek("G") lands.
        sx_SetOrder(sx_TagArea("PCFTAB1"))
        sGrupo.AllHeaderCaptions = "Cod;Tipo de Actividade"
        sGrupo.MaxVisible = 7
        'Preenchendo combo box com Grupos
        sx_Seek("G")
        Dim w_row = 0
        ' Stops at the first non-"G" row or at end of file; w_row is the index of the row just
        ' added, so ItemText writes into it.
        While sx_GetString("T_TABELA") = "G" And sx_Eof() = 0
            ' Adiciona uma linha e preenche com dados do ficheiro
            sGrupo.AddRow()
            sGrupo.ItemText(w_row, 0) = sx_GetString("T_CODE")
            sGrupo.ItemText(w_row, 1) = sx_GetString("T_DESCR")
            w_row = w_row + 1
            sx_Skip(1)
        End While
        sx_Close()
        Me.sMapName.Text = "Lista de Actividades / Produtos Compostos"
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        w_file = mTempFolder & "F0000EDP"
        Dim XX_temp = xCriaTempFile(w_file)
        XX_temp = xExtraiDados()
        ' mResult is set to "1" only at the end of xExtraiDados, so report settings are applied
        ' only after a completed extraction.
        If mResult = "1" Then
            ' Definição das variáveis do CRPrint
            mReport = mPath8 & "CR_PCFN90.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = True
            mSelectedSort = "PRODUTO"
            mRepName = Trim(sMapName.Text)
            Me.Cursor = Cursors.Default
            ' A missing report returns with the cursor already reset and the form still visible.
            If File.Exists(mReport) = False Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The form stays hidden while the report dialog runs modally.
            Me.Hide()
            Dim New_CRPrint As New CRPrint
            Dim HB_calc01 As New CRPrint()
            HB_calc01.ShowDialog()
            HB_calc01.Dispose()
            New_CRPrint.Dispose()

        End If
    End Sub

    Private Sub btnDesiste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDesiste.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Deleting a file that does not exist raises no error, so the first run works. The table is
    ''' created, closed, then reopened exclusively so the index tag can be built.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)

        ' Apaga ficheiros temporários
        File.Delete(w_file & ".DBF")
        Dim w_cdx As String = w_file & ".CDX"
        File.Delete(w_cdx)

        Dim XX_TMP As Object

        ' Cria ficheiro temporário
        Dim XX_Ficheiro As Object = w_file & ".DBF"

        'create dbf table in order to create an index
        Dim SDEFAULT As Integer = SDEFOX
        ' The final 9 matches the nine fields defined below.
        XX_TMP = sx_CreateNew(XX_Ficheiro, "Tmp", SDEFAULT, 9)

        'criação dos campos
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("GRUPO", "C", 1, 0)
        sx_CreateField("TABELA", "N", 12, mDec)
        sx_CreateField("CUSTO", "N", 12, mDec)
        sx_CreateField("DESCR", "C", 250, 0)
        sx_CreateField("DATA", "C", 20, 0)
        sx_CreateField("DATE", "D", 8, 0)
        sx_CreateField("DEC", "N", 1, 0)
        'cria
        sx_CreateExec()
        sx_Close()

        XX_TMP = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The key joins the fixed-width fields, so rows sort by group first, then by the
        ' 12-character product code.
        XX_TMP = sx_IndexTag(w_cdx, "TmpCdx1", "GRUPO+PRODUTO", 0, 0, "")
        sx_Close()
        Return True
    End Function

    Function xExtraiDados()
        'Abertura da Tabela de Estrutura
        Dim T_Datax = DranovikX.XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))
        'Abertura da Tabela de Produtos
        Dim T_PRO = DranovikX.XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        Dim T_Tmp = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(CShort(T_Datax))
        sx_GoTop()
        Dim P As Object
        Dim c = 0
        Dim w_recs = 0
        Dim w_pro
        Dim w_date
        Dim w_date1
        Dim w_desc
        Dim w_time1
        Dim w_nome

        '--------------------------------------------------------------------------------------------
        'Preenche barra de progresso
        '--------------------------------------------------------------------------------------------
        UltraProgressBar1.Visible = True
        ' The bar shows c/50 every 50 records. At c = 12500, P reaches 250, so c restarts at 50
        ' and the bar drops to 0; the next update is at c = 100 with P = 2.
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250
        While sx_Eof() = 0
            c = c + 1
            If (c Mod 50) = 0 Then
                P = CInt(c / 50)
                If P >= UltraProgressBar1.Maximum Then
                    c = 50
                    P = 0
                End If
                UltraProgressBar1.Value = P
                UltraProgressBar1.Refresh()
            End If
            '--------------------------------------------------------------------------------------------

            mProduct = sx_GetString("E_ESTRUCT")
            mGrupo = sx_GetString("E_GRUPO")
            w_date = xx_GetDateString("E_DATE")
            w_desc = sx_GetString("E_DESCR")
            mCusto = sx_GetDouble("E_CUSTO")
            mTabela = sx_GetDouble("E_TABELA")
            w_date1 = xx_GetDateString("E_DATE1")
            w_time1 = sx_GetString("E_TIME1")

            ' Le Produtos
            sx_Select(T_PRO)
            ' The product name comes from seeking the structure code in PCFPRO1 order.
            sx_Seek(mProduct)
            If sx_Eof() = 0 Then
                w_nome = sx_GetString("P_NAME")
            Else
                w_nome = w_pro
            End If

            ' Regista em TEMP
            Dim ImpRegisto = True
            ' A blank combo keeps every record; otherwise only records whose E_GRUPO equals the
            ' trimmed combo text are kept.
            If Trim(sGrupo.EditText) <> "" Then
                If Trim(sGrupo.EditText) <> mGrupo Then
                    ImpRegisto = False
                End If
            End If
            If ImpRegisto = True Then
                w_recs = w_recs + 1
                sx_Select(T_Tmp)
                sx_AppendBlank()
                sx_PutString("PRODUTO", mProduct)
                sx_PutString("NOME", w_nome)
                sx_PutString("GRUPO", mGrupo)
                sx_PutDateString("DATE", w_date)
                sx_PutString("DESCR", w_desc)
                sx_PutDouble("CUSTO", mCusto)
                sx_PutDouble("TABELA", mTabela)
                ' DATA holds the second date and the time text, separated by a space.
                sx_PutString("DATA", w_date1 & " " & w_time1)
                sx_PutDouble("DEC", mDec)
            End If

            ' The structure area must be reselected before the skip, because the loop's sx_Eof
            ' test reads the current area.
            sx_Select(T_Datax)
            sx_Skip(1)
        End While

        ' Fecha ficheiros DBF
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()
        mResult = "1"
        Return True
    End Function

End Class
