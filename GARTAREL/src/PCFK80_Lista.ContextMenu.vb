' Holds the quotation list form's context-menu, navigator and search handlers, plus a routine that
' exports the current quotation's product photos to a temporary Access file and prints a catalogue
' report from it. xPrintCat builds the Access file, calls xExtraiDados to fill it and decides from
' mResult whether to continue to printing. The navigator and sort handlers change the shared
' filter, sequence and pointer fields and then call Show_Data to redraw the list. Most menu items
' only switch Grid1 to a focused highlight and store an operation code in mFunction with
' mGridActive set, leaving the operation to whatever code later reads those fields.
Imports Apollo.ApolloAPI
Imports System.Data
Imports System.Data.OleDb

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: create the Access file, extract the photo rows into it, stamp the
    ''' column labels on the PCFOPE record, then open the report. The order matters because
    ''' xExtraiDados connects to w_file and needs the file to exist.
    ''' </summary>
    Public Function xPrintCat()

        ' w_file is a shared field, and xExtraiDados builds its connection string from it, so it
        ' must be set here before that call.
        w_file = mTempFolder + "T0000PR4.mdb"
        PCFMAP_PRO_Catalogo.xCriaMDB(w_file)

        ' xExtraiDados sets mResult to "1" only when at least one product with an existing photo
        ' file was written. Otherwise nothing below runs.
        xExtraiDados()

        If mResult = "1" Then

            ' PCFOPE is opened exclusively and reindexed on its tag before the seek, so the lookup
            ' runs against a freshly rebuilt index.
            XUSE(fPCFOPE, "EXCLUSIVE")

            sx_SetOrder(sx_TagArea("PCFOPE"))
            sx_Reindex()

            ' The key is cut or padded to exactly 4 characters. For example, "AB" becomes "AB  "
            ' and "ABCDE" becomes "ABCD".
            sx_Seek(Mid(mOper & Space(4), 1, 4))

            ' The six label fields are written only when the record exists. The area is closed on
            ' both branches so the exclusive open is released either way.
            If sx_Found Then
                sx_PutString("O_LABEL1", mCol1)
                sx_PutString("O_LABEL2", mCol2)
                sx_PutString("O_LABEL3", mCol3)
                sx_PutString("O_LABEL4", mCol4)
                sx_PutString("O_LABEL5", mCol5)
                sx_PutString("O_LABEL6", mCol6)
                sx_Close()
            Else
                sx_Close()
            End If

            ' The report path, title and print options are placed in shared fields just before
            ' CRPrint is created. Sub-report, filter and sort are cleared so no setting from an
            ' earlier print carries over.
            mReport = mPath8 & "CR_PCFPRO4.rpt"
            mSubRep = ""
            mPrtFilter = ""
            mChangeSeq = False
            mSelectedSort = ""
            ' Trim removes only the outer spaces, so a number padded with trailing blanks does not
            ' leave blanks at the end of the title.
            mRepName = Trim("Especificações para o Orçamento " & mNumber)
            Cursor = Cursors.Default
            ' When the report file is absent, the method returns after the message. The Access
            ' file is already filled, and this form is not disposed.
            If Not IO.File.Exists(mReport) Then
                MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
                Exit Function
            End If

            Dim CRPrint As New CRPrint
            CRPrint.ShowDialog()
            CRPrint.Dispose()
            ' Disposes this list form once the print dialog has closed.
            Dispose()
        End If
    End Function

    ''' <summary>
    ''' Copies every item line of quotation mNumber whose product has an existing photo file into
    ''' the Produtos table of the Access file at w_file, and counts them. It reports the count in a
    ''' message and in mResult.
    ''' </summary>
    Public Function xExtraiDados()

        Dim mFicha As Object
        Dim mFile30 As Object
        Dim Contador As Object
        Dim mPfil As Object
        Dim mLogo As Object
        Dim mName As Object
        Dim mPVen1 As Object
        Dim mPVen2 As Object
        Dim mPVen3 As Object
        Dim mPVen4 As Object
        Dim mPVen5 As Object
        Dim mPVen6 As Object

        ' The adapter uses this query to load the table schema, and the command builder derives
        ' the INSERT command from it for Update.
        Dim w_KWERY As String = "SELECT * FROM Produtos"

        Dim W_KENN4 As New OleDbConnection
        ' The connection points at the file named by w_file, which xPrintCat creates before
        ' calling this method.
        connectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & " Data Source=" & w_file

        W_KENN4.ConnectionString = connectionString

        Try
        If W_KENN4.State <> ConnectionState.Open Then W_KENN4.Open()

        ' Resets the result first, so a failure before the final count does not leave "1" from an
        ' earlier run.
        mResult = 0

        ' The values returned by XUSE are kept so the loop can switch between the item and product
        ' areas with sx_Select.
        mFicha = XUSE(fPCFITE, "SHARE")

        sx_SetOrder(sx_TagArea("PCFITE1"))

        mFile30 = XUSE(fPCFPRO, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' The seek positions the item area on the first line of quotation mNumber under the
        ' PCFITE1 order.
        sx_Select(mFicha)
        sx_Seek(mNumber)

        Contador = 0

        ' Walks consecutive item lines and stops at end of file or at the first record whose
        ' I_ORCAM differs from mNumber. If the seek finds no match, the loop may not run at all.
        Do While sx_GetString("I_ORCAM") = mNumber And sx_Eof = 0

            mPFil = sx_GetString("I_PRODUCT")

            ' Looks up the product of the current item line in the product area under the PCFPRO1
            ' order.
            sx_Select(mFile30)
            sx_Seek(mPFil)

            ' Work is done only when the product area is not at end of file after the seek.
            If sx_Eof = 0 Then
                mLogo = sx_GetString("P_PHOTO")
                ' Products with a blank or missing photo path are neither counted nor written.
                If Trim(mLogo) <> "" AndAlso IO.File.Exists(Trim(mLogo)) Then
                    Contador = Contador + 1
                    mProduct = sx_GetString("P_PRODUCT")
                    mName = sx_GetString("P_NAME")
                    mLogo = Trim(sx_GetString("P_PHOTO"))
                    mPVen1 = sx_GetDouble("P_VEN1E")
                    mPVen2 = sx_GetDouble("P_VEN2E")
                    mPVen3 = sx_GetDouble("P_VEN3E")
                    mPVen4 = sx_GetDouble("P_VEN4E")
                    mPVen5 = sx_GetDouble("P_VEN5E")
                    mPVen6 = sx_GetDouble("P_VEN6E")
                    ' The whole photo file is read into a byte array. The Finally block closes the
                    ' stream even if the read throws.
                    Dim fm = New System.IO.FileStream(mLogo, IO.FileMode.Open, IO.FileAccess.Read)
                    Dim Photo1 As Byte()
                    Try
                        Photo1 = New Byte(CInt(fm.Length)) {}
                        fm.Read(Photo1, 0, CInt(fm.Length))
                    Finally
                        fm.Close()
                    End Try

                    ' A new adapter and data set are built for every product. Fill loads the
                    ' existing Produtos rows, so each Update call only has the one added row to
                    ' insert.
                    Dim Produtos_adapter As New OleDbDataAdapter(w_KWERY, W_KENN4)
                    Dim W_the_builder As New OleDbCommandBuilder(Produtos_adapter)
                    Dim produtos_data_set As New DataSet("Produtos")

                    ' AddWithKey loads the table's key information together with its columns
                    ' during Fill.
                    Produtos_adapter.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    Produtos_adapter.Fill(produtos_data_set, "Produtos")
                    ' The notes for this product are fetched here because the Descr column below
                    ' reads mNotestext right after this call.
                    xGetNotes("P", mProduct)

                    Dim a_row As DataRow = produtos_data_set.Tables("Produtos").NewRow()

                    a_row("Codigo") = mProduct
                    a_row("Nome") = Mname
                    a_row("Descr") = mNotestext
                    a_row("Foto") = Photo1

                    produtos_data_set.Tables("Produtos").Rows.Add(a_row)
                    ' Update sends the added row to the Access file through the INSERT command
                    ' built by OleDbCommandBuilder.
                    Produtos_adapter.Update(produtos_data_set, "Produtos")


                End If
            End If

            ' Control returns to the item area before skipping. Skipping without this would move
            ' the product area instead of the item list.
            sx_Select(mFicha)
            sx_Skip(1)

        Loop
        Finally
        ' Cleanup runs even when the loop throws: all areas are closed and the connection is
        ' closed and disposed. After an exception the count check below does not run.
        sx_CloseAll()

        If W_KENN4 Is Nothing = False Then
            If W_KENN4.State = ConnectionState.Open Then
                W_KENN4.Close()
            End If

            W_KENN4.Dispose()

        End If
        End Try

        ' For example, three item lines of which two products have existing photo files give
        ' Contador 2, the message "Seleccionou 2 produtos com imagem", and mResult "1".
        If Contador = 0 Then
            MsgBox("Não existem produtos com imagem neste Orçamento")
            mResult = "0"
        Else
            MsgBox("Seleccionou " & Contador & " produtos com imagem")
            mResult = "1"
        End If

    End Function

    ''' <summary>
    ''' Records the expanded group, resets mPointer, sets mLast to "K80" and, for each known group
    ''' text, resets that group's filter to "All" and picks the program code in m_next_prg.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "K80"

        ' Group texts are compared exactly. A text that matches no branch leaves m_next_prg and
        ' every filter unchanged.
        If mGrupo = "Faturação" Then
            mInvFiltro = "All"
            m_next_prg = "PCF180"
            Exit Sub
        End If

        If mGrupo = "Encomendas Cli" Then
            mEncFiltro = "All"
            m_next_prg = "PCFL80"
            Exit Sub
        End If

        If mGrupo = "Orçamentos" Then
            mOrcFiltro = "All"
            m_next_prg = "PCFK80"
            Exit Sub
        End If

        If mGrupo = "Recebido" Then
            mRecFiltro = "All"
            m_next_prg = "PCF580"
            Exit Sub
        End If

        If mGrupo = "A Receber" Then
            mCRFiltro = "All"
            m_next_prg = "PCF590"
            Exit Sub
        End If

        If mGrupo = "Compras" Then
            mForFiltro = "All"
            m_next_prg = "PCF280"
            Exit Sub
        End If

        ' Compras, Encomendas Forn, Pagamentos and A Pagar all reset the same mForFiltro. Only the
        ' program code in m_next_prg differs between them.
        If mGrupo = "Encomendas Forn" Then
            mForFiltro = "All"
            m_next_prg = "PCFF80"
            Exit Sub
        End If

        If mGrupo = "Pagamentos" Then
            mForFiltro = "All"
            m_next_prg = "PCF780"
            Exit Sub
        End If

        If mGrupo = "A Pagar" Then
            mForFiltro = "All"
            m_next_prg = "PCF770"
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Maps the clicked navigator node to a status code in mOrcFiltro and redraws the list from the
    ''' first record.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim mNode As Object

        mNode = oNode.Text
        mPointer = 0

        ' The codes here are A, B, C, D and X, the same letters the StatA to StatX menu items
        ' place in mFunction.
        If mNode = "Todos" Then
            mOrcFiltro = "All"
        ElseIf mNode = "Abertos" Then
            mOrcFiltro = "A"
        ElseIf mNode = "Enviados" Then
            mOrcFiltro = "B"
        ElseIf mNode = "Aceites Total" Then
            mOrcFiltro = "C"
        ElseIf mNode = "Aceites Parcial" Then
            mOrcFiltro = "D"
        ElseIf mNode = "Declinados" Then
            mOrcFiltro = "X"
        End If

        ' An unrecognised node text still redraws the list, keeping the previous mOrcFiltro.
        Show_Data()

    End Sub

    Private Sub PCFK80_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Focus goes back to the grid on every activation, for example after a modal dialog
        ' closes.
        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Builds a reference search filter from the text in sScan and redraws the whole list in
    ''' sequence 1 with the status filter cleared.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim mScan As Object

        mScan = Trim(sScan.Text)
        If mScan = "" Then
            MsgBox("Introduza a sequência de cracteres que pretende presquisar", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' For example, the text "AB12" gives the filter AT('AB12',K_REF)<>0, which keeps rows
        ' whose K_REF contains "AB12".
        mFilter = "AT('" & mScan & "',K_REF)<>0"
        NicePanel1.Visible = False

        ' Sequence, status filter, mTp and pointer are reset the same way as in
        ' miCleanFilter_Click. Only mFilter differs.
        mSeq = 1
        mOrcFiltro = "All"
        mTp = ""
        mPointer = 0
        Show_Data()
    End Sub

    Private Sub miCleanFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCleanFilter.Click

        ' Clears the text filter and returns to sequence 1 with all statuses, then redraws from
        ' the first record.
        mFilter = ""
        mSeq = 1
        mOrcFiltro = "All"
        mTp = ""
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub mxAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAdd.Click

        ' mFunction and mPointer1 are set before the modal PCFL11 dialog opens. The list is
        ' redrawn after it closes so a new record appears.
        mFunction = "Add New"
        mPointer1 = 0
        Dim form As New PCFL11
        form.ShowDialog()
        Show_Data()
    End Sub

    Private Sub mxViewHdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxViewHdr.Click

        ' This three-line grid style and the two field assignments that follow repeat in every
        ' menu handler that acts on a selected row. They switch the grid to a solid focus
        ' highlight and mark the code in mFunction as pending.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "View Header"
        mGridActive = True

    End Sub

    Private Sub mxViewDet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxViewDet.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "View Items"
        mGridActive = True

    End Sub

    Private Sub mxPrintOrcPT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcPT.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        ' The language print items store P, E and S codes. The other print variants use numbered
        ' codes.
        mFunction = "Print Orc P"
        mGridActive = True
    End Sub

    Private Sub mxPrintOrcEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcEN.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print Orc E"
        mGridActive = True
    End Sub

    Private Sub mxPrintOrcSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcSP.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print Orc S"
        mGridActive = True
    End Sub

    Private Sub mxPrintOrcSemDesct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcSemDesct.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        ' The numbered codes do not follow the menu item names. SemDesct stores 2, Format3 stores
        ' 3, SemIva stores 4 and Format4 stores 5.
        mFunction = "Print Orc 2"
        mGridActive = True

    End Sub

    Private Sub mxPrintOrcFormat3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcFormat3.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print Orc 3"
        mGridActive = True
    End Sub

    Private Sub mxPrintOrcSemIva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcSemIva.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print Orc 4"
        mGridActive = True
    End Sub

    Private Sub mxPrintOrcFormat4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintOrcFormat4.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print Orc 5"
        mGridActive = True
    End Sub

    Private Sub mxPrintCatalogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintCatalogo.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Print Cat"
        mGridActive = True
    End Sub

    Private Sub mxDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDelete.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Delete"
        mGridActive = True

    End Sub

    Private Sub mxChangeCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxChangeCli.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Change Client"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' The five status handlers differ only in the letter stored in mFunction, from StatA to StatX.
    ''' </summary>
    Private Sub mxStatusA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatusA.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "StatA"
        mGridActive = True

    End Sub

    Private Sub mxStatusB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatusB.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "StatB"
        mGridActive = True

    End Sub

    Private Sub mxStatusC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatusC.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "StatC"
        mGridActive = True

    End Sub

    Private Sub mxStatusD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatusD.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "StatD"
        mGridActive = True

    End Sub


    Private Sub mxStatusX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxStatusX.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "StatX"
        mGridActive = True

    End Sub

    Private Sub mxAjustaOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAjustaOrc.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        ' Ajusta and Recalc are separate codes, each set by its own menu item.
        mFunction = "Ajusta"
        mGridActive = True


    End Sub

    Private Sub mxRecalcOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxRecalcOrc.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Recalc"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Opens the price analysis dialog modally. The list is not redrawn afterwards.
    ''' </summary>
    Private Sub mxAnalisaPrecos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAnalisaPrecos.Click
        Dim form As New NORVALIA_Análise_de_Preços
        form.ShowDialog()
    End Sub

    Private Sub mXToExcelCabos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mXToExcelCabos.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Excel1"
        mGridActive = True

    End Sub

    Private Sub mxNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxNotes.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "Notes"
        mGridActive = True

    End Sub

    Private Sub mXFollowUps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mXFollowUps.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        mFunction = "FollowUp"
        mGridActive = True

    End Sub

    Private Sub mxFindNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindNum.Click, miFindEnc2.Click

        ' mFindInd must be set before the dialog opens, and the status filter is widened to "All"
        ' before the list is redrawn after the dialog closes.
        mFindInd = "Orc"
        mOrcFiltro = "All"
        Dim form As New PCFL84_Pesquisa
        form.ShowDialog()
        Show_Data()

    End Sub


    Private Sub mxFindCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindCli.Click, miFindCli2.Click

        ' Client search uses its own dialog form, with mFindInd set to "Cli".
        mFindInd = "Cli"
        mOrcFiltro = "All"
        Dim Form As New PCFL85_Pesquisa_Cliente
        Form.ShowDialog()
        Show_Data()

    End Sub

    Private Sub mxFindData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindData.Click, miFindDate2.Click

        ' The same PCFL84_Pesquisa form serves number and date search. Only mFindInd tells them
        ' apart.
        mFindInd = "Date"
        mOrcFiltro = "All"
        Dim form As New PCFL84_Pesquisa
        form.ShowDialog()
        Show_Data()

    End Sub

    Private Sub mxFiltraRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFiltraRef.Click

        ' Shows the panel that holds sScan and the OK button for the reference search.
        NicePanel1.Visible = True

    End Sub

    Private Sub mxCleanFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxCleanFiltro.Click

        ' Only hides the panel. mFilter is left as it is, unlike miCleanFilter_Click, which also
        ' clears it.
        NicePanel1.Visible = False

    End Sub

    Private Sub mxSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqNum.Click

        ' Sort codes used in this class are 1 for mxSeqData, 2 for mxSeqNum, 3 for mxSeqRef and 4
        ' for mxSeqCli. Each resets mPointer and redraws.
        mSeq = 2
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub mxSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqCli.Click

        mSeq = 4
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub mxSeqData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqData.Click

        mSeq = 1
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub mxSeqRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqRef.Click

        mSeq = 3
        mPointer = 0
        Show_Data()

    End Sub

    Private Sub mxArquivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxArquivo.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen

        ' Docs follows the same pending-operation pattern as the other row-based menu items.
        mFunction = "Docs"
        mGridActive = True


    End Sub

    Private Sub mxTotais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxTotais.Click

        ' Opens the totals dialog modally, without changing any filter or redrawing the list.
        Dim Form As New PCFK70_Totais
        Form.ShowDialog()

    End Sub


End Class
