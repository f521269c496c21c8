' Lists open receivables and runs row actions on them. Menu items set a pending action name in
' mFunction and arm the grid with mGridActive. xDecideWhatToDo then reads the selected row's
' record number and the client code and name, and opens the matching form. xCriaFich rebuilds the
' temporary table in w_file. xExtraiDados fills it from fPCFFCT, keeping records with status B and
' type F, C or D that pass the mCRFiltro due-date filter and are in EUR. Navigator events change
' the filter and reload the data, and the Excel option saves the grid to a workbook.
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports Apollo

Partial Public Class PCF590_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing until a menu item has set mGridActive, and ignores clicks on fixed header rows.
    ''' It disarms the grid before acting, so each menu choice runs its action at most once.
    ''' </summary>
    Private Function xDecideWhatToDo()

        If mGridActive = True Then
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last grid column holds the record number of the row in the temporary table,
            ' which sx_Go uses to position on it.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mGridActive = False
            Me.Grid1.FocusRect = FocusRectEnum.None
            Me.Grid1.HighLight = HighLightEnum.Never
            Me.Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Me.Grid1.ShowCursor = False
            Dim w_refresh
            w_refresh = False

            ' The temporary table is opened shared only long enough to copy the client code and
            ' name into mCliCode and mCliName, which the later branches read.
            DranovikX.XUSE(w_file, "SHARE")
            ApolloAPI.sx_Go(mPointer1)
            mCliCode = ApolloAPI.sx_GetString("CLIENTE")
            mCliName = ApolloAPI.sx_GetString("NOME")
            ApolloAPI.sx_Close()

            ' CLet and Status both look up the client by code in fNORVALIA through tag NORVALIA1.
            ' If no record is found, the function exits quietly with the grid already disarmed and
            ' no form opened. Otherwise mPointerP2 holds the found record number.
            If mFunction = "CLet" Then
                DranovikX.XUSE(fNORVALIA, "SHARE")
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
                ApolloAPI.sx_Seek(mCliCode)
                If ApolloAPI.sx_Eof = 0 Then
                    mPointerP2 = ApolloAPI.sx_RecNo
                    ApolloAPI.sx_Close()
                Else
                    ApolloAPI.sx_Close()
                    Exit Function
                End If

                MsgBox("Visualiza Conta Letras ainda não está implementado")
            ElseIf mFunction = "View" Then
                Dim wFrmView As New PCF591_View_Item
                wFrmView.ShowDialog()
                w_refresh = True
            ElseIf mFunction = "Status" Then
                DranovikX.XUSE(fNORVALIA, "SHARE")
                ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("NORVALIA1"))
                ApolloAPI.sx_Seek(mCliCode)
                If ApolloAPI.sx_Eof = 0 Then
                    mPointerP2 = ApolloAPI.sx_RecNo
                    ApolloAPI.sx_Close()
                Else
                    ApolloAPI.sx_Close()
                    Exit Function
                End If

                ' mPointerP2 has been set just above, before this dialog opens.
                Dim wFrmConta As New NORVALIA_Conta_Corrente
                wFrmConta.ShowDialog()
                w_refresh = True
            ElseIf mFunction = "Recon" Then
                ' After the collection form closes, the temporary table is rebuilt from scratch
                ' with the All filter. Display then restarts from the first row with mPointer 0
                ' and mSeq 1.
                mPointer1 = 0
                Dim wFrmCobr As New PCF510_Cobrança
                wFrmCobr.ShowDialog()
                mCRFiltro = "All"
                xCriaFich()
                xExtraiDados()

                mPointer = 0
                mSeq = 1
                Show_Data()
            ElseIf mFunction = "PedePag" Then
                Dim wFrmPedePag As New PCF593_Pede_Pagamento
                wFrmPedePag.ShowDialog()
            Else
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            ' Only the View and Status branches set w_refresh. Recon redraws on its own, and
            ' PedePag does not redraw.
            If w_refresh Then
                Show_Data()
            End If

        End If
    End Function
    ''' <summary>
    ''' Like the other row-action menu items, this only styles the grid to show a selection and
    ''' records the action. The work itself happens in xDecideWhatToDo.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        Me.Grid1.HighLight = HighLightEnum.WithFocus
        Me.Grid1.FocusRect = FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"

        mGridActive = True

    End Sub

    Private Sub PCF590_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Attaches one multi-line hint to the grid explaining how to open the options menu.
    ''' </summary>
    Function xSetTooltips()

        Dim wTip
        wTip = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
        "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
        "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
        "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf & _
        "M=Modifica, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        ToolTip1.SetToolTip(Me.Grid1, wTip)

    End Function

    ''' <summary>
    ''' Deletes and recreates the temporary DBF and its CDX, then reopens the table exclusively to
    ''' build three index tags. It must run before xExtraiDados, which opens w_file and empties it.
    ''' </summary>
    Function xCriaFich()

        Dim wFileCdx As String
        wFileCdx = w_file & ".CDX"
        ' File.Delete does not fail when the file is already absent, so a first run with no
        ' earlier table works.
        System.IO.File.Delete(wFileCdx)

        Dim wFileDBF
        wFileDBF = w_file & ".DBF"
        Dim w_UseTemp

        If System.IO.File.Exists(wFileDBF) = True Then
            System.IO.File.Delete(w_file & ".DBF")
        End If

        Dim wFieldCount As Integer
        ' Must equal the number of sx_CreateField calls below, which is 13.
        wFieldCount = 13

        w_UseTemp = Apollo.ApolloAPI.sx_CreateNew(wFileDBF, "Tmp", SDEFOX, wFieldCount)
        Apollo.ApolloAPI.sx_CreateField("CLIENTE", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("NOME", "C", 40, 0)
        Apollo.ApolloAPI.sx_CreateField("TIPO", "C", 1, 0)
        Apollo.ApolloAPI.sx_CreateField("NUMERO", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("DATA", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("PER", "N", 4, 0)
        Apollo.ApolloAPI.sx_CreateField("VENC", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("VEND", "C", 4, 0)
        Apollo.ApolloAPI.sx_CreateField("VALOR", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("PAGO", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("RESTA", "N", 12, 2)
        Apollo.ApolloAPI.sx_CreateField("RECIBO", "C", 8, 0)
        Apollo.ApolloAPI.sx_CreateField("REC_DT", "D", 8, 0)
        Apollo.ApolloAPI.sx_CreateExec()
        Apollo.ApolloAPI.sx_Close()
        Apollo.ApolloAPI.sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        ' DTOS turns a date into YYYYMMDD text, so the date tags sort in true date order. TmpCdx3
        ' groups rows by client and then by date within each client.
        Apollo.ApolloAPI.sx_IndexTag(wFileCdx, "TmpCdx1", "DTOS(DATA)", 0)
        Apollo.ApolloAPI.sx_IndexTag(wFileCdx, "TmpCdx2", "NUMERO", 0)
        Apollo.ApolloAPI.sx_IndexTag(wFileCdx, "TmpCdx3", "CLIENTE+DTOS(DATA)", 0)
        Apollo.ApolloAPI.sx_Close()


        ' The only failure check is whether the DBF exists after creation, which shows a message.
        If System.IO.File.Exists(wFileDBF) = False Then
            MsgBox("Criação do Temp falhou!")
        End If

    End Function

    ''' <summary>
    ''' Opens fPCFFCT read-write, ordered by tag PCFFCTA, and empties the temporary table with
    ''' sx_Zap. It then copies qualifying receivables into the temporary table, one row per source
    ''' record.
    ''' </summary>
    Function xExtraiDados()

        Dim I, z1, wResult
        Dim wBlock As Integer

        z1 = 0

        ' Block size used to count source records in groups of 50.
        Dim wCntRodape2:wCntRodape2 = 50

        Dim wUseF2

        Dim w_Cli,w_Nome,w_Type,w_Num,w_DtInv,w_DayspP,w_InvDt,w_DtPrev,w_Vend
        Dim w_Valor,w_Pago,w_Doc,w_DtPgm,w_Resta,w_Run,w_Moeda,w_DtVenc

        wUseF2 = XUSE(fPCFFCT, "RW")

        Apollo.ApolloAPI.sx_SetOrder(Apollo.ApolloAPI.sx_TagArea("PCFFCTA"))

        ' wResult and wUseF2 are the two work-area handles. sx_Select switches between them, and
        ' every field read or write acts on whichever area is selected.
        wResult = Apollo.ApolloAPI.sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
        Apollo.ApolloAPI.sx_Zap()

        Apollo.ApolloAPI.sx_Select(wUseF2)

        w_Type = "F"

        ' Three passes, one per type in the order F, C, D. Each pass seeks key "B" plus the type
        ' and stops at the first record whose status or type differs, or at end of file.
        For I = 1 To 3

            Apollo.ApolloAPI.sx_Seek("B" & (w_Type))

            Do While (Apollo.ApolloAPI.sx_GetString("F_STATUS") = "B" And Apollo.ApolloAPI.sx_GetString("F_TYPE") = w_Type And Not Apollo.ApolloAPI.sx_Eof)

                w_Cli = Apollo.ApolloAPI.sx_GetString("F_CLIENT")
                w_Nome = Apollo.ApolloAPI.sx_GetString("F_NAME")
                mType = Apollo.ApolloAPI.sx_GetString("F_TYPE")
                mNumber = Apollo.ApolloAPI.sx_GetString("F_NUMBER")
                w_DtInv = xx_GetDateString("F_INV_DT")
                w_DayspP = Apollo.ApolloAPI.sx_GetDouble("F_DAYS_PP")
                ' From here on dates use century-off format code 2, which affects how the date
                ' strings below are read and written.
                Apollo.ApolloAPI.sx_SetCentury(-1)
                Apollo.ApolloAPI.sx_SetDateFormat(2)
                w_DtPrev = xx_GetDateString("F_PREV_DT")
                ' A blank due date is filled in as invoice date plus F_DAYS_PP days and written
                ' back to the source record under a record lock. Extraction therefore changes
                ' fPCFFCT. For example, invoice 10 March with 30 days gives a due date of 9 April.
                If Trim(Mid(w_DtPrev, 1, 2)) = "" Then
                    w_DtVenc = DateAdd(DateInterval.Day, Apollo.ApolloAPI.sx_GetDouble("F_DAYS_PP"), xx_GetDateString("F_INV_DT"))
                    Apollo.ApolloAPI.sx_Rlock(Apollo.ApolloAPI.sx_RecNo)
                    Apollo.ApolloAPI.sx_PutDateString("F_PREV_DT", w_DtVenc)
                    Apollo.ApolloAPI.sx_Commit()
                    w_DtPrev = xx_GetDateString("F_PREV_DT")
                End If
                w_DtVenc = CDate(w_DtPrev)
                mVend = Apollo.ApolloAPI.sx_GetString("F_VEND")
                w_Valor = Apollo.ApolloAPI.sx_GetDouble("F_TOTLIQ")
                w_Pago = Apollo.ApolloAPI.sx_GetDouble("F_RECVD")
                w_Doc = Apollo.ApolloAPI.sx_GetString("F_DOCUM")
                w_DtPgm = xx_GetDateString("F_RECVD_DT")
                ' Type C amounts are negated so they reduce the balance. A C record of 100 with 0
                ' received gives VALOR -100 and RESTA -100.
                If mType = "C" Then
                    w_Valor = w_Valor * (-1)
                End If
                w_Resta = w_Valor - w_Pago
                w_Run = "n"

                ' Venc keeps due dates strictly before today, because a date one day past due
                ' gives DateDiff 1. NVenc keeps today and later. Any other filter value is reset
                ' to All and the record is kept.
                If mCRFiltro = "All" Then
                    w_Run = "s"
                ElseIf mCRFiltro = "Venc" Then
                    If DateDiff(DateInterval.Day, CDate(w_DtVenc), Today) > 0 Then
                        w_Run = "s"
                    End If
                ElseIf mCRFiltro = "NVenc" Then
                    If DateDiff(DateInterval.Day, CDate(w_DtVenc), Today) <= 0 Then
                        w_Run = "s"
                    End If
                Else
                    mCRFiltro = "All"
                    w_Run = "s"
                End If


                ' Records in a currency other than EUR are always dropped, whatever the filter.
                If Apollo.ApolloAPI.sx_GetString("F_MOEDA") <> "EUR" Then
                    w_Run = "n"
                End If

                If w_Run = "s" Then

                    ' Switches to the temporary area to append the row, then back to the source
                    ' area. sx_Skip must act on the source area, or the loop would walk the wrong
                    ' table.
                    Apollo.ApolloAPI.sx_Select(wResult)
                    Apollo.ApolloAPI.sx_AppendBlank()
                    Apollo.ApolloAPI.sx_PutString("CLIENTE", w_Cli)
                    Apollo.ApolloAPI.sx_PutString("NOME", w_Nome)
                    Apollo.ApolloAPI.sx_PutString("TIPO", mType)
                    Apollo.ApolloAPI.sx_PutString("NUMERO", mNumber)
                    Apollo.ApolloAPI.sx_PutDateString("DATA", w_DtInv)
                    Apollo.ApolloAPI.sx_PutDouble("PER", w_DayspP)
                    Apollo.ApolloAPI.sx_PutDateString("VENC", w_DtPrev)
                    Apollo.ApolloAPI.sx_PutString("VEND", mVend)
                    Apollo.ApolloAPI.sx_PutDouble("VALOR", w_Valor)
                    Apollo.ApolloAPI.sx_PutDouble("PAGO", w_Pago)
                    Apollo.ApolloAPI.sx_PutDouble("RESTA", w_Resta)
                    Apollo.ApolloAPI.sx_PutString("RECIBO", w_Doc)
                    Apollo.ApolloAPI.sx_PutDateString("REC_DT", w_DtPgm)
                    Apollo.ApolloAPI.sx_Commit()

                    Apollo.ApolloAPI.sx_Select(wUseF2)
                End If
                Apollo.ApolloAPI.sx_Skip(1)
                z1 = z1 + 1
                ' Every 50th record read sets wBlock to the block number, for example 2 when z1
                ' reaches 100.
                If z1 Mod wCntRodape2 = 0 Then
                    wBlock = z1 / wCntRodape2
                End If

            Loop

            If w_Type = "F" Then
                w_Type = "C"
            ElseIf w_Type = "C" Then
                w_Type = "D"
            End If
        Next I
        ' Closes every open work area, including the source table and the temporary table.
        Apollo.ApolloAPI.sx_CloseAll()

    End Function

    Private Sub miCCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCCorr.Click
        Me.Grid1.HighLight = HighLightEnum.WithFocus
        Me.Grid1.FocusRect = FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Status"
        mGridActive = True
    End Sub

    Private Sub miTot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTot.Click
        Dim wFrmTot As New PCFTOT_Contas_a_Receber
        wFrmTot.ShowDialog()
    End Sub

    Private Sub miRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRC.Click
        Me.Grid1.HighLight = HighLightEnum.WithFocus
        Me.Grid1.FocusRect = FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Recon"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Expanding a navigator group sets that group's filter to All and selects the next program
    ''' code in m_next_prg. A group text not listed here leaves m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "590"

        If mGrupo = "Faturação" Then
            mInvFiltro = "All"
            m_next_prg = "PCF180"
        ElseIf mGrupo = "Encomendas Cli" Then
            mEncFiltro = "All"
            m_next_prg = "PCFL80"
        ElseIf mGrupo = "Orçamentos" Then
            mOrcFiltro = "All"
            m_next_prg = "PCFK80"
        ElseIf mGrupo = "Recebido" Then
            mRecFiltro = "All"
            m_next_prg = "PCF580"
        ElseIf mGrupo = "A Receber" Then
            mCRFiltro = "All"
            m_next_prg = "PCF590"
        ElseIf mGrupo = "Compras" Then
            mForFiltro = "All"
            m_next_prg = "PCF280"
        ElseIf mGrupo = "Encomendas Forn" Then
            mForFiltro = "All"
            m_next_prg = "PCFF80"
        ElseIf mGrupo = "Pagamentos" Then
            mForFiltro = "All"
            m_next_prg = "PCF780"
        ElseIf mGrupo = "A Pagar" Then
            mForFiltro = "All"
            m_next_prg = "PCF770"
        End If

    End Sub

    ''' <summary>
    ''' Reloads only when the clicked filter differs from the current mCRFiltro, so clicking the
    ''' active filter does nothing. The grid background colour marks which filter is active. The
    ''' existing temporary table is reused and emptied by xExtraiDados, not recreated.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim wSubGroup
        wSubGroup = oNode.Text
        mPointer = 0

        If wSubGroup = "Todas" And mCRFiltro <> "All" Then
            Me.Grid1.BackColor = Color.LightCyan
            mCRFiltro = "All"
            xExtraiDados()
            Show_Data()
        ElseIf wSubGroup = "Vencidas" And mCRFiltro <> "Venc" Then
            Me.Grid1.BackColor = Color.Lavender
            mCRFiltro = "Venc"
            xExtraiDados()
            Show_Data()
        ElseIf wSubGroup = "Não Vencidas" And mCRFiltro <> "NVenc" Then
            Me.Grid1.BackColor = Color.Moccasin
            mCRFiltro = "NVenc"
            xExtraiDados()
            Show_Data()
        End If

    End Sub

    Private Sub miCLet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCLet.Click
        Me.Grid1.HighLight = HighLightEnum.WithFocus
        Me.Grid1.FocusRect = FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "CLet"
        mGridActive = True

    End Sub

    Private Sub miExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExcel.Click

        xExport()

    End Sub

    ''' <summary>
    ''' Saves the grid, fixed header cells included, as "Contas a Receber.xls" in My Documents,
    ''' replacing any earlier file, and then optionally opens it in Excel. Any error in the routine
    ''' jumps to myerror and shows the same message.
    ''' </summary>
    Function xExport()

        On Error GoTo myerror

        Dim wSaveFile


        wSaveFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim FileName
        FileName = "Contas a Receber"
        wSaveFile = wSaveFile & "\" & FileName & ".xls"

        MsgBox("Vai gravar o ficheiro " & FileName & ".xls em " & wSaveFile, MsgBoxStyle.Information, mSystemName)
        If System.IO.File.Exists(wSaveFile) Then System.IO.File.Delete(wSaveFile)
        C1.Win.C1FlexGrid.Extensions.SaveExcel(Me.Grid1, wSaveFile, FileName, FileFlags.IncludeFixedCells)
        ' Answering anything but Yes ends here, leaving the saved file without starting Excel.
        If MsgBox("Criou o ficheiro. Abre o Excel?", MsgBoxStyle.YesNo, "Dranovik") <> MsgBoxResult.Yes Then Exit Function

        Dim objExcel As New Microsoft.Office.Interop.Excel.Application
        objExcel.Visible = True

        Dim objWorkBook As Microsoft.Office.Interop.Excel.Workbook = objExcel.Workbooks.Open(wSaveFile)
        Dim objWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = objWorkBook.Worksheets(1)

        Exit Function

myerror:

        MsgBox("Erro de Abertura do ficheiro em Excel", MsgBoxStyle.Critical)
        Exit Function

    End Function

    ''' <summary>
    ''' Records the PedePag action and arms the grid like the other row-action items.
    ''' </summary>
    Private Sub miPedePag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Grid1.HighLight = HighLightEnum.WithFocus
        Me.Grid1.FocusRect = FocusRectEnum.Solid
        Me.Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "PedePag"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Opens its form at once, without arming the grid or needing a selected row.
    ''' </summary>
    Private Sub miRecProv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecProv.Click
        Dim wFrmRecProv As New PCF530_Recibo_Provisório
        wFrmRecProv.ShowDialog()

    End Sub
End Class
