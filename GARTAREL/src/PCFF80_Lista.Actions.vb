' Actions for the supplier order list form. Each menu handler sets mFunction, sets mGridActive and
' gives the grid a highlighted look. xDecideWhatToDo then reads the record number of the selected
' row and runs that action: printing, recalculating, or opening a modal dialog. It calls Show_Data
' afterwards when the action may have changed the data. The navigation bar, sort and find handlers
' change mSeq, mPointer and the filter fields before calling Show_Data. A menu choice must come
' before xDecideWhatToDo, which does nothing while mGridActive is False.
Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.IO
Imports Apollo.ApolloAPI

Partial Public Class PCFF80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the action named in mFunction against the selected grid row. The last grid column holds
    ''' the record number in PCFENC that the row shows.
    ''' </summary>
    Private Function xDecideWhatToDo() As Object
        If mGridActive = True Then
            ' Rows above Rows.Fixed are header rows and hold no record number, so choosing one
            ' ends the action.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' mPointer1 is the record number given to sx_Go further down.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' Undoes the heavy focus rectangle, constant highlight and DarkSeaGreen focus colour
            ' that the menu handlers set, so the grid looks normal again.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            ' Set to True only by branches whose dialog or recalculation can change orders, so the
            ' grid is reloaded only when needed.
            Dim Refresh As Object = False

            ' Comparing the first five characters matches all three print choices: "Print Por",
            ' "Print Spa" and "Print Eng".
            If Mid(mFunction, 1, 5) = "Print" Then
                DranovikX.XUSE(fPCFENC, "SHARE")
                ' Bof and Eof both true means the table holds no records. The table is closed
                ' before the message so it is not left open.
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                ' Copies the supplier code and the trimmed order number from the header record.
                ' The item loop and the report filter below use mNumber.
                sx_Go(mPointer1)
                mCliCode = sx_GetString("E_SUPPLIER")
                mNumber = Trim(sx_GetString("E_NUMBER"))
                sx_Close()
                ' The order is recalculated and its header rebuilt before the items are marked and
                ' the report is chosen, so the print reflects current totals.
                xCalcEncFor(mNumber)
                xCriaEncForHeader()

                'primeira tentativa para testar
                DranovikX.XUSE(fPCFEIT, "RW")
                ' With the PCFEIT5 order, seeking mNumber places the table on the first item line
                ' of that order, and the loop then walks the following lines.
                sx_SetOrder(sx_TagArea("PCFEIT5"))
                ' Ative os registos eliminados
                sx_SetDeleted(-1)
                sx_Seek(mNumber)
                ' Stops at end of file or at the first line whose trimmed I_NUMBER belongs to
                ' another order. If the seek finds nothing, no line is changed.
                Do While sx_Eof() = 0 And Trim(sx_GetString("I_NUMBER")) = mNumber
                    sx_Rlock(sx_RecNo)
                    ' Each line is locked and then gets I_MAP "F" when mContrib equals this one
                    ' value, and "I" in every other case.
                    If Trim(mContrib) = "502884347" Then
                        sx_PutString("I_MAP", "F")
                    Else
                        sx_PutString("I_MAP", "I")
                    End If
                    sx_Skip(1)
                Loop
                sx_Close()

                ' Only these three exact values pick a report file and title. Any other value
                ' leaves mReport and mRepName as they were.
                If mFunction = "Print Por" Then
                    mReport = mPath8 & "CR_PCFF70.rpt" : mRepName = "ENCª A FORNECEDOR"

                ElseIf mFunction = "Print Spa" Then
                    mReport = mPath8 & "CR_PCFF70_Spa.rpt" : mRepName = "PEDIDO A PROVEEDOR"

                ElseIf mFunction = "Print Eng" Then
                    mReport = mPath8 & "CR_PCFF70_Eng.rpt" : mRepName = "SUPPLIER ORDER:"

                End If
                ' Limits SubReport1 to this order's item lines; for example, order 123 gives
                ' {PCFEIT.I_NUMBER}='123'. The main report filter is empty. These fields are set
                ' before CRPrint is shown.
                mPrtFilter = "" : mSubFilter = "{PCFEIT.I_NUMBER}='" & mNumber & "'"
                mSubRep = "SubReport1"

                mChangeSeq = False
                rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, "Dranovik")
                ' Cancel skips the print dialog.
                If rc = MsgBoxResult.Ok Then
                    Dim obj As New CRPrint
                    obj.ShowDialog()
                    obj.Dispose()
                End If

            ElseIf mFunction = "Change Supplier" Then
                ' Opens the supplier change dialog for the chosen order; the grid is reloaded
                ' afterwards.
                Dim obj As New PCFF26_Muda_Supplier
                obj.ShowDialog()
                Refresh = True

            ElseIf mFunction = "Recalc" Then
                ' Uses the same header lookup as printing, but only recalculates the order, names
                ' it in a message and reloads the grid.
                DranovikX.XUSE(fPCFENC, "SHARE")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                sx_Go(mPointer1)
                mCliCode = sx_GetString("E_SUPPLIER")
                mNumber = Trim(sx_GetString("E_NUMBER"))
                sx_Close()
                xCalcEncFor(mNumber)
                MsgBox("Encomenda " & mNumber & " recalculada")
                Refresh = True

            ElseIf mFunction = "Docs" Then
                ' mCallFrom is set to "E" before the documents dialog opens. This branch does not
                ' set Refresh, so the grid is not reloaded.
                mCallFrom = "E"
                Dim objDOC As New PCFSYS_List_Documents
                objDOC.ShowDialog()

            ElseIf mFunction = "View Header" Then
                Dim obj As New PCFF22_EncHdr_Mod
                obj.ShowDialog()
                Refresh = True

            ElseIf mFunction = "View Items" Then
                Dim obj As New PCFF23_ListItems
                obj.ShowDialog()
                Refresh = True

            ElseIf mFunction = "Delete" Then
                Dim obj As New PCFF27_Elimina_Encomenda
                obj.ShowDialog()
                Refresh = True

            Else
                ' Any other mFunction value is shown by name with a "not defined" message in the
                ' current language.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            ' Show_Data reloads the grid once, after the dialog has closed or the recalculation
            ' has ended.
            If Refresh = True Then : Show_Data() : End If
        End If
    End Function

    ''' <summary>
    ''' Like the other mi handlers that set mFunction, this one only arms the grid with a heavy
    ''' focus rectangle and a DarkSeaGreen highlight. The action runs later in xDecideWhatToDo.
    ''' MenuItem6 and miHeader both choose "View Header".
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "View Header" : mGridActive = True
    End Sub

    ''' <summary>
    ''' Same as miDetails: chooses "View Items" for the next row chosen.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "View Items" : mGridActive = True
    End Sub

    Public Function set_prompts(ByVal mLang As String)

    End Function

    Private Sub PCFF80_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub

    ''' <summary>
    ''' Builds a multi-line grid tooltip; Chr(13) &amp; Chr(10) splits it into lines.
    ''' </summary>
    Public Function xSetTooltips() As Object
        Dim xTooltip As Object
        xTooltip = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & Chr(13) & Chr(10) & _
               "ou então carregue na tecla direita do rato para ver esse menu. " & Chr(13) & Chr(10) & _
               "Opcionalmente pode usar uma das teclas correspondentes às opções" & Chr(13) & Chr(10) & _
               "a que já está habituado em versões anteriores do programa: F5, F6, F7" & Chr(13) & Chr(10) & _
               "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        ToolTip1.SetToolTip(Grid1, xTooltip)
    End Function

    ''' <summary>
    ''' Maps the expanded group's caption to that module's filter, reset to "All", and to
    ''' m_next_prg. It also resets mPointer and sets mLast to "F80". Four groups share mForFiltro.
    ''' An unknown caption leaves the filters and m_next_prg unchanged.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand
        mGrupo = oGroup.Text : mPointer = 0 : mLast = "F80"
        If mGrupo = "Faturação" Then
            mInvFiltro = "All" : m_next_prg = "PCF180"

        ElseIf mGrupo = "Encomendas Cli" Then
            mEncFiltro = "All" : m_next_prg = "PCFL80"

        ElseIf mGrupo = "Orçamentos" Then
            mOrcFiltro = "All" : m_next_prg = "PCFK80"

        ElseIf mGrupo = "Recebido" Then
            mRecFiltro = "All" : m_next_prg = "PCF580"

        ElseIf mGrupo = "A Receber" Then
            mCRFiltro = "All" : m_next_prg = "PCF590"

        ElseIf mGrupo = "Compras" Then
            mForFiltro = "All" : m_next_prg = "PCF280"

        ElseIf mGrupo = "Encomendas Forn" Then
            mForFiltro = "All" : m_next_prg = "PCFF80"

        ElseIf mGrupo = "Pagamentos" Then
            mForFiltro = "All" : m_next_prg = "PCF780"

        ElseIf mGrupo = "A Pagar" Then
            mForFiltro = "All" : m_next_prg = "PCF770"

        End If

    End Sub


    ''' <summary>
    ''' Maps the clicked node to mEncFiltro: "Todas" gives All, "Pendentes" gives Pend and
    ''' "Completas" gives Closed. Any other node keeps the current filter, but the grid still
    ''' reloads with mPointer reset to 0.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick
        mPointer = 0
        Select Case oNode.Text
            Case "Todas" : mEncFiltro = "All"
            Case "Pendentes" : mEncFiltro = "Pend"
            Case "Completas" : mEncFiltro = "Closed"
        End Select
        Show_Data()
    End Sub

    Private Sub miVisHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miHeader.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "View Header" : mGridActive = True
    End Sub

    Private Sub miVisDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDetails.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "View Items" : mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms the grid for "Delete", which opens PCFF27_Elimina_Encomenda for the chosen row.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Delete" : mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms the grid for "Change Supplier", so the next row chosen opens PCFF26_Muda_Supplier.
    ''' </summary>
    Private Sub miMudaNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMudaNum.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Change Supplier" : mGridActive = True
    End Sub

    ''' <summary>
    ''' Each sort handler sets mSeq and resets mPointer. The values match the search in btnOK_Click:
    ''' 2 uses PCFENC1 (number), 1 uses PCFENC2 (date) and 3 uses PCFENC3 (supplier).
    ''' </summary>
    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqNum.Click
        mSeq = 2 : mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 1 : mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqFor.Click
        mSeq = 3 : mPointer = 0
        Show_Data()
    End Sub

    ''' <summary>
    ''' Each print handler chooses the report language through mFunction. The report file itself is
    ''' picked in xDecideWhatToDo.
    ''' </summary>
    Private Sub miPrintPor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintPor.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Print Por" : mGridActive = True
    End Sub

    Private Sub miPrintSpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintSpa.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Print Spa" : mGridActive = True
    End Sub

    Private Sub miPrintEng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintEng.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Print Eng" : mGridActive = True
    End Sub

    ''' <summary>
    ''' Order generation runs only when the trimmed mContrib equals one of two set values. Any other
    ''' value gets a warning and no dialog.
    ''' </summary>
    Private Sub miGera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miGera.Click
        If Trim(mContrib) = "502884347" Or Trim(mContrib) = "502012595" Then
            Dim obj As New PCFF50_Gera_Encomenda
            obj.ShowDialog()
            mPointer = 0
            Show_Data()
        Else
            MsgBox("Opção disponível apenas para clientes específicos", MsgBoxStyle.Exclamation, mSystemName)
        End If
    End Sub

    ''' <summary>
    ''' Opens the new order dialog. The grid is not reloaded here.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        Dim obj As New PCFF11_Nova_Encomenda
        obj.ShowDialog()
    End Sub

    ''' <summary>
    ''' Arms the grid for "Recalc" on the next row chosen.
    ''' </summary>
    Private Sub miRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecalc.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Recalc" : mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms the grid for "Docs", which opens the documents list with mCallFrom set to "E".
    ''' </summary>
    Private Sub miArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArquivo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        mFunction = "Docs" : mGridActive = True
    End Sub


    ''' <summary>
    ''' Each find handler records the search kind in mFindInd, resets mEncFiltro to All and opens
    ''' the search panel. The actual search happens in btnOK_Click.
    ''' </summary>
    Private Sub miFindEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindNum.Click, miFindEnc2.Click
        mFindInd = "Num" : mEncFiltro = "All"
        NicePanel1.HeaderText = "Encontra Encomenda" : sChave.Visible = True : sDate.Visible = False
        NicePanel1.Visible = True : sChave.Focus()
    End Sub

    Private Sub miFindFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindFor.Click, miFindCli2.Click
        mFindInd = "For" : mEncFiltro = "All"
        NicePanel1.HeaderText = "Encontra Fornecedor" : sChave.Visible = True : sDate.Visible = False
        NicePanel1.Visible = True : sChave.Focus()
    End Sub


    Private Sub miFindDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click
        mFindInd = "Date" : mEncFiltro = "All"
        NicePanel1.HeaderText = "Encontra Data" : sChave.Visible = False : sDate.Visible = True
        ' A date search starts from today's date.
        sDate.Text = Today : NicePanel1.Visible = True : sDate.Focus()
    End Sub

    ''' <summary>
    ''' Hides the search panel without changing mPointer, mSeq or the grid.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel1.Visible = False
    End Sub

    ''' <summary>
    ''' Opens PCFENC and chooses the index that matches mFindInd. It sets mSeq to the matching sort
    ''' so the grid is listed in the order searched. The date is converted with DTOS before the
    ''' seek.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DranovikX.XUSE(fPCFENC, "SHARE")
        If mFindInd = "Num" Then
            sx_SetOrder(sx_TagArea("PCFENC1")) : mSeq = 2
            sx_Seek(Trim(sChave.Text))
        ElseIf mFindInd = "For" Then
            sx_SetOrder(sx_TagArea("PCFENC3")) : mSeq = 3
            sx_Seek(Trim(sChave.Text))
        ElseIf mFindInd = "Date" Then
            sx_SetOrder(sx_TagArea("PCFENC2")) : mSeq = 1
            sx_Seek(Trim(DTOS(sDate.Text)))
        End If
        ' Eof after the seek means no key matched. The panel stays open so the user can try again.
        If sx_Eof() <> 0 Then
            sx_Close()
            MsgBox(xLang("Não existe", "Not Found", "No existe", "???"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Gives the found record number to Show_Data through mPointer after the table is closed
        ' and the panel is hidden.
        mPointer = sx_RecNo()
        sx_Close() : NicePanel1.Visible = False
        Show_Data()
    End Sub

End Class
