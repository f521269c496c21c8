' Handles the bank-transactions list: it carries out the action chosen for a grid row, pages and
' scrolls the list, picks the next program from the navigator group and switches the bank shown.
' Each row links two records. One is in the temporary list file named by w_file, found through the
' record number kept in the grid's last column. The other is the bank movement in
' Lasernet1.fPCFCBA, found through the list's RECNO field. State moves between the handlers
' through Lasernet1 fields (mPointer, mPointer1, mFunction, m_next_prg) and through form fields
' such as mUseBank. Every database touch opens a file, moves, reads or writes, and closes it
' before the next step.
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports Apollo.ApolloAPI
Imports Infragistics.Win.UltraWinStatusBar

Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Carries out Lasernet1.mFunction on the selected grid row, and only while
    ''' Lasernet1.mGridActive is True. The row's fields are copied into locals and the temporary
    ''' file is closed before the Select Case, so each branch reopens whatever it writes to.
    ''' </summary>
    Private Function xDecideWhatToDo() As Object

        If Lasernet1.mGridActive = True Then
            ' The grid's last column holds the row's record number in the temporary file;
            ' mPointer1 keeps it so that sx_Go can return to the same record here and in the
            ' Delete branch.
            Lasernet1.mPointer1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' With no focus rectangle, no highlight and no cursor, the focused cell is marked only
            ' by the LightGoldenrodYellow back colour.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False
            ' Decides whether the list is redrawn at the end; only a confirmed Anula sets it to
            ' True.
            Dim mReactivaListagem As Boolean = False
            Dim xSelect = sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
            ' Bof and Eof both true means the file has no records, so it is closed and the
            ' function leaves before any field is read.
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox(Lasernet1.xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If
            sx_Go(Lasernet1.mPointer1)
            Dim rTipo = sx_GetString("TIPO")
            Dim xData = Lasernet4.xx_GetDateString("DATA")
            Dim rCLIFOR = sx_GetString("CLIFOR")
            Dim rCheque = sx_GetString("CHEQUE")
            Dim rDescr = sx_GetString("DESCR")
            Dim rValor = sx_GetDouble("VALOR")
            Dim rExtrato = sx_GetString("EXTRATO")
            ' RECNO is the record number of the matching bank movement in fPCFCBA; Modify passes
            ' it on through mCBAPointer and Delete jumps to it.
            Dim rRecno = sx_GetDouble("RECNO")
            sx_Close()
            Select Case Lasernet1.mFunction

                ' Print takes no action here.
                Case "Print"

                Case "Modify"
                    ' Edits the row in the panel: sub-function "M", the current bank and the
                    ' movement's record number are set before xLoadEntry runs, and the focus then
                    ' moves to the date field.
                    Lasernet1.mSubFunction = "M"
                    Lasernet1.mBank = mUseBank
                    mCBAPointer = rRecno
                    NicePanel1.Show()
                    NicePanel1.BringToFront()
                    xLoadEntry()
                    sDate.SetFocus()

                Case "Delete"

                    ' Deletes the list row first, through mPointer1 in the temporary file, then
                    ' the bank movement through rRecno in fPCFCBA; xActualizaSaldos runs only
                    ' after both deletes and before Show_Data redraws.
                    Dim xSelect1 = sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
                    sx_Go(Lasernet1.mPointer1)
                    sx_Delete()
                    sx_Close()
                    Dim uCheck2 = LasernetX.XUSE(Lasernet1.fPCFCBA, "EXCLUSIVE")
                    sx_Go(rRecno)
                    sx_Delete()
                    sx_Close()
                    xActualizaSaldos()
                    Call Show_Data()
                    MsgBox("Registo eliminado ...", MsgBoxStyle.Information)

                Case "Docs"
                    ' "B" tells the documents dialog which screen opened it.
                    Lasernet1.mCallFrom = "B"
                    Dim MyDocumentos As New PCFSYS_List_Documents
                    MyDocumentos.ShowDialog()

                Case "Notes"
                    Dim MyNotas As New PCFL27_Notas
                    MyNotas.ShowDialog()
                    mReactivaListagem = False

                Case "Anula"

                    ' Undoing a reconciliation needs its number, so a row with a blank EXTRATO is
                    ' refused with a message.
                    If Trim(rExtrato) = "" Then
                        MsgBox("Por favor escolha uma entrada com número de reconciliação", MsgBoxStyle.Exclamation)
                        Exit Function
                    End If
                    Lasernet1.mMsg = "Atenção: vai anular a Reconciliação número " & Trim(rExtrato) & vbCrLf &
              "Por favor, confirme."
                    If MsgBox(Lasernet1.mMsg, MsgBoxStyle.YesNo, "Anula") = MsgBoxResult.Yes Then
                        ' Primeiro: actualiza os movimentos bancários
                        Dim oSelect = sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)
                        ' TmpCdx5 orders by EXTRATO. Each pass blanks EXTRATO, which takes the
                        ' current record out of that key, so the repeated seek lands on the next
                        ' row still carrying the number. The loop ends when the seek lands on a
                        ' different EXTRATO or at Eof. For example, three rows with the same
                        ' extract number take three passes, and the fourth seek no longer matches.
                        sx_SetOrder(sx_TagArea("TmpCdx5")) ' EXTRATO
                        sx_Seek(rExtrato)
                        Do While (sx_GetString("EXTRATO")) = rExtrato And (sx_Eof() = 0)
                            ' A row is returned to the unreconciled state with RECIND "0", EXTRATO
                            ' as eight spaces and EXTR_DT set to Lasernet1.mNodate.
                            sx_PutString("RECIND", "0")
                            sx_PutString("EXTRATO", Space(8))
                            sx_PutDateString("EXTR_DT", Lasernet1.mNodate)
                            sx_Seek(rExtrato)
                        Loop
                        sx_Close()
                        ' The same reset is applied to the bank movements, with the file opened
                        ' "RW" and ordered by PCFCBA6.
                        Dim mCheck = LasernetX.XUSE(Lasernet1.fPCFCBA, "RW")
                        sx_SetOrder(sx_TagArea("PCFCBA6")) ' C_EXTRATO
                        sx_Seek(rExtrato)
                        ' Each pass clears C_EXTRATO, which drops the record out of the PCFCBA6
                        ' seek; the loop ends at the extract's last movement (a soft seek left on
                        ' by another screen lands on the next extract). C_EXTRATO is wider than
                        ' the list's EXTRATO, so both are trimmed.
                        Do While Trim(sx_GetString("C_EXTRATO")) = Trim(rExtrato) And sx_Eof() = 0 ' Actualiza
                            ' Each movement record is locked before its three fields are written.
                            sx_Rlock(sx_RecNo())
                            sx_PutString("C_STATUS", "0")
                            sx_PutString("C_EXTRATO", Space(8))
                            sx_PutDateString("C_EXTR_DT", Lasernet1.mNodate)
                            sx_Seek(rExtrato)
                        Loop
                        sx_Close()

                        ' The list is reloaded only when the user confirmed with Yes; answering No
                        ' leaves both files untouched.
                        mReactivaListagem = True
                    End If

                Case Else
                    ' Any function name without a branch is reported back to the user with a
                    ' message.
                    MsgBox(Lasernet1.mFunction & Lasernet1.xLang(" não definida", " not defined",
                                               "no esta definida", "???"), MsgBoxStyle.OkOnly)
            End Select
            ' A single redraw is done after the Select Case, so the Anula branch does not call
            ' Show_Data itself.
            If mReactivaListagem = True Then Show_Data()
        End If

    End Function

    ''' <summary>
    ''' Chooses the next program from the caption of the expanded navigator group. mPointer is reset
    ''' to 0 and mLast to "S80" for every group; the matching group then resets its own filter to
    ''' "All" and stores its program code in m_next_prg. Four captions (Compras, Encomendas Forn,
    ''' Pagamentos, A Pagar) all reset mForFiltro. A caption that matches none leaves m_next_prg as
    ''' it was.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) _
         Handles eBar.AfterGroupExpand
        Lasernet1.mGrupo = oGroup.Text
        Lasernet1.mPointer = 0
        Lasernet1.mLast = "S80"
        If Lasernet1.mGrupo = "Faturação" Then
            Lasernet1.mInvFiltro = "All"
            Lasernet1.m_next_prg = "PCF180"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Encomendas" Then
            Lasernet1.mEncFiltro = "All"
            Lasernet1.m_next_prg = "PCFL80"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Orçamentos" Then
            Lasernet1.mOrcFiltro = "All"
            Lasernet1.m_next_prg = "PCFK80"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Recebido" Then
            Lasernet1.mRecFiltro = "All"
            Lasernet1.m_next_prg = "PCF580"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "A Receber" Then
            Lasernet1.mCRFiltro = "All"
            Lasernet1.m_next_prg = "PCF590"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Compras" Then
            Lasernet1.mForFiltro = "All"
            Lasernet1.m_next_prg = "PCF280"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Encomendas Forn" Then
            Lasernet1.mForFiltro = "All"
            Lasernet1.m_next_prg = "PCFF80"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Pagamentos" Then
            Lasernet1.mForFiltro = "All"
            Lasernet1.m_next_prg = "PCF780"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "A Pagar" Then
            Lasernet1.mForFiltro = "All"
            Lasernet1.m_next_prg = "PCF770"
            Exit Sub
        End If
        If Lasernet1.mGrupo = "Bancos" Then
            Lasernet1.mBAFiltro = "All"
            Lasernet1.m_next_prg = "PCFS80"
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Moves the list down one page. Starting from the top row in mPointer, it skips NumRows
    ''' records in TmpCdx1 order. For example, with the first row on top and NumRows 20, the 21st
    ''' row becomes the new top. If the skips run past the end, mPointer is kept and only a message
    ''' is shown.
    ''' </summary>
    Private Sub Page_Down()

        Dim xSelect = sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)

        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Go(Lasernet1.mPointer)
        For i As Object = 1 To Lasernet1.NumRows Step 1
            sx_Skip(1)
        Next i
        If Not sx_Eof() Then
            ' mPointer must be set before the file is closed, because Show_Data draws the page
            ' starting from it.
            Lasernet1.mPointer = sx_RecNo()
            sx_Close()
            Cursor = Cursors.Default
            Show_Data()
            Exit Sub
        End If
        sx_Close()
        Cursor = Cursors.Default
        MsgBox(Lasernet1.xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")

    End Sub

    ''' <summary>
    ''' Moves the list up one page by skipping NumRows records back in TmpCdx1 order. Without Bof,
    ''' the record reached becomes the new top row.
    ''' </summary>
    Private Sub Page_Up()

        Dim xSelect = sx_Use(w_file, "Temp", Lasernet1.OPEN_EXCLUSIVE, Lasernet1.SDEFOX)

        sx_SetOrder(sx_TagArea("TmpCdx1"))
        sx_Go(Lasernet1.mPointer)
        For i As Object = 1 To Lasernet1.NumRows Step 1
            sx_Skip(-1)
        Next i
        If Not sx_Bof() Then
            ' Se temos registos antes ... então, passamos a primeira para a ultima linha
            Lasernet1.mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' When the backward skips reached Bof, the current record is compared with mPointer. If
        ' they differ, the page did not start at the first row, so the list jumps to the top. If
        ' they match, the page already starts there and only the message is shown.
        If Lasernet1.mPointer <> sx_RecNo() Then
            sx_GoTop()
            Lasernet1.mPointer = sx_RecNo()
            sx_Close()
            Show_Data()
        Else
            sx_Close()
            MsgBox(Lasernet1.xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero",
                                   "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Converts the scroll value into a position fraction for d4positionSet, rounded to two
    ''' decimals. For example, NewValue 45 gives 45 / 91 = 0.4945, rounded to 0.49, a point just
    ''' under halfway through the file in TmpCdx1 order. The record found there becomes mPointer,
    ''' but the grid is not redrawn until the mouse button is released.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim ss As Int64
        Dim x1 As Object
        Dim xTag As Int32
        Dim x2a As String
        Dim xSearchDate As String
        ss = e.NewValue
        x1 = Lasernet1.Round(ss / 91, 2)
        cb = CodeBase.code4init()
        db = CodeBase.d4open(cb, w_file)

        xTag = CodeBase.d4tag(db, "TmpCdx1")
        ' The tag handle is kept in the form's Tag and selected from there, so positioning follows
        ' TmpCdx1 order.
        Me.Tag = xTag
        CodeBase.d4tagSelect(db, Me.Tag)
        rc = CodeBase.d4positionSet(db, x1)

        Lasernet1.mPointer = CodeBase.d4recNo(db)
        ' Format Date
        xSearchDate = CodeBase.f4str(CodeBase.d4field(db, "DATA"))

        ' The DATA field of the record under the scroll position is formatted as DD/MM/CCYY and
        ' shown as the scrollbar tooltip while dragging.
        CodeBase.date4format(xSearchDate, x2a, "DD/MM/CCYY")
        ToolTip1.SetToolTip(VScroll1, x2a)

        ' A separate CodeBase session is opened and ended on every scroll event. mSearchDate keeps
        ' the record's date in its raw field form, not the formatted tooltip text.
        rc = CodeBase.code4initUndo(cb)
        mSearchDate = xSearchDate
        mAfterScroll = True
    End Sub

    ''' <summary>
    ''' Redraws from the mPointer left by the last scroll event.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Call Show_Data()
    End Sub

    ''' <summary>
    ''' PageUp and PageDown page through the file. Up on the top visible row wraps to the bottom
    ''' row, and Down on the bottom row jumps to row 0; other keys get the grid's default handling.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        If e.KeyCode = Keys.PageUp Then
            Page_Up()
            Exit Sub
        End If
        If e.KeyCode = Keys.PageDown Then
            Page_Down()
            Exit Sub
        End If
        If e.KeyCode = Keys.Up Then
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
                Exit Sub
            End If
        End If
        If e.KeyCode = Keys.Down Then
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Switches the list to the bank stored in record 1 of fPCFBAN. The trimmed B_CODE becomes
    ''' mUseBank before xUpdateOPP, xCriaFich and xExtraiDados run, and Show_Data redraws last. The
    ''' other menu handlers repeat these steps and differ only in the record number passed to sx_Go.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(1)
        ' mUseBank must be set before the calls below, since the Modify branch also copies it into
        ' Lasernet1.mBank.
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(2)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem3_Click(sender As Object, e As EventArgs) Handles MenuItem3.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(3)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem4_Click(sender As Object, e As EventArgs) Handles MenuItem4.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(4)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem5_Click(sender As Object, e As EventArgs) Handles MenuItem5.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(5)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem6_Click(sender As Object, e As EventArgs) Handles MenuItem6.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(6)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem7_Click(sender As Object, e As EventArgs) Handles MenuItem7.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(7)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem8_Click(sender As Object, e As EventArgs) Handles MenuItem8.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(8)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem9_Click(sender As Object, e As EventArgs) Handles MenuItem9.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(9)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem10_Click(sender As Object, e As EventArgs) Handles MenuItem10.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(10)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem11_Click(sender As Object, e As EventArgs) Handles MenuItem11.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(11)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem12_Click(sender As Object, e As EventArgs) Handles MenuItem12.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(12)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem13_Click(sender As Object, e As EventArgs) Handles MenuItem13.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(13)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem14_Click(sender As Object, e As EventArgs) Handles MenuItem14.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(14)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem15_Click(sender As Object, e As EventArgs) Handles MenuItem15.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(15)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem16_Click(sender As Object, e As EventArgs) Handles MenuItem16.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(16)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem17_Click(sender As Object, e As EventArgs) Handles MenuItem17.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(17)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem18_Click(sender As Object, e As EventArgs) Handles MenuItem18.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(18)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    Private Sub MenuItem19_Click(sender As Object, e As EventArgs) Handles MenuItem19.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(19)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

    ''' <summary>
    ''' The last handler reads record 20.
    ''' </summary>
    Private Sub MenuItem20_Click(sender As Object, e As EventArgs) Handles MenuItem20.Click
        Dim xSelect = LasernetX.XUSE(Lasernet1.fPCFBAN, "SHARE")
        sx_Go(20)
        mUseBank = Trim(sx_GetString("B_CODE"))
        sx_Close()
        xUpdateOPP()
        Call xCriaFich()
        Call xExtraiDados()
        Show_Data()
    End Sub

End Class
