' Event handlers and actions for a quotation list form, working on the quotation file through two
' data libraries: CodeBase calls (d4/f4) for scrolling and the sx_ calls for everything else.
' Dragging VScroll1 moves to a relative position in the file, shows the current key value as a
' tooltip and stores search values; releasing the mouse reloads the grid through Show_Data. Menu
' handlers put a function name in mFunction and set mGridActive, which xDecideWhatToDo reads.
' xDecideWhatToDo takes the selected row's record number, loads that record's fields into shared
' variables, opens the matching dialog, report or update, and refreshes the grid when xGridSwitch
' is set.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports C1.Win.C1FlexGrid
Imports Apollo.ApolloAPI

Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on every scroll step, so it opens its own CodeBase session, reads one record and
	''' releases the session again before returning.
	''' </summary>
	Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		Dim xNewValue As Double
		Dim xRecord As Double

		xNewValue = e.NewValue

		' The scroll value is divided by 91 and rounded to two decimals, then given to
		' d4positionSet as a relative position; for example, 45 gives 45/91 = 0.4945, which rounds
		' to 0.49.
		xRecord = Round(xNewValue / 91, 2)

        ' cb and db are fields shared with the rest of the class; both belong to this short
        ' session, which code4initUndo ends further down.
        cb = code4init()
        db = d4open(CInt(cb), fPCFORC)
        ' mSeq picks the index tag and must match the tooltip cases below; a value outside 1–4
        ' leaves Me.Tag holding whatever tag it held before.
        Select Case mSeq
            Case 1 : Me.Tag = d4tag(CInt(db), "PCFORC3")
          Case 2 : Me.Tag = d4tag(CInt(db), "PCFORC1")
          Case 3 : Me.Tag = d4tag(CInt(db), "PCFORC2")
          Case 4 : Me.Tag = d4tag(CInt(db), "PCFORC6")
        End Select

        ' The tag is selected before positioning, so the relative position follows the list's
        ' current sort order rather than physical record order.
        d4tagSelect(CInt(db), Me.Tag)
		rc = d4positionSet(db, xRecord)
		mPointer = d4recNo(db)

		Dim xMask As Object
        Dim xField As Object = ""


		'*************************************************************
		'Tool Tip
		'*************************************************************

		Select Case mSeq
            ' For the date order, xField keeps the raw field string and only the DD/MM/CCYY form
            ' in xMask goes to the tooltip.
            Case 1 : xField = f4str(d4field(CInt(db), "K_ORC_DT"))
            date4format(xField, xMask, "DD/MM/CCYY")
			ToolTip1.SetToolTip(VScroll1, xMask)
          Case 2 : xField = f4str(d4field(CInt(db), "K_ORCAM"))
			ToolTip1.SetToolTip(VScroll1, xField)
          ' The client order shows the code and the trimmed name on two lines.
          Case 3 : xField = f4str(d4field(CInt(db), "K_CLIENT"))
			Dim xName As Object = f4str(d4field(CInt(db), "K_NAME"))
			ToolTip1.SetToolTip(VScroll1, xField & vbCrLf & Trim(CType(xName, String)))
          Case 4 : xField = f4str(d4field(CInt(db), "K_REF"))
			ToolTip1.SetToolTip(VScroll1, xField)
		End Select

        ' Every field read must come before this call, because db belongs to the session that it
        ' releases.
        rc = code4initUndo(CInt(cb))

		' The unformatted key is kept as the search value: the date for mSeq 1 and the client code
		' for mSeq 3; the other orders leave the previous values unchanged.
		If mSeq = 1 Then
			mSearchDate = xField
		ElseIf mSeq = 3 Then 
			mSearchClient = xField
		End If

		' The grid is not reloaded here; it is refreshed only when the mouse button is released.
		mAfterScroll = True

	End Sub

	''' <summary>
	''' PageUp and PageDown go to the paging routines; Up on the top visible row jumps to the bottom
	''' visible row, and Down on the bottom visible row sets the row to 0.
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

	''' <summary>
	''' The grid is reloaded only on release, so dragging the thumb updates just the tooltip and
	''' does not re-read a page on each step.
	''' </summary>
	Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
		Show_Data()
	End Sub

    Private Function xDecideWhatToDo()
        Dim xGridSwitch As Object
        Dim variable As Object

        If mGridActive = True Then
            ' Rows below Rows.Fixed are header rows; choosing one ends the function with no action
            ' and no refresh.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The grid's last column holds the record number; CDbl throws if that cell is not
            ' numeric.
            mPointer1 = CDbl(Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)) 'Recno

            ' The highlight is switched off after the action is picked; MenuItem6 and MenuItem7
            ' turn it back on for the next choice.
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow

            'Para esconder o cursor
            Grid1.ShowCursor = False
            ' xGridSwitch decides whether Show_Data reloads the grid at the end; any Exit Function
            ' along the way skips the reload.
            xGridSwitch = False

            XUSE(fPCFORC, "SHARE")

            ' When both BOF and EOF are set the file has no records, so it is closed before the
            ' message and nothing else runs.
            If sx_Bof() And sx_Eof() Then
                sx_Close()
                MsgBox(xLang("Ficheiro vazio", "Empty file", "Fichero Vacio", "???"), MsgBoxStyle.Exclamation)
                Exit Function
            End If

            sx_Go(mPointer1)
            ' variable keeps the untrimmed client code; the Account branch compares it with
            ' "99999999" later, after the file is closed.
            variable = sx_GetString("K_CLIENT")
            mCliCode = variable
            mNumber = Trim(sx_GetString("K_ORCAM"))
            mStatus = Trim(sx_GetString("K_STATUS"))
            ' The authorization flag is read before sx_Close; the branches below test it for "?"
            ' and "x".
            Dim mAuto As Object = Trim(sx_GetString("K_AUTORIZA"))
            sx_Close()

            ' The "Print Orc" prefix covers the variants P, S, E, 2, 3, 4 and 5, which are told
            ' apart further down.
            If Mid(mFunction, 1, 9) = "Print Orc" Or mFunction = "Print Word" Or mFunction = "Print Cat" Then
                ' Only for this one mContrib value, printing is refused while authorization is
                ' still pending ("?") or has been refused ("x").
                If Trim(mContrib) = "502021535" Then
                    If mAuto = "?" Then
                        MsgBox("Impressão só depois de Orçamento Aprovado", MsgBoxStyle.Exclamation)
                        Exit Function
                    End If
                    If mAuto = "x" Then
                        MsgBox("Orçamento Não foi Autorizado - Não pode imprimir", MsgBoxStyle.Critical)
                        Exit Function
                    End If
                End If
                ' Totals are recalculated before any of the print variants runs.
                xCalcOrcCli(mNumber)
                If Mid(mFunction, 1, 9) = "Print Orc" Then
                    xCriaOrcHeader()

                    ' P, 2, 3, 4 and 5 build the item data with xCriaOrcItens and leave mSubFilter
                    ' empty, whereas S and E skip that step and filter the subreport on
                    ' pcfite.I_ORCAM instead; any other "Print Orc" value keeps the report
                    ' settings from an earlier print.
                    If mFunction = "Print Orc P" Then
                        Call xCriaOrcItens(mNumber)
                        mReport = mPath8 & "CR_PCFK70.rpt"
                        mRepName = "ORÇAMENTO:"
                        mSubFilter = ""
                        mSubRep = "Subreport1"
                    ElseIf mFunction = "Print Orc S" Then
                        mReport = mPath8 & "CR_PCFK70_Spa.rpt"
                        mRepName = "OFERTA:"
                        mSubFilter = "{pcfite.I_ORCAM}='" & mNumber & "'"
                        mSubRep = "Subreport1"
                    ElseIf mFunction = "Print Orc E" Then
                        mReport = mPath8 & "CR_PCFK70_Eng.rpt"
                        mRepName = "QUOTATION:"
                        mSubFilter = "{pcfite.I_ORCAM}='" & mNumber & "'"
                        mSubRep = "Subreport1"
                    ElseIf mFunction = "Print Orc 2" Then
                        Call xCriaOrcItens(mNumber)
                        mReport = mPath8 & "CR_PCFK71_Por.rpt"
                        mRepName = "ORÇAMENTO:"
                        mSubFilter = ""
                        mSubRep = "Subreport1"
                    ElseIf mFunction = "Print Orc 3" Then
                        Call xCriaOrcItens(mNumber)
                        mReport = mPath8 & "CR_PCFK73_Por.rpt"
                        mRepName = "ORÇAMENTO:"
                        mSubFilter = ""
                        mSubRep = "Subreport1"
                    ElseIf mFunction = "Print Orc 4" Then
                        Call xCriaOrcItens(mNumber)
                        mReport = mPath8 & "CR_PCFK74_Por.rpt"
                        mRepName = "ORÇAMENTO:"
                        mSubFilter = ""
                        mSubRep = "Subreport1"
                    ElseIf mFunction = "Print Orc 5" Then
                        Call xCriaOrcItens(mNumber)
                        mReport = mPath8 & "CR_PCFK75_Por.rpt"
                        mRepName = "ORÇAMENTO:"
                        mSubFilter = ""
                        mSubRep = "Subreport1"
                    End If

                    mPrtFilter = ""

                    mChangeSeq = False
                    ' rc is reused to hold the confirmation result; on Cancel, xGridSwitch stays
                    ' False and the grid is not reloaded.
                    rc = MsgBox("Confirma Impressão?", MsgBoxStyle.OkCancel, mSystemName)
                    If rc = MsgBoxResult.Ok Then
                        Me.Cursor = Cursors.WaitCursor
                        Dim xCRPrint As New CRPrint()
                        xCRPrint.ShowDialog()
                        xCRPrint.Dispose()
                        Me.Cursor = Cursors.Default

                        ' The subreport settings are cleared only after a confirmed print, so a
                        ' cancelled print leaves them set.
                        mSubFilter = ""
                        mSubRep = ""

                        xGridSwitch = True
                    End If

                ElseIf mFunction = "Print Word" Then
                    ' mFunction is overwritten with "ORC" before the Word dialog opens, so it no
                    ' longer reads "Print Word" once the dialog returns.
                    mFunction = "ORC"
                    Dim xPrint As New PCFPRT_Print_Word()
                    xPrint.ShowDialog()
                ElseIf mFunction = "Print Cat" Then
                    xPrintCat()
                End If

            ElseIf mFunction = "Change Client" Then
                Dim xClient As New PCFL26_Muda_Cliente()
                xClient.ShowDialog()
                xGridSwitch = True

            ElseIf mFunction = "FollowUp" Then
                Dim xList As New PCFK40_Lista_FollowUps()
                xList.ShowDialog()
                xGridSwitch = False

            ElseIf mFunction = "Notes" Then
                Dim xList As New PCFL27_Notas()
                xList.ShowDialog()
                xGridSwitch = False

            ElseIf mFunction = "View Header" Then
                Me.Cursor = Cursors.WaitCursor
                Dim xOrcHdr_Mod As New PCFK22_OrcHdr_Mod()
                xOrcHdr_Mod.ShowDialog()
                Me.Cursor = Cursors.Default
                xGridSwitch = True

            ElseIf mFunction = "View Items" Then
                Me.Cursor = Cursors.WaitCursor
                Dim xListItems As New PCFK23_ListItems()
                xListItems.ShowDialog()
                xGridSwitch = True
                Me.Cursor = Cursors.Default

            ElseIf mFunction = "Docs" Then
                ' mCallFrom is a shared letter set just before each dialog opens: O for documents,
                ' and A, B, C, D or X for the status dialog.
                mCallFrom = "O"
                Dim xList As New PCFSYS_List_Documents()
                xList.ShowDialog()
            ElseIf mFunction = "StatA" Then
                mCallFrom = "A"
                Dim xList As New PCFK29_Muda_Situação()
                xList.ShowDialog()
                xGridSwitch = True
            ElseIf mFunction = "StatB" Then
                ' StatB, StatC, StatD and StatX apply the same pending-or-refused rule for this
                ' mContrib value; StatA has no such check.
                If Trim(mContrib) = "502021535" Then
                    If mAuto = "?" Or mAuto = "x" Then
                        MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
                        Exit Function
                    End If
                End If
                mCallFrom = "B"
                Dim xList As New PCFK29_Muda_Situação()
                xList.ShowDialog()
                xGridSwitch = True
            ElseIf mFunction = "StatC" Then
                If Trim(mContrib) = "502021535" Then
                    If mAuto = "?" Or mAuto = "x" Then
                        MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
                        Exit Function
                    End If
                End If
                mCallFrom = "C"
                Dim xList As New PCFK29_Muda_Situação()
                xList.ShowDialog()
                xGridSwitch = True

            ElseIf mFunction = "StatD" Then
                If Trim(mContrib) = "502021535" Then
                    If mAuto = "?" Or mAuto = "x" Then
                        MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
                        Exit Function
                    End If
                End If
                mCallFrom = "D"
                Dim xList As New PCFK29_Muda_Situação()
                xList.ShowDialog()
                xGridSwitch = True

            ElseIf mFunction = "StatX" Then
                If Trim(mContrib) = "502021535" Then
                    If mAuto = "?" Or mAuto = "x" Then
                        MsgBox("Orçamento não foi autorizado - não pode mudar a Situação", MsgBoxStyle.Critical)
                        Exit Function
                    End If
                End If
                mCallFrom = "X"
                Dim xList As New PCFK29_Muda_Situação()
                xList.ShowDialog()
                xGridSwitch = True

            ElseIf mFunction = "Account" Then
                ' Client code "99999999" has no current account; operators with opOperLim "S" or
                ' mTab5 "AD" are refused as well.
                If variable = "99999999" Then
                    MsgBox("Cliente de Faturas/Recibo não tem Conta Corrente", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                If opOperLim = "S" Or mTab5 = "AD" Then
                    MsgBox("Acesso proíbido", MsgBoxStyle.Exclamation, mSystemName)
                    Exit Function
                End If

                ' The client file is opened shared and ordered by NORVALIA1, so the seek is made
                ' by client code.
                XUSE(fNORVALIA, "SHARE")
                sx_SetOrder(sx_TagArea("NORVALIA1"))
                ' The record number of the client found through NORVALIA1 is kept in mPointerP2
                ' before the account dialog opens.
                sx_Seek(mCliCode)
                mPointerP2 = sx_RecNo()
                sx_Close()

                Dim xConta As New NORVALIA_Conta_Corrente()
                xConta.ShowDialog()

            ElseIf mFunction = "Delete" Then
                ' The items are removed first; each pass seeks the first remaining item with this
                ' number, deletes it and seeks again, until the seek leaves EOF set.
                If MsgBox("Elimina o Orçamento " & mNumber & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    XUSE(fPCFITE, "EXCLUSIVE")
                    sx_SetOrder(sx_TagArea("PCFITE1"))
                    sx_Seek(mNumber)
                    While sx_Eof() = 0
                        sx_Delete()
                        sx_Seek(mNumber)
                    End While
                    sx_Close()

                    ' The header record is then deleted by mPointer1; both files are opened
                    ' EXCLUSIVE for the deletions.
                    XUSE(fPCFORC, "EXCLUSIVE")
                    sx_Go(mPointer1)
                    sx_Delete()
                    sx_Close()
                End If

                xGridSwitch = True

            ElseIf mFunction = "Excel1" Then
                Dim xExcel As New PCFK31_Orçamento_Excel()
                xExcel.ShowDialog()

            ElseIf mFunction = "Ajusta" Then
                ' For this one mContrib value the spreadsheet adjustment is refused and the grid
                ' is not refreshed.
                If Trim(mContrib) = "500782482" Then
                    MsgBox("Opção indisponível. Contacte a Exemplo Informática.", MsgBoxStyle.Critical, mSystemName)
                Else
                    Dim xSpread As New PCFK30_Spreadsheet()
                    xSpread.ShowDialog()
                    xGridSwitch = True
                End If

            ElseIf mFunction = "Autoriza" Then
                ' Authorization is only allowed when the quotation's K_STATUS, trimmed, is "A".
                If mStatus = "A" Then
                    Dim xList As New PCFK32_Autoriza()
                    xList.ShowDialog()
                    xGridSwitch = True
                Else
                    MsgBox("Autorização só pode ser emitida para Orçamentos na Situação A", MsgBoxStyle.Exclamation)
                End If

            ElseIf mFunction = "PedeAutoriza" Then
                ' The request sets K_AUTORIZA to "?", which is the pending value that blocks
                ' printing and status changes above, and records today's date and the operator.
                If mStatus = "A" Then
                    XUSE(fPCFORC, "RW")
                    sx_Go(mPointer1)
                    sx_PutString("K_AUTORIZA", "?")
                    sx_PutDateString("K_SUBM_DT", Today.ToShortDateString)
                    sx_PutString("K_SUBM_OPE", mOper)
                    sx_Commit()
                    sx_Close()
                    xGridSwitch = True
                Else
                    MsgBox("Autorização só pode ser pedida para Orçamentos na Situação A", MsgBoxStyle.Exclamation)
                End If

            ElseIf mFunction = "Recalc" Then
                ' The message shows mTotLiq and mTotLiq plus mTotIva after recalculation; for
                ' example, 1234.5 and 283.94 give "1,234.50 sem IVA" and "1,518.44 com IVA" where
                ' the comma is the thousands separator.
                xCalcOrcCli(mNumber)
                xGridSwitch = True
                mMsg = "Recalculou o Orçamento nº " & mNumber & vbCrLf
                mMsg = mMsg & Trim(Format(mTotLiq, "##,###,##0.00")) & " sem IVA" & vbCrLf
                mMsg = mMsg & Trim(Format(mTotLiq + mTotIva, "##,###,##0.00")) & " com IVA" & vbCrLf
                MsgBox(mMsg, MsgBoxStyle.Information)

            Else
                ' Any mFunction value not matched above gets the "not defined" message and no
                ' refresh.
                MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"), MsgBoxStyle.OkOnly)
            End If
        Else
            ' The same message appears when no menu action has set mGridActive.
            MsgBox(mFunction & xLang(" não definida", " not defined", "no esta definida", "???"), MsgBoxStyle.OkOnly)
        End If

        If xGridSwitch = True Then
            Show_Data()
        End If

    End Function

    ''' <summary>
    ''' Restores the grid highlight and sets "View Header" as the pending action; no dialog opens
    ''' until xDecideWhatToDo runs.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "View Header"
        mGridActive = True

    End Sub
    ''' <summary>
    ''' Same as MenuItem6, but sets "View Items" as the pending action.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        Grid1.HighLight = HighLightEnum.WithFocus
        Grid1.FocusRect = FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "View Items"
        mGridActive = True

    End Sub

    Private Sub PCFK80_Lista_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub
    ''' <summary>
    ''' Sets a fixed Portuguese help text on the grid about the slash key, the right-click menu and
    ''' the older function-key shortcuts.
    ''' </summary>
    Public Function xSetTooltips()
        Dim xShorkey As Object

        xShorkey = "Use a tecla / (barra) para visualizar uma lista das opções disponíveis" & vbCrLf & _
            "ou então carregue na tecla direita do rato para ver esse menu. " & vbCrLf & _
            "Opcionalmente pode usar uma das teclas correspondentes às opções" & vbCrLf & _
            "a que já está habituado em versões anteriores do programa: F5, F6, F7" & vbCrLf & _
            "A=Adiciona, V=Visualiza, I=Imprime, P=Pesquisa, etc."

        ToolTip1.SetToolTip(Grid1, xShorkey)

    End Function

End Class
