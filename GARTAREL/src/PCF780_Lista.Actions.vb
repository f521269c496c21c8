' Handles the payments list's menu and navigator actions. Menu items store an action name in
' mFunction and arm the grid with a green focus style; xDecideWhatToDo then acts on the chosen row
' only while mGridActive is set. For printing, it reads the payment by record number and looks up
' the supplier and the bank by key. It then writes one row into a temporary table built by
' xCriaTempFile and opens CRPrint with mReport set. Other actions open their own dialogs, while
' filter, search and sort handlers change shared fields and call Show_Data to refill the grid.
Imports Apollo.ApolloAPI

Partial Public Class PCF780_Lista

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Runs the armed action once against the current grid row. The visual reset and the cleared
    ''' flag below make each menu choice good for a single pick.
    ''' </summary>
    Private Function xDecideWhatToDo() As Object

        If mGridActive Then

            ' Fixed header rows hold no record, so the call returns with the grid still armed and
            ' waiting for a real row.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last column carries the record number that sx_Go later positions on, and column
            ' 1 carries the account type.
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            mTipoConta = Grid1.GetData(Grid1.Row, 1)
            ' Clearing the flag first means further calls do nothing until a menu handler sets
            ' mGridActive again.
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            ' Only Modify and Delete set this, so only they refill the grid at the end.
            Dim mSave As Object = False
            ' Comparing the first five characters accepts both Print1 and Print2 here, and the two
            ' are told apart further down.
            If Mid(mFunction, 1, 5) = "Print" Then

                ' Supplier and bank tables get their key orders for the seeks below, and the
                ' payments table is opened last. The emptiness test, sx_Go and the R_ reads
                ' therefore run against the payments area.
                Dim mhFFOR1 As Object = XUSE(fPCFFOR, "SHARE")
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                Dim mhFBAN1 As Object = XUSE(fPCFBAN, "SHARE")
                sx_SetOrder(sx_TagArea("PCFBAN1"))
                Dim mhFPAG1 As Object = XUSE(fPCFPAG, "SHARE")
                ' Bof and Eof both true means the payments table has no rows. All three areas are
                ' closed before returning.
                If sx_Bof() And sx_Eof() Then
                    sx_CloseAll()
                    MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                ' Positions by the record number taken from the grid rather than by a key seek.
                sx_Go(mPointer1)

                mType = Trim(sx_GetString("R_TYPE"))
                Dim mAccount As Object = Trim(sx_GetString("R_ACCOUNT"))
                Dim mEntryDt As Object = xx_GetDateString("R_ENTRY_DT")
                Dim mDocum As Object = Trim(sx_GetString("R_DOCUM"))
                mBank = Trim(sx_GetString("R_BANK"))
                Dim mRef As Object = Trim(sx_GetString("R_REF"))
                Dim mXValor As Object
                ' The amount is kept three ways for the report: as a number, as formatted text and
                ' as words from toWords.
                Dim mValor As Double = sx_GetDouble("R_VALUE")
                mXValor = Format(mValor, "***,***,**0.00")
                mExtenso = toWords(mValor)

                ' Switching areas lets the supplier's name and address be read by its account key,
                ' using the PCFFOR1 order set above.
                sx_Select(mhFFOR1)
                sx_Seek(mAccount)
                Dim mNome As Object = Trim(sx_GetString("F_NAME"))
                Dim mAddr1 As Object = Trim(sx_GetString("F_ADDR_1"))
                Dim mAddr2 As Object = Trim(sx_GetString("F_ADDR_2"))
                Dim mCity As Object = Trim(sx_GetString("F_CITY"))
                Dim mPostal As Object = Trim(sx_GetString("F_POSTAL"))
                Dim mPtl_nm As Object = Trim(sx_GetString("F_PTL_NM"))
                Dim mCountry As Object = Trim(sx_GetString("F_COUNTRY"))

                ' The bank name is read the same way, keyed on R_BANK.
                sx_Select(mhFBAN1)
                sx_Seek(mBank)
                Dim mBankNm As Object = Trim(sx_GetString("B_NAME"))
                mCliCode = mAccount
                ' Every area is closed once the values sit in locals, so the document check and
                ' the temporary table work below hold no shared tables open.
                sx_CloseAll()

                ' Because the areas are already closed, this early exit leaves no table open.
                If mDocum = "" Then
                    MsgBox("Sem número de Documento - não pode imprimir", MsgBoxStyle.Exclamation)
                    Exit Function
                End If

                ' The fixed name in the temporary folder means each print deletes and rebuilds the
                ' same table.
                w_file = mTempFolder & "T0000771"
                xCriaTempFile(w_file)
                ' Exactly one blank row is appended and filled, and its field names match those
                ' created in xCriaTempFile.
                Dim hTemp As Object = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)
                sx_AppendBlank()
                sx_PutString("TYPE", mType)
                sx_PutString("ACCOUNT", mAccount)
                sx_PutDateString("ENTRY_DT", mEntryDt)
                sx_PutString("DOCUM", mDocum)
                sx_PutString("BANK", mBank)
                sx_PutString("BANKNM", mBankNm)
                sx_PutString("REF", mRef)
                sx_PutString("EXTENSO", mExtenso)
                sx_PutDouble("VALOR", mValor)
                sx_PutString("XVALOR", mXValor)
                sx_PutString("NAME", mNome)
                sx_PutString("ADDR1", mAddr1)
                sx_PutString("ADDR2", mAddr2)
                sx_PutString("CITY", mCity)
                sx_PutString("POSTAL", mPostal)
                sx_PutString("PTL_NM", mPtl_nm)
                sx_PutString("COUNTRY", mCountry)
                sx_Commit()
                sx_Close()

                ' Shared report settings are cleared, so that when CRPrint opens only mRepName and
                ' mReport carry values set by this print.
                mSubFilter = ""
                mSubRep = ""
                mSubRep2 = ""
                mChangeSeq = False
                mSelectedSort = ""
                mRepName = "Pagamento a Fornecedor"

                ' Print1 and Print2 pick different report families. A specific mContrib value
                ' switches each family to its alternate layout file under mPath8.
                If mFunction = "Print1" Then
                    If mContrib = "502021535" Then
                        MsgBox("Formato Peltanix")
                        mReport = mPath8 & "CR_PCF770A.rpt"
                    Else
                        MsgBox("Formato Geral")
                        mReport = mPath8 & "CR_PCF770.rpt"
                    End If

                Else
                    If mContrib = "502012595" Then
                        mReport = mPath8 & "CR_PCF771a.rpt"
                    Else
                        mReport = mPath8 & "CR_PCF771.rpt"
                    End If
                End If
                ' The print dialog is modal and is disposed once it closes.
                Dim CRPrnt As New CRPrint
                CRPrnt.ShowDialog()
                CRPrnt.Dispose()

            ElseIf mFunction = "Modify" Then

                ' The edit dialog is modal; mSave makes Show_Data refill the grid afterwards so
                ' the change shows.
                Dim MdForm As New PCF782_Mod_Pagamento
                MdForm.ShowDialog()
                mSave = True

            ElseIf mFunction = "Delete" Then

                Dim DelForm As New PCF783_Delete_Pagamento
                DelForm.ShowDialog()
                mSave = True

            ElseIf mFunction = "View" Then

                ' Viewing does not set mSave, so the grid is not refreshed.
                Dim ViewForm As New PCF781_View_Pagamento
                ViewForm.ShowDialog()

            ElseIf mFunction = "CCorr" Then

                ' Only the account is needed from the payment, so the payments table is closed
                ' before the supplier table is opened.
                Dim hFPAG As Object = XUSE(fPCFPAG, "SHARE")
                If sx_Bof() And sx_Eof() Then
                    sx_Close()
                    MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                    Exit Function
                End If
                sx_Go(mPointer1)
                Dim mAccount As Object = Trim(sx_GetString("R_ACCOUNT"))
                sx_Close()
                Dim hFFOR1 As Object = XUSE(fPCFFOR, "RW")
                sx_SetOrder(sx_TagArea("PCFFOR1"))
                sx_Seek(mAccount)
                ' sx_Eof() equal to 0 means the seek landed on a supplier. Its record number and
                ' mSeqP = 1 are left in shared fields before the current-account form opens.
                If sx_Eof() = 0 Then
                    mPointerP2 = sx_RecNo()
                    sx_Close()
                    mSeqP = 1
                    Dim CCorrForm As New PCFFOR_Conta_Corrente
                    CCorrForm.ShowDialog()
                Else
                    sx_Close()
                    MsgBox("Erro: não encontra fornecedor " & mAccount, MsgBoxStyle.Critical)
                    Exit Function
                End If

            Else

                ' Any other mFunction value is reported back with its name instead of being acted
                ' on.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            If mSave Then
                Show_Data()
            End If
        End If

    End Function

    Public Function set_prompts(ByVal mLang As String)

    End Function

    ''' <summary>
    ''' Attaches the keyboard and right-click help text to the grid.
    ''' </summary>
    Public Function xSetTooltips()
        Dim xToolTip = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
                       "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
                       "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
                       "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf & _
                       "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."
        ToolTip1.SetToolTip(Grid1, xToolTip)
    End Function

#End Region

    ''' <summary>
    ''' Expanding a navigator group resets mPointer, records "780" as the last module, and sets that
    ''' group's filter to All along with its m_next_prg. The supplier-side groups all share
    ''' mForFiltro. An unrecognised group title leaves m_next_prg as it was.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "780"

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
    ''' Maps the clicked sub-item to a payment filter code: All, F, L or D. Unknown text keeps the
    ''' previous filter, but mPointer is still reset and the grid still refreshed.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim mSubItem As Object = oNode.Text
        mPointer = 0
        If mSubItem = "Todos" Then
            mPGFiltro = "All"
        ElseIf mSubItem = "Fornecedores" Then
            mPGFiltro = "F"
        ElseIf mSubItem = "Letras" Then
            mPGFiltro = "L"
        ElseIf mSubItem = "Diversos" Then
            mPGFiltro = "D"
        End If
        Show_Data()

    End Sub

    Private Sub miAddChq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MsgBox("Registo de Pagamento Cheque ainda não está implementado", MsgBoxStyle.Critical)
    End Sub

    Private Sub miAddLet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MsgBox("Registo de Pagamento Letra ainda não está implementado", MsgBoxStyle.Critical)
    End Sub

    Private Sub miAddVisa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        MsgBox("Registo de Pagamento Visa ainda não está implementado", MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Arming pattern shared by the row actions: the grid shows a solid green focus, mFunction
    ''' names the action, and the next row pick runs it in xDecideWhatToDo.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View"
        mGridActive = True
    End Sub

    Private Sub miMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMod.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Modify"
        mGridActive = True
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Delete"
        mGridActive = True
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

        MsgBox("Imprime Pagamento a Fornecedor ainda não está implementado", MsgBoxStyle.Critical)
    End Sub

    Private Sub miCCor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCCor.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "CCorr"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Each search handler sets the mode in mFindInd, resets the payment filter to All, opens the
    ''' search dialog modally, and refills the grid once it closes.
    ''' </summary>
    Private Sub miFindEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDoc.Click, miFindEnc2.Click

        mFindInd = "Num"
        mPGFiltro = "All"
        Dim PesqList As New PCFL84_Pesquisa
        PesqList.ShowDialog()
        Show_Data()
    End Sub

    Private Sub miFindFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindFor.Click, miFindCli2.Click

        mFindInd = "For"
        mPGFiltro = "All"
        Dim PesqList As New PCFL85_Pesquisa_Cliente
        PesqList.ShowDialog()
        Show_Data()
    End Sub

    Private Sub miFindDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate.Click, miFindDate2.Click

        mFindInd = "Date"
        mPGFiltro = "All"
        Dim PesqList As New PCFL84_Pesquisa
        PesqList.ShowDialog()
        Show_Data()
    End Sub

    ''' <summary>
    ''' The sort handlers store 2, 1 or 3 in mSeq and reset mPointer to 0 before refilling the grid.
    ''' </summary>
    Private Sub miSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDoc.Click
        mSeq = 2
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqDatF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqDate.Click
        mSeq = 1
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSeqFor.Click
        mSeq = 3
        mPointer = 0
        Show_Data()
    End Sub

    ''' <summary>
    ''' MenuItem2 arms Print2 and MenuItem3 arms Print1; the printing itself happens on the next row
    ''' pick.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print2"
        mGridActive = True
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "Print1"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Rebuilds the print table from scratch. It deletes any old .DBF and .CDX, creates the 18
    ''' fields counted in mNumFields, and then adds one index tag. The file is closed on return, and
    ''' the caller reopens it exclusively.
    ''' </summary>
    Public Function xCriaTempFile(ByRef w_file As String)
        Dim mTemp As String
        ' File.Delete does not throw when the file is absent, so the first run needs no existence
        ' check.
        System.IO.File.Delete(w_file & ".DBF")

        mTemp = w_file & ".CDX"
        System.IO.File.Delete(mTemp)
        Dim Ret As Object
        Dim Ret3 As Object
        Dim mNumFields As Integer = 18
        Ret = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, mNumFields)
        sx_CreateField("TYPE", "C", 1)
        sx_CreateField("ACCOUNT", "C", 8)
        sx_CreateField("ENTRY_DT", "D", 8)
        sx_CreateField("DOCUM", "C", 12)
        sx_CreateField("BANK", "C", 8)
        sx_CreateField("BANKNM", "C", 40)
        sx_CreateField("REF", "C", 225)
        sx_CreateField("EXTENSO", "C", 150)
        ' Numeric width 18 with 2 decimals holds the raw amount, while XVALOR carries the
        ' formatted text.
        sx_CreateField("VALOR", "N", 18, 2)
        sx_CreateField("XVALOR", "C", 20)
        sx_CreateField("NAME", "C", 40)
        sx_CreateField("ADDR1", "C", 40)
        sx_CreateField("ADDR2", "C", 40)
        sx_CreateField("CITY", "C", 40)
        sx_CreateField("POSTAL", "C", 12)
        sx_CreateField("PTL_NM", "C", 30)
        sx_CreateField("COUNTRY", "C", 30)
        sx_CreateField("LOCAL", "C", 30)
        sx_CreateExec()
        sx_Close()
        ' The new table is reopened only to add the TmpCdx1 tag on TYPE into the .CDX file, and is
        ' then closed again.
        Ret = sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)
        Ret3 = sx_IndexTag(mTemp, "TmpCdx1", "TYPE", 0)
        sx_Close()

    End Function
End Class
