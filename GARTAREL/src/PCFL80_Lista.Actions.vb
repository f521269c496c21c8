' Handles user actions on an order list: toolbar keys, scroll-bar positioning, searches, keyboard
' paging and context-menu actions. A context-menu item stores an action name in mFunction, sets
' mGridActive and gives the grid a highlighted focus style. xDecideWhatToDo then reads the chosen
' row's record pointer from the last grid column, opens the orders file to fetch the client and
' number, and dispatches on mFunction to reports or dialogs. Shared fields such as mNumber,
' mCliCode, mReport and mPrtFilter are set before each dialog is shown. Search and scroll handlers
' reposition the list and call Show_Data to refill the grid.
Partial Public Class PCFL80_Lista
    Inherits System.Windows.Forms.Form

#Region " GERAIS "

    ''' <summary>
    ''' A right click while an action is armed cancels it: mGridActive is cleared and the grid gets
    ''' back the plain look that xDecideWhatToDo also sets before it acts.
    ''' </summary>
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        If mGridActive And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Three keys are handled here and exit early; every other key goes to the shared
    ''' xToolBar1Click, together with the ContextL80X menu and this form.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick

        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        End If
        If e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub
        End If
        If e.Tool.Key = "Totais" Then
            Dim x As New PCFL86_TotEnc
            x.ShowDialog()
            Exit Sub
        End If

        xToolBar1Click(Toolbar1, e.Tool.Key, ContextL80X, Me)
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        Dim wpos As Object, Field As Object = Nothing, aux As Object

        ' The scroll value becomes a two-decimal fraction used as the position in the selected
        ' order, e.g. 45 / 91 = 0.4945, which rounds to 0.49.
        wpos = Round(e.NewValue / 91, 2)

        ' A new engine context and file handle are opened on each scroll event and released by
        ' code4initUndo below, so nothing stays open between events.
        cb = code4init()
        db = d4open(cb, fPCFECL)

        ' The order follows mSeq, as the list shows it: 1 (date) selects PCFECL2, 2 (number) PCFECL1
        ' and 3 (client) PCFECL5. For any other mSeq, Me.Tag keeps its earlier value.
        Select Case mSeq
            Case 1
                Me.Tag = d4tag(db, "PCFECL2")
            Case 2
                Me.Tag = d4tag(db, "PCFECL1")
            Case 3
                Me.Tag = d4tag(db, "PCFECL5")
        End Select

        ' Me.Tag carries the tag handle from the Select above into this call.
        d4tagSelect(db, CInt(Me.Tag))

        rc = d4positionSet(db, wpos)

        ' The record number at the new position is kept in mPointer, because the handle itself is
        ' released a few steps later.
        mPointer = d4recNo(db)

        ' With the "VD" filter, Field is fixed to "99999999" and no tooltip is set. The Account
        ' action treats that same value as a client without a current account.
        If mInvFiltro = "VD" Then
            Field = "99999999"
        Else
            Select Case mSeq
                Case 1
                    Field = f4str(d4field(db, "E_DATE"))
                    ' date4format writes the DD/MM/CCYY text into aux for the tooltip, while Field
                    ' keeps the raw value that is later stored in mSearchDate.
                    date4format(Field, aux, "DD/MM/CCYY")
                    ToolTip1.SetToolTip(VScroll1, aux)
                Case 2
                    Field = f4str(d4field(db, "E_NUMBER"))
                    ToolTip1.SetToolTip(VScroll1, Field)
                Case 3
                    Field = f4str(d4field(db, "E_CLIENT"))
                    aux = f4str(d4field(db, "E_NAME"))
                    ToolTip1.SetToolTip(VScroll1, Field & vbCrLf & Trim(aux))
            End Select
        End If

        rc = code4initUndo(cb)

        ' Only the date and client orders store a search key, so with mSeq 2 the search fields
        ' keep their earlier values. mAfterScroll records that this position came from the scroll
        ' bar.
        If mSeq = 1 Then
            mSearchDate = Field
        ElseIf mSeq = 3 Then
            mSearchClient = Field
        End If
        mAfterScroll = True

    End Sub
    ''' <summary>
    ''' The grid is refilled only when the mouse is released, not on each Scroll event, which only
    ''' moves the position and updates the tooltip.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub
    ''' <summary>
    ''' Does nothing unless an action is armed, and leaves at once when the current row is a fixed
    ''' header row.
    ''' </summary>
    Private Function xDecideWhatToDo()
        Dim Refresh As Boolean

        If mGridActive = True Then

            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)

            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            XUSE(fPCFECL, "SHARE")

            ' Bof and Eof both true means the file has no records. The file is closed before the
            ' message, and xExit skips the refresh.
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                GoTo xExit
            End If

            ' Moves to the chosen record and reads client and number. The number is trimmed and
            ' the client is not; XClient is kept for the Account check.
            sx_Go(mPointer1)

            Dim XClient = sx_GetString("E_CLIENT")

            mCliCode = XClient
            mNumber = Trim(sx_GetString("E_NUMBER"))

            ' The orders file is closed before any dialog opens.
            sx_Close()

            ' Refresh decides whether Show_Data runs at the end. It becomes True only for Change
            ' Client, View Header, View Items and Delete.
            Refresh = False

            If mFunction = "Print Enc" Then

                xCalcEncCli(mNumber)

                mReport = mPath8 & "CR_PCFL70.rpt"
                ' Report filters are selection formulas built by putting mNumber in single quotes,
                ' e.g. number 123 gives {pcfecl.E_NUMBER}='123'.
                mPrtFilter = "{pcfecl.E_NUMBER}='" & mNumber & "'"
                mSubFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = "SubReport1"
                mChangeSeq = False
                mRepName = "ENCOMENDA"

                ' rc holds the dialog result here. Only Print Enc asks for confirmation; the other
                ' prints open CRPrint directly.
                rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, mSystemName)
                If rc = MsgBoxResult.Ok Then
                    Me.Cursor = Cursors.WaitCursor
                    Dim x As New CRPrint
                    x.ShowDialog()
                    x.Dispose()
                    Me.Cursor = Cursors.Default
                End If

            ElseIf mFunction = "Print Word" Then

                xCalcEncCli(mNumber)

                ' mFunction is replaced by "ECL" before the Word dialog opens, so after this
                ' branch it no longer holds "Print Word".
                mFunction = "ECL"
                Dim x As New PCFPRT_Print_Word
                x.ShowDialog()

            ElseIf mFunction = "Print Labels" Then

                xCalcEncCli(mNumber)


                mReport = mPath8 & "CR_PCFL72.rpt"
                mPrtFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "Etiquetas"

                Me.Cursor = Cursors.WaitCursor
                Dim x As New CRPrint
                x.ShowDialog()
                x.Dispose()
                Me.Cursor = Cursors.Default


            ElseIf mFunction = "Print List Labels" Then

                xCalcEncCli(mNumber)

                mReport = mPath8 & "CR_PCFL71.rpt"
                mPrtFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "Lista de Etiquetas"

                Me.Cursor = Cursors.WaitCursor
                Dim xx As New CRPrint
                xx.ShowDialog()
                xx.Dispose()
                Me.Cursor = Cursors.Default

            ElseIf mFunction = "Print Position" Then
                ' Unlike the other print actions, Print Position builds its report without calling
                ' xCalcEncCli first.
                mReport = mPath8 & "CR_PCFL35.rpt"
                mPrtFilter = "{pcfecl.E_NUMBER}='" & mNumber & "'"
                mSubFilter = "{pcficl.I_NUMBER}='" & mNumber & "'"
                mSubRep = "SubReport1"
                mChangeSeq = False
                mRepName = "Posição de Encomenda"

                Me.Cursor = Cursors.WaitCursor
                Dim x As New CRPrint
                x.ShowDialog()
                x.Dispose()
                Me.Cursor = Cursors.Default

            ElseIf mFunction = "Change Client" Then
                Dim x As New PCFL26_Muda_Cliente
                x.ShowDialog()
                Refresh = True

            ElseIf mFunction = "Notes" Then
                Dim x As New PCFL27_Notas
                x.ShowDialog()
                Refresh = False

            ElseIf mFunction = "View Header" Then
                Dim x As New PCFL22
                x.ShowDialog()
                Refresh = True

            ElseIf mFunction = "View Items" Then
                Dim x As New PCFL23
                x.ShowDialog()
                Refresh = True

            ElseIf mFunction = "Docs" Then
                mCallFrom = "L"
                Dim y As New PCFSYS_List_Documents
                y.ShowDialog()

            ElseIf mFunction = "Envio" Then


            ElseIf mFunction = "Pendentes" Then

                ' Looks up the client in NORVALIA1 order by mCliCode and stores the record number
                ' found in mPointerP2. The file is closed before the dialog opens.
                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                mCallFrom = "L"
                Dim y As New NORVALIA_Encomendas
                y.ShowDialog()


            ElseIf mFunction = "Account" Then
                ' Account refuses the "99999999" client, limited operators (opOperLim "S") and
                ' mTab5 "AD". Each refusal jumps to xExit, so no refresh runs.
                If XClient = "99999999" Then
                    MsgBox("Cliente de Faturas/Recibo não tem Conta Corrente", MsgBoxStyle.Exclamation, mSystemName)
                    GoTo xExit
                End If
                If opOperLim = "S" Or mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    GoTo xExit
                End If

                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                Dim y As New NORVALIA_Conta_Corrente
                y.ShowDialog()

            ElseIf mFunction = "Delete" Then

                MsgBox(xLang("Elimina a Encomenda ", "Delete Order ", "Borrar Pedido ", "???") & mPointer1)
                Refresh = True

            Else
                ' Any mFunction not matched above, including an empty one, only produces a "not
                ' defined" message.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"))
            End If

            If Refresh Then
                Show_Data()
            End If
        End If
