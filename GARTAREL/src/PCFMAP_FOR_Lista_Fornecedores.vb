' Fills two pick lists from the type and region tables when the form loads, then on print builds a
' temporary DBF table with a CDX index and copies into it the supplier records that pass the
' chosen group, region and status filters. The report's settings are then placed in shared
' variables and a report dialog is shown. The temp file's base path is kept in w_file, which
' btnPrint_Click sets before calling xCriaTempFile and then xExtraiDados. The table must therefore
' exist before extraction opens it. Each sx_ call acts on whichever table was last opened or
' selected.
Imports System.IO
Imports Apollo.ApolloAPI

Public Class PCFMAP_FOR_Lista_Fornecedores

    Inherits System.Windows.Forms.Form
    Private w_file As String

    Private Sub PCFMAP_FOR_Lista_Fornecedores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DranovikX.XUSE(fPCFTIP, "SHARE")
        sGrupo.AllHeaderCaptions = "Cod;Tipo"
        Dim W_CNT = sx_RecCount()
        ' MaxVisible is set to the record count so every type row is shown without scrolling.
        sGrupo.MaxVisible = W_CNT

        sx_GoTop()
        Dim I = 0
        ' sx_Eof returns 0 while records remain, so the loop reads from the top through the last
        ' record.
        Do While sx_Eof() = 0
            sGrupo.AddRow()
            sGrupo.set_ItemText(I, 0, sx_GetString("T_CODE"))
            sGrupo.set_ItemText(I, 1, sx_GetString("T_NAME"))
            I = I + 1
            sx_Skip(1)
        Loop
        ' The type table is closed before the region table is opened, so the region reads that
        ' follow cannot hit it.
        sx_Close() ' Fecha a Tabela

        DranovikX.XUSE(fPCFREG, "SHARE")
        sRegion.AllHeaderCaptions = "Cod;Região"
        W_CNT = sx_RecCount()
        sRegion.MaxVisible = W_CNT

        sx_GoTop()
        I = 0
        Do While sx_Eof() = 0
            sRegion.AddRow()
            sRegion.set_ItemText(I, 0, sx_GetString("R_CODE"))
            sRegion.set_ItemText(I, 1, sx_GetString("R_NAME"))
            I = I + 1
            sx_Skip(1)
        Loop
        sx_Close() ' Fecha a Tabela

        ' Active suppliers are included by default, while frozen ones appear only if sFrozen is
        ' ticked.
        sActive.Checked = True


    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frm As Form

        Me.Cursor = Cursors.WaitCursor

        ' The name has no extension because xCriaTempFile adds .DBF and .CDX and xExtraiDados
        ' opens the table by this base name.
        w_file = mTempFolder & "T0000FOR"
        xCriaTempFile(w_file)
        xExtraiDados()

        mReport = mPath8 & "CR_PCFFOR1.rpt"
        mSubRep = ""
        mPrtFilter = ""
        mChangeSeq = True
        mSelectedSort = "CODIGO"
        mFunction = ""

        mRepName = "Lista de Fornecedores"

        Me.Cursor = Cursors.Default

        ' The report file is checked only after extraction, so a missing report still leaves the
        ' temp table built.
        If File.Exists(mReport) = False Then
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The form is hidden, not disposed, while the modal dialog runs.
        Me.Hide()

        frm = CType(New CRPrint(), Form)
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Function xCriaTempFile(ByRef w_file As String)
        Dim w_tempFile As String
        Dim w_indexFile As String

        ' Any earlier DBF and CDX are removed first; File.Delete does not fail when the file is
        ' absent.
        File.Delete(w_file & ".DBF")
        w_tempFile = (w_file & ".DBF")
        w_indexFile = (w_file & ".CDX")
        File.Delete(w_indexFile)

        Dim i As Integer


        i = 13
        Dim w_result As Object = sx_CreateNew(w_tempFile, "Tmp", SDEFOX, i)
        sx_CreateField("CODIGO", "C", 8, 0)
        sx_CreateField("NOME", "C", 40, 0)
        sx_CreateField("STATUS", "C", 1, 0)
        sx_CreateField("CLASSE", "C", 1, 0)
        sx_CreateField("NIVEL", "C", 1, 0)
        sx_CreateField("CONTRIB", "C", 12, 0)

        sx_CreateField("REGIAO", "C", 1, 0)
        sx_CreateField("GRUPO", "C", 1, 0)
        sx_CreateField("DIAS_PP", "N", 3, 0)
        sx_CreateField("DESCT_PP", "N", 5, 2)
        sx_CreateField("VEND", "C", 4, 0)

        sx_CreateField("LOCAL", "C", 30, 0)
        sx_CreateField("TEL", "C", 20, 0)

        sx_CreateExec()
        sx_Close() ' Fecha a Tabela
        w_result = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' The TmpCdx1 tag on CODIGO is the order that xExtraiDados sets on the temp table.
        w_result = sx_IndexTag(w_indexFile, "TmpCdx1", "CODIGO", 0, 0, "")
        sx_Close() ' Fecha a Tabela
        Return True
    End Function


    Function xExtraiDados()
        Dim tabela As Object
        Dim w_tabela As Object
        Dim i As Object
        Dim w_cod As Object
        Dim w_nome As Object
        Dim w_classe As Object
        Dim w_region As Object
        Dim w_diaspp As Object
        Dim w_descpp As Object
        Dim w_local As Object
        Dim w_tel As Object
        Dim w_cont As Object

        tabela = DranovikX.XUSE(fPCFFOR, "SHARE")
        sx_SetOrder(sx_TagArea("PCFFOR1"))

        w_tabela = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        sx_SetOrder(sx_TagArea("TmpCdx1"))

        ' The supplier table must be current again because opening the temp table switched the
        ' area.
        sx_Select(tabela)

        i = 0
        UltraProgressBar1.Visible = True
        UltraProgressBar1.Maximum = 0
        UltraProgressBar1.Maximum = 250

        Do While sx_Eof() = 0
            i = i + 1

            ' Every 50 records the bar moves one step. For example, i=100 gives 2, and i=12500
            ' gives j=250, which reaches Maximum, so i becomes 50 and the bar drops to 0; the next
            ' step at i=100 shows 2 again.
            If i Mod 50 = 0 Then
                Dim j = CInt(i / 50)
                If j >= UltraProgressBar1.Maximum Then
                    i = 50
                    j = 0
                End If
                UltraProgressBar1.Value = j
                UltraProgressBar1.Refresh()
            End If

            mVend = sx_GetString("F_VEND") ' Vendedor 
            mGrupo = sx_GetString("F_GRUPO") ' Grupo
            w_region = sx_GetString("F_REGION") ' Região
            mStatus = sx_GetString("F_STATUS") ' Status
            Dim par0 = True

            If par0 = True Then
                ' A blank combo means no filter; otherwise the first four characters of its text
                ' must equal the record's field.
                If Trim(sGrupo.Text) <> "" Then
                    If mGrupo <> Mid(sGrupo.Text, 1, 4) Then par0 = False
                End If
            End If

            If par0 = True Then
                If Trim(sRegion.Text) <> "" Then
                    If w_region <> Mid(sRegion.Text, 1, 4) Then par0 = False
                End If
            End If

            If par0 = True Then
                ' Status A is dropped when sActive is unticked, and X when sFrozen is unticked;
                ' every other status passes.
                If sActive.Checked = False And mStatus = "A" Then par0 = False
            End If

            If par0 = True Then
                If sFrozen.Checked = False And mStatus = "X" Then par0 = False
            End If

            If par0 = True Then
                sx_Select(tabela)

                w_cod = sx_GetString("F_SUPPLIER")
                w_nome = sx_GetString("F_NAME")
                ' mGrupo is reloaded from F_GRUPO, so the value written is the F_GRUPO value
                ' tested above.
                mGrupo = sx_GetString("F_GRUPO")
                w_classe = sx_GetString("F_CLASS")
                mNivel = sx_GetString("F_NIVEL")
                w_region = sx_GetString("F_REGION")
                w_diaspp = sx_GetInteger("F_DAYS_PP")
                w_descpp = sx_GetDouble("F_DESCT_PP")
                w_local = sx_GetString("F_PTL_NM")
                w_tel = sx_GetString("F_PHONE1")
                w_cont = sx_GetString("F_SIN")

                sx_Select(w_tabela)
                sx_AppendBlank()
                sx_PutString("CODIGO", w_cod)
                sx_PutString("NOME", w_nome)
                sx_PutString("GRUPO", mGrupo)
                sx_PutString("STATUS", mStatus)
                sx_PutString("CLASSE", w_classe)
                sx_PutString("NIVEL", mNivel)
                sx_PutString("REGIAO", w_region)
                sx_PutString("VEND", mVend)
                sx_PutInteger("DIAS_PP", w_diaspp)
                sx_PutDouble("DESCT_PP", w_descpp)
                sx_PutString("LOCAL", w_local)
                sx_PutString("TEL", w_tel)
                sx_PutString("CONTRIB", w_cont)

            End If

            sx_Select(tabela)
            sx_Skip(1)

        Loop

        ' Closing all areas releases the exclusive hold on the temp table.
        sx_CloseAll()

        UltraProgressBar1.Value = UltraProgressBar1.Maximum
        UltraProgressBar1.Refresh()

        Return True

    End Function

End Class