xExit:
    End Function
#End Region

#Region " CONTEXT MENU "
    ''' <summary>
    ''' This menu item does not act at once: it arms the grid with a highlighted, solid focus and
    ''' stores the name that xDecideWhatToDo dispatches on.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Header"
        mGridActive = True
    End Sub
    ''' <summary>
    ''' Same arming pattern as MenuItem6, but for the items view.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        mFunction = "View Items"
        mGridActive = True

    End Sub
#End Region

#Region " PESQUISAS "
    ''' <summary>
    ''' Three menu entries share this handler. mFindInd tells the search form which key to use, and
    ''' PCFL84_Pesquisa serves both the order search and the date search. The grid is refilled after
    ''' the dialog closes, whatever the outcome.
    ''' </summary>
    Private Sub miFindEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindEnc2.Click, miFindEnc.Click, mxFindNum.Click
        mFindInd = "Enc"
        mEncFiltro = "All"

        Dim x As New PCFL84_Pesquisa
        x.ShowDialog()
        Show_Data()

    End Sub
    Private Sub miFindCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindCli.Click, miFindCli2.Click, mxFindCli.Click
        mFindInd = "Cli"
        mEncFiltro = "All"

        Dim x As New PCFL85_Pesquisa_Cliente
        x.ShowDialog()
        Show_Data()
    End Sub
    Private Sub miFindDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate2.Click, miFindDate.Click, mxFindData.Click
        mFindInd = "Date"
        mEncFiltro = "All"

        Dim x As New PCFL84_Pesquisa
        x.ShowDialog()
        Show_Data()
    End Sub
#End Region

    ''' <summary>
    ''' Up on the top visible row jumps to the bottom visible row, and Down on the bottom row sets
    ''' Row to 0, so the keys wrap around.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Page_Up()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down()
        ElseIf e.KeyCode = Keys.Up Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        End If
    End Sub
End Class
