' Shows two paged lists backed by xBase tables: structures from PCFTRS in Grid1 and
' transformations from PCFTRA in Grid2. It also routes user actions on the picked row to other
' forms. Show_Grid1 and Show_Grid2 rebuild a page from the record number kept in
' Dranovik1.mPointerG1 or mPointerG2. The page keys, the release of a scroll-bar drag and the
' actions all set that pointer first and then call the matching Show routine. Actions take two
' steps: a menu item or button stores an action name in the shared Dranovik1.mSubFunction2 and
' arms a grid, and then Enter or a double-click on a row runs it through xDecideWhatToDo1 or
' xDecideWhatToDo2. Table access goes through the sx_ work-area calls, except for the scroll
' tooltips, which open their own CodeBase session.
Option Strict Off
Option Explicit On
Imports System.IO.Directory
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports C1.C1Excel
Imports Apollo.ApolloAPI

''' <summary>
''' Form with two paged lists: structures from PCFTRS in Grid1 and transformations from PCFTRA in
''' Grid2. Each grid holds at most NumRows data rows. The first row shown on each page is kept as a
''' record number in Dranovik1.mPointerG1 or mPointerG2.
''' </summary>
Public Class PCFPRO_Fabrico_Lista

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Page size: each Show routine adds at most this many data rows, and each page key moves the
    ''' pointer by this many records.
    ''' </summary>
    Dim NumRows As Long
    Dim str As String
    ''' <summary>
    ''' Set by a scroll-bar drag. The Show routine reads it only in its branch for an empty table,
    ''' where it is then cleared.
    ''' </summary>
    Dim mAfterScroll1 As Boolean = False
    Dim mAfterScroll2 As Boolean = False
    ''' <summary>
    ''' CodeBase session handle, data handle and last return code, used only inside the scroll
    ''' handlers, which create and release them on each event.
    ''' </summary>
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer
    ''' <summary>
    ''' Number of the transformation picked in Grid2, used in the deletion prompt.
    ''' </summary>
    Dim mTransId As String
    ''' <summary>
    ''' True while a menu item or button has armed the grid. Enter and double-click do nothing on an
    ''' unarmed grid, and Esc or a right click clears the flag.
    ''' </summary>
    Dim mGridActive1 As Boolean
    Dim mGridActive2 As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub PCFPRO_Fabrico_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 26 rows per page; the page arithmetic in the Show and Page routines all follows from
        ' this value.
        NumRows = 26

        ' Keep only the fixed header row; the Show routines append the data rows.
        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21
        Grid1.AllowEditing = False
        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        ' Only a horizontal bar on the grid itself. Vertical movement goes through the separate
        ' VScroll controls and the page keys, which reload the grid rather than scrolling it.
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        ' Highlight and focus rectangle stay off until an action arms the grid, so a visible
        ' selection marks the grid that will act.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False

        Grid2.Rows.Count = 1
        Grid2.Rows.MinSize = 21
        Grid2.AllowEditing = False
        Grid2.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid2.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid2.ScrollBars = ScrollBars.Horizontal
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid2.ShowCursor = False

        ' Pointer 0 means no page has been chosen yet, which makes each Show routine open on the
        ' last page of its table.
        Dranovik1.mPointerG1 = 0
        Dranovik1.mPointerG2 = 0

        ' Paint the form before the tables are read.
        Me.Refresh()
        Show_Grid1()
        Show_Grid2()
        Grid1.Focus()
        If Dranovik1.mSmallScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If


    End Sub

    '********************************************************************************************
    '
    '   Show_Grid1
    '
    '********************************************************************************************
    Private Function Show_Grid1()
        Dim CountRow1 As Integer
        Dim str As String

        ' PCFTRS is opened shared and ordered by the PCFTRS1 tag, so every skip below follows tag
        ' order, not physical record order.
        XUSE(Dranovik1.fPCFTRS, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRS1"))
        Dranovik1.TotRec = sx_RecCount()
        ' Drop the rows of the previous page before filling the new one.
        Grid1.Rows.Count = 1

        If Dranovik1.TotRec > 0 Then

            ' With no page chosen, step back from the last record so the page ends on it. With 100
            ' records, the bottom is the 100th in tag order, skipping back 25 lands on the 75th,
            ' and the loop then fills the 75th to the 100th, 26 rows. The scroll thumb is moved to
            ' the end to match.
            If Dranovik1.mPointerG1 = 0 Then
                Call sx_GoBottom()
                Call sx_Skip(-NumRows + 1)
                VScroll1.Value = VScroll1.Maximum
            Else
                ' Resume the page that the page keys, the scroll bar or an action left in
                ' mPointerG1.
                Call sx_Go(Dranovik1.mPointerG1)
            End If

        Else
            ' Reached only for an empty table: a pending scroll result is replaced by the current
            ' record number and the flag is reset.
            If mAfterScroll1 = True Then
                If sx_Eof() Then
                    Dranovik1.mPointerG1 = 0
                End If
                Dranovik1.mPointerG1 = sx_RecNo()
                mAfterScroll1 = False
            End If
            Call sx_Go(Dranovik1.mPointerG1)
        End If

        CountRow1 = 1
        ' Store the record the page actually starts on, so later paging uses the true top row even
        ' when the start came from GoBottom and Skip.
        Dranovik1.mPointerG1 = sx_RecNo()

        ' Stops at end of file or after NumRows rows, whichever comes first, so the last page can
        ' be short.
        Do While sx_Eof() = 0 And CountRow1 <= NumRows

            ' The leading tab leaves column 0 empty, so the values fill columns 1 onward. The
            ' record number goes last, where xDecideWhatToDo1 reads it back through Cols.Count -
            ' 1.
            str = Chr(9)
            str = str & sx_GetString("T_IDENT") & Chr(9)
            str = str & xx_GetDateString("T_DATE") & Chr(9)
            str = str & (sx_GetString("T_DESCR")) & Chr(9)
            str = str & (sx_GetString("T_OPER")) & Chr(9)
            str = str & sx_RecNo()

            Grid1.AddItem(str)
            Call sx_Skip(1)
            CountRow1 = CountRow1 + 1

        Loop

        ' All work areas are closed here, so callers close their own area before calling and
        ' reopen what they need afterwards.
        Call sx_CloseAll()
        Grid1.Focus()
        Return True

    End Function
    '********************************************************************************************
    '
    '   Show_Grid2
    '
    '********************************************************************************************
    Private Function Show_Grid2()
        Dim CountRow2 As Integer
        Dim str As String

        ' Same paging logic as Show_Grid1, applied to PCFTRA ordered by PCFTRA1, with the pointer
        ' in mPointerG2 and the scroll bar vScroll2.
        XUSE(Dranovik1.fPCFTRA, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRA1"))

        Dranovik1.TotRec = sx_RecCount()
        Grid2.Rows.Count = 1

        If Dranovik1.TotRec > 0 Then

            If Dranovik1.mPointerG2 = 0 Then
                Call sx_GoBottom()
                Call sx_Skip(-NumRows + 1)
                vScroll2.Value = vScroll2.Maximum
            Else
                Call sx_Go(Dranovik1.mPointerG2)
            End If

        Else
            If mAfterScroll2 = True Then
                If sx_Eof() Then
                    Dranovik1.mPointerG2 = 0
                End If
                Dranovik1.mPointerG2 = sx_RecNo()
                mAfterScroll2 = False
            End If
            Call sx_Go(Dranovik1.mPointerG2)
        End If

        CountRow2 = 1
        Dranovik1.mPointerG2 = sx_RecNo()

        Do While sx_Eof() = 0 And CountRow2 <= NumRows

            ' Columns are number, date, description, quantity, origin and operator, then the
            ' record number last for xDecideWhatToDo2.
            str = Chr(9)
            str = str & sx_GetString("T_NUMBER") & Chr(9)
            str = str & xx_GetDateString("T_DATE") & Chr(9)
            str = str & (sx_GetString("T_DESCR")) & Chr(9)
            ' The double becomes text through string concatenation, so its format follows the
            ' current culture.
            str = str & (sx_GetDouble("T_QUANT")) & Chr(9)
            str = str & sx_GetString("T_ORIGEM") & Chr(9)
            str = str & (sx_GetString("T_OPER")) & Chr(9)
            str = str & sx_RecNo()

            Grid2.AddItem(str)
            Call sx_Skip(1)
            CountRow2 = CountRow2 + 1

        Loop

        Call sx_CloseAll()
        Grid2.Focus()
        Return True

    End Function

    '********************************************************************************************
    '
    '   Show Scroll Position grid1
    '
    '********************************************************************************************
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim value As Object
        Dim Scrollpos As Integer
        Dim position As Object
        Dim mDate As Object

        Scrollpos = e.NewValue
        ' The scroll value is divided by 91 and rounded to two places to give the fraction passed
        ' to d4positionSet. A NewValue of 45 gives 45 / 91 = 0.4945, rounded to 0.49.
        value = Dranovik1.Round(Scrollpos / 91, 2)

        ' A CodeBase session of its own opens PCFTRS for this event only and is released by
        ' code4initUndo at the end, apart from the sx_ work areas used elsewhere.
        cb = CodeBase.code4init
        db = CodeBase.d4open(cb, Dranovik1.fPCFTRS)                     'open the required data file
        ' Me.Tag holds the tag handle only between these two calls.
        Me.Tag = CodeBase.d4tag(db, "PCFTRS1")     ' attach the required data tag
        CodeBase.d4tagSelect(db, Me.Tag)
        ' d4positionSet moves to a fractional position along the selected tag. The record it
        ' reaches becomes the first row of the next Grid1 page.
        rc = CodeBase.d4positionSet(db, value)
        Dranovik1.mPointerG1 = CodeBase.d4recNo(db)

        position = CodeBase.f4str(CodeBase.d4field(db, "T_IDENT"))
        Dim s = CodeBase.f4str(CodeBase.d4field(db, "T_DATE"))
        Dim f As Object = CodeBase.f4str(CodeBase.d4field(db, "T_DESCR"))
        ' The raw date text is reformatted into mDate as day, month and four-digit year for the
        ' tooltip.
        CodeBase.date4format(s, mDate, "DD/MM/CCYY")

        ' Tooltip shows the identifier, date and description of the record the release will jump
        ' to, one per line.
        ToolTip1.SetToolTip(VScroll1, position & vbNewLine & mDate & vbNewLine & f)

        rc = CodeBase.code4initUndo(cb)
        ' Marks the pending jump. The page is redrawn only on MouseUp, so dragging does not reload
        ' the grid at every step.
        mAfterScroll1 = True

    End Sub

    '********************************************************************************************
    '
    '   Show Scroll Position grid2
    '
    '********************************************************************************************
    Private Sub VScroll2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vScroll2.Scroll
        Dim value As Object
        Dim Scrollpos As Integer
        Dim position As Object
        Dim mDate As Object

        Scrollpos = e.NewValue
        ' Same fraction as in VScroll1_Scroll; NewValue 91 gives 1.00.
        value = Dranovik1.Round(Scrollpos / 91, 2)

        cb = CodeBase.code4init
        ' Mirrors VScroll1_Scroll on PCFTRA with the PCFTRA1 tag, setting mPointerG2 and showing
        ' the transformation number in ToolTip2.
        db = CodeBase.d4open(cb, Dranovik1.fPCFTRA)                     'open the required data file
        Me.Tag = CodeBase.d4tag(db, "PCFTRA1")     ' attach the required data tag
        CodeBase.d4tagSelect(db, Me.Tag)
        rc = CodeBase.d4positionSet(db, value)
        Dranovik1.mPointerG2 = CodeBase.d4recNo(db)

        position = CodeBase.f4str(CodeBase.d4field(db, "T_NUMBER"))
        Dim s = CodeBase.f4str(CodeBase.d4field(db, "T_DATE"))
        Dim f As Object = CodeBase.f4str(CodeBase.d4field(db, "T_DESCR"))
        CodeBase.date4format(s, mDate, "DD/MM/CCYY")

        ToolTip2.SetToolTip(vScroll2, position & vbNewLine & mDate & vbNewLine & f)

        rc = CodeBase.code4initUndo(cb)
        mAfterScroll2 = True
    End Sub

    '********************************************************************************************
    '
    '   AfterMouseScroll grid1
    '
    '********************************************************************************************
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        ' Releasing the mouse on the bar redraws Grid1 from the mPointerG1 set by the last Scroll
        ' event.
        Show_Grid1()
    End Sub

    '********************************************************************************************
    '
    '   AfterMouseScroll grid2
    '
    '********************************************************************************************
    Private Sub VScroll2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vScroll2.MouseUp
        Show_Grid2()
    End Sub

    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        ' A double-click does the same as Enter on an armed grid.
        xDecideWhatToDo1()
    End Sub

    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        xDecideWhatToDo2()
    End Sub

    '********************************************************************************************
    '
    '   xDecide what to do
    '
    '********************************************************************************************
    Private Function xDecideWhatToDo1()

        ' Runs only when a menu item or button has armed Grid1. The action comes from
        ' Dranovik1.mSubFunction2. mGridActive1 is not cleared here, so the next Enter or
        ' double-click repeats the same action until Esc or a right click.
        Dim mReturnVal As Object
        If mGridActive1 = True Then
            ' Ignores the fixed header row, which carries no record number.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' Record number from the last column, written there by Show_Grid1.
            Dranovik1.mPointerG1 = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            ' Turns the highlight and focus rectangle back to their unarmed look while the action
            ' runs.
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid1.ShowCursor = False

            mReturnVal = False
            XUSE(Dranovik1.fPCFTRS, "SHARE")
            ' Reads the picked record by number and closes the table before any dialog opens.
            Call sx_Go(Dranovik1.mPointerG1)

            ' The identifier is passed through Dranovik1.mStruId to the dialogs opened below and
            ' to the PCFTRI deletion.
            Dranovik1.mStruId = sx_GetString("T_IDENT")

            Call sx_Close()

            ' Dispatches on the stored action name. View and Modify reload Grid1 afterwards
            ' through mReturnVal.
            If Dranovik1.mSubFunction2 = "View1" Then
                Dim mStruV As New PCFPRO_Fabrico_View
                mStruV.ShowDialog()
                mReturnVal = True

            ElseIf Dranovik1.mSubFunction2 = "Modify1" Then
                Dim mStruM As New PCFPRO_Fabrico_Modify
                mStruM.ShowDialog()
                mReturnVal = True

            ElseIf Dranovik1.mSubFunction2 = "Delete1" Then
                If MsgBox("Tem a certeza que pretente eliminar a Estrutura " & Dranovik1.mStruId & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' Exclusive access, because sx_Pack rewrites the table to remove the deleted
                    ' record.
                    Call XUSE(Dranovik1.fPCFTRS, "EXCLUSIVE")
                    Call sx_SetOrder(sx_TagArea("PCFTRS1"))
                    Call sx_Go(Dranovik1.mPointerG1)
                    sx_Delete()
                    Call sx_Pack()
                    ' Pointer 0 makes the reload below open on the last page, since the pack
                    ' renumbers the records after the deleted one.
                    Dranovik1.mPointerG1 = 0
                    Call sx_Close()

                    ' Removes every PCFTRI line found by seeking the structure identifier. The
                    ' seek is repeated after each delete, and the loop ends only when sx_Seek
                    ' leaves the cursor at end of file.
                    Call XUSE(Dranovik1.fPCFTRI, "EXCLUSIVE")
                    Call sx_SetOrder(sx_TagArea("PCFTRI1"))
                    Call sx_Seek(Dranovik1.mStruId)
                    Do Until sx_Eof()
                        sx_Delete()
                        Call sx_Seek(Dranovik1.mStruId)
                    Loop

                    Call sx_Close()
                    MsgBox("Estrutura eliminada!", MsgBoxStyle.Exclamation)
                End If

                ' Grid1 is reloaded whether or not the deletion was confirmed.
                mReturnVal = True

            ElseIf Dranovik1.mSubFunction2 = "CriaTransformação1" Then

                ' Creating a transformation changes PCFTRA, so only Grid2 is reloaded. mReturnVal
                ' stays False and Grid1 keeps its page.
                Dim mAplica As New PCFPRO_Fabrico_Aplica_Transformação
                mAplica.ShowDialog()
                Show_Grid2()

            Else
                ' Any other name only reports that it is undefined. Because mSubFunction2 is
                ' shared, this includes a Grid2 action such as View2 left there while Grid1 is
                ' still armed.
                MsgBox(Dranovik1.mSubFunction2 & " não definida")
            End If

            If mReturnVal = True Then
                Show_Grid1()
            End If

        End If
    End Function

    ''' <summary>
    ''' Grid2 counterpart of xDecideWhatToDo1. It runs only while mGridActive2 is set, takes the
    ''' record number from the last column into mPointerG2, reads T_NUMBER into mTransId and
    ''' dispatches on Dranovik1.mSubFunction2. mGridActive2 is left set afterwards.
    ''' </summary>
    Private Function xDecideWhatToDo2()

        Dim mReturnVal As Object
        If mGridActive2 = True Then
            If Grid2.Row < Grid2.Rows.Fixed Then Exit Function
            Dranovik1.mPointerG2 = Grid2.GetData(Grid2.Row, Grid2.Cols.Count - 1)
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid2.ShowCursor = False

            mReturnVal = False
            XUSE(Dranovik1.fPCFTRA, "SHARE")
            Call sx_Go(Dranovik1.mPointerG2)
            mTransId = sx_GetString("T_NUMBER")

            Call sx_Close()

            If Dranovik1.mSubFunction2 = "View2" Then
                Dim mTransF As New PCFPRO_Fabrico_Trans_View
                mTransF.ShowDialog()
                ' View reloads Grid2 directly, so mReturnVal stays False.
                Show_Grid2()

            ElseIf Dranovik1.mSubFunction2 = "Delete2" Then
                If MsgBox("Tem a certeza que quer eliminar a Trasformação seleccionada? Número " & mTransId, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' mPointerG2 still holds the picked record when the shared deletion routine
                    ' runs. Grid2 is reloaded only after the user confirms.
                    Dranovik1.xDeleteTransformação()
                    mReturnVal = True
                End If

            Else
                MsgBox(Dranovik1.mSubFunction2 & " não definida")
            End If

            If mReturnVal = True Then
                Show_Grid2()
            End If

        End If
    End Function

    Private Sub Grid1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.GotFocus
        ' The background colour marks which of the two grids has the focus.
        Grid1.BackColor = Color.LightGoldenrodYellow
        Grid2.BackColor = Color.White
    End Sub

    Private Sub Grid2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.GotFocus
        Grid1.BackColor = Color.White
        Grid2.BackColor = Color.LightGoldenrodYellow
    End Sub

    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown
        If e.KeyCode = Keys.PageUp Then
            Page_Up1()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down1()
        ElseIf e.KeyCode = Keys.Up Then
            ' Up on the top visible row wraps to the bottom visible row instead of leaving the
            ' page. Page changes happen only through PageUp and PageDown.
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            ' Down on the bottom visible row moves to row 0.
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
            End If
        End If
    End Sub

    Private Sub Grid2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid2.KeyDown

        If e.KeyCode = Keys.PageUp Then
            Page_Up2()
        ElseIf e.KeyCode = Keys.PageDown Then
            Page_Down2()
        ElseIf e.KeyCode = Keys.Up Then
            If Grid2.Row = Grid2.TopRow Then
                Grid2.Row = Grid2.BottomRow
            End If
        ElseIf e.KeyCode = Keys.Down Then
            If Grid2.Row = Grid2.BottomRow Then
                Grid2.Row = 0
            End If
        End If
    End Sub

    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        ' KeyAscii is compared with Keys.Escape and Keys.Enter, whose values 27 and 13 equal the
        ' character codes of Esc and carriage return.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Esc disarms Grid1 and restores the unarmed look. The stored action name stays in
        ' mSubFunction2.
        If KeyAscii = Keys.Escape Then
            mGridActive1 = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub

        ElseIf e.KeyChar = "/" Then

            ' "/" opens the structure context menu at a fixed point on the form.
            ContextMenuStrip1.Show(Me, New Point(550, 300))
            Exit Sub

        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            ' "A" or "a" returns before the Enter check and does nothing here.
            Exit Sub
        End If

        ' Enter runs the armed action; an unarmed grid ignores it.
        If KeyAscii = Keys.Enter Then
            If mGridActive1 = True Then
                xDecideWhatToDo1()
            End If
        End If

    End Sub

    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        ' Same key handling as Grid1_KeyPress, using ContextMenuStrip2 and mGridActive2.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = Keys.Escape Then
            mGridActive2 = False
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub

        ElseIf e.KeyChar = "/" Then

            ContextMenuStrip2.Show(Me, New Point(550, 300))
            Exit Sub

        ElseIf e.KeyChar = "A" Or e.KeyChar = "a" Then
            Exit Sub
        End If

        If KeyAscii = Keys.Enter Then
            If mGridActive2 = True Then
                xDecideWhatToDo2()
            End If
        End If

    End Sub

    '********************************************************************************************
    '
    '   Mouse UP
    '
    '********************************************************************************************
    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' A right click disarms only an armed grid, with the same reset as Esc.
        If mGridActive1 = True And e.Button = MouseButtons.Right Then
            mGridActive1 = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    Private Sub Grid2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid2.MouseUp
        If mGridActive2 = True And e.Button = MouseButtons.Right Then
            mGridActive2 = False
            Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid2.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Dispose closes the form at once.
        Me.Dispose()
    End Sub

    '********************************************************************************************
    '
    '   Page up/down Grid1->Estruturas
    '
    '********************************************************************************************

    Private Sub Page_Down1()
        Dim I As Object

        ' Moves the Grid1 page forward by NumRows records from its current top. With 30 records
        ' and the page starting at the 1st, 26 skips reach the 27th, which becomes the new top and
        ' shows the 27th to 30th. From there another 26 skips run past the end, so the page stays
        ' put and "Fim do ficheiro" is shown.
        XUSE(Dranovik1.fPCFTRS, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRS1"))
        Call sx_Go(Dranovik1.mPointerG1)
        For I = 1 To (NumRows)
            Call sx_Skip(1)
        Next I
        If Not sx_Eof() Then
            Dranovik1.mPointerG1 = sx_RecNo()
            ' The table is closed in both branches before Show_Grid1 reopens it.
            Call sx_Close()
            Call Show_Grid1()
        Else
            Call sx_Close()
            MsgBox("Fim do ficheiro", MsgBoxStyle.Exclamation, Dranovik1.mSystemName)
        End If

    End Sub

    Private Sub Page_Up1()
        Dim I As Object

        ' Moves back NumRows records. If the start of file is not reached, the record landed on
        ' becomes the new top.
        XUSE(Dranovik1.fPCFTRS, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRS1"))
        Call sx_Go(Dranovik1.mPointerG1)
        For I = 1 To (NumRows)
            Call sx_Skip(-1)
        Next I
        If Not sx_Bof() Then
            Dranovik1.mPointerG1 = sx_RecNo()
            Call sx_Close()
            Call Show_Grid1()
        Else
            ' At the start of file, the current top is compared with the record the cursor now
            ' stands on. If they differ, the page was not yet at the start, so it jumps to the
            ' first record in tag order for a shorter step back. If they match, only the message
            ' is shown.
            If Dranovik1.mPointerG1 <> sx_RecNo() Then
                sx_GoTop()
                Dranovik1.mPointerG1 = sx_RecNo()
                Call sx_Close()
                Call Show_Grid1()
            Else
                Call sx_Close()
                MsgBox("Inicio do ficheiro", MsgBoxStyle.Exclamation, Dranovik1.mSystemName)
            End If

        End If

    End Sub
    '********************************************************************************************
    '
    '   Page up/down Grid2->Transformações
    '
    '********************************************************************************************

    Private Sub Page_Down2()
        Dim I As Object

        ' Same forward paging as Page_Down1, on PCFTRA with mPointerG2.
        XUSE(Dranovik1.fPCFTRA, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRA1"))
        Call sx_Go(Dranovik1.mPointerG2)
        For I = 1 To (NumRows)
            Call sx_Skip(1)
        Next I
        If Not sx_Eof() Then
            Dranovik1.mPointerG2 = sx_RecNo()
            Call sx_Close()
            Call Show_Grid2()
        Else
            Call sx_Close()
            MsgBox("Fim do ficheiro", MsgBoxStyle.Exclamation, Dranovik1.mSystemName)
        End If

    End Sub

    Private Sub Page_Up2()
        Dim I As Object

        ' Same backward paging as Page_Up1, on PCFTRA with mPointerG2.
        XUSE(Dranovik1.fPCFTRA, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFTRA1"))
        Call sx_Go(Dranovik1.mPointerG2)
        For I = 1 To (NumRows)
            Call sx_Skip(-1)
        Next I
        If Not sx_Bof() Then
            Dranovik1.mPointerG2 = sx_RecNo()
            Call sx_Close()
            Call Show_Grid2()
        Else
            If Dranovik1.mPointerG2 <> sx_RecNo() Then
                sx_GoTop()
                Dranovik1.mPointerG2 = sx_RecNo()
                Call sx_Close()
                Call Show_Grid2()
            Else
                Call sx_Close()
                MsgBox("Inicio do ficheiro", MsgBoxStyle.Exclamation, Dranovik1.mSystemName)
            End If

        End If

    End Sub

    Private Sub AdicionaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem.Click
        Dim mAddS As New PCFPRO_Fabrico_New
        mAddS.ShowDialog()
        ' Reloads Grid1 from its current pointer once the dialog closes.
        Show_Grid1()

    End Sub

    Private Sub VisualizaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualizaToolStripMenuItem.Click
        ' Arms Grid1: shows the highlight and a solid focus rectangle on a green back colour,
        ' stores "View1" in the shared mSubFunction2 and sets mGridActive1, so the next Enter or
        ' double-click on a row runs the view.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "View1"
        Grid1.Focus()
        mGridActive1 = True
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificaToolStripMenuItem.Click

        ' Same arming as the view item, with the action "Modify1".
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "Modify1"
        Grid1.Focus()
        mGridActive1 = True

    End Sub

    Private Sub EliminaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminaToolStripMenuItem.Click

        ' Same arming with "Delete1"; the deletion still asks for confirmation when it runs.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "Delete1"
        Grid1.Focus()
        mGridActive1 = True

    End Sub

    Private Sub ListaDeEstruturasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mPrnt As New PCFPRO_Fabrico_Print
        mPrnt.ShowDialog()
    End Sub

    Private Sub CriaUmaTransformaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriaUmaTransformaçãoToolStripMenuItem.Click
        ' Arms Grid1 with "CriaTransformação1", which opens the transformation dialog for the
        ' picked structure and reloads Grid2.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "CriaTransformação1"
        Grid1.Focus()
        mGridActive1 = True
    End Sub

    Private Sub AdicionaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdicionaToolStripMenuItem1.Click
        Dim mAddT As New PCFPRO_Fabrico_Trans_New
        mAddT.ShowDialog()
        Show_Grid2()
    End Sub

    Private Sub VisualizaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualizaToolStripMenuItem1.Click
        ' Arms Grid2 with "View2". Because mSubFunction2 is shared, this also replaces the action
        ' Grid1 would run if Grid1 is still armed.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "View2"
        Grid2.Focus()
        mGridActive2 = True
    End Sub


    ''' <summary>
    ''' Builds PCFTRI line records from the component slots of each PCFTRS structure not yet
    ''' flagged, gives each such structure a new TRX identifier and reports how many were converted.
    ''' </summary>
    Public Function xInitTRI()
        Dim x = 0
        ' PCFTRS and PCFTRI are opened exclusive and PCFPRO shared. The work-area numbers returned
        ' by XUSE are kept so sx_Select can switch between the three tables.
        Dim Fich1 = XUSE(Dranovik1.fPCFTRS, "EXCLUSIVE")
        Dim Fich2 = XUSE(Dranovik1.fPCFTRI, "EXCLUSIVE")
        Call sx_SetOrder(sx_TagArea("PCFTRI1"))
        ' PCFTRI1 is rebuilt before any lines are appended.
        Call sx_Reindex()
        Dim Fich3 = XUSE(Dranovik1.fPCFPRO, "SHARE")
        Call sx_SetOrder(sx_TagArea("PCFPRO1"))
        Call sx_Select(CShort(Fich1))
        sx_GoTop()
        Do While sx_Eof() = 0
            ' Records already flagged "X" are skipped, so a later run converts only structures
            ' without the flag.
            If sx_GetString("T_FLAG") <> "X" Then
                ' x counts the structures converted in this call and starts from 1 on every call.
                x = x + 1
                Dim Ident = sx_GetString("T_IDENT")
                ' Five-digit counter from x: with x = 7, 100000 + 7 = 100007, and Mid from the
                ' second character for five characters gives "00007", so the identifier becomes
                ' "TRX00007". This holds for x up to 99999.
                Dim Ident10 = Mid(CStr(100000 + x), 2, 5)
                Dim Ident1 = "TRX" + Ident10
                ' T_IDENT is overwritten, and the new identifier also keys every PCFTRI line
                ' appended for this structure.
                Call sx_PutString("T_IDENT", Ident1)
                Ident = Ident1
                Dim tx1, tx3, tx5
                ' Up to 19 component slots per structure are read in order. The Select Case maps i
                ' to the fields numbered 01 to 19.
                For i As Integer = 1 To 19
                    Select Case i
                        Case 1
                            tx1 = sx_GetString("T_TYPE01")
                            tx3 = sx_GetString("T_PROD01")
                            tx5 = sx_GetDouble("T_QUAN01")
                        Case 2
                            tx1 = sx_GetString("T_TYPE02")
                            tx3 = sx_GetString("T_PROD02")
                            tx5 = sx_GetDouble("T_QUAN02")
                        Case 3
                            tx1 = sx_GetString("T_TYPE03")
                            tx3 = sx_GetString("T_PROD03")
                            tx5 = sx_GetDouble("T_QUAN03")
                        Case 4
                            tx1 = sx_GetString("T_TYPE04")
                            tx3 = sx_GetString("T_PROD04")
                            tx5 = sx_GetDouble("T_QUAN04")
                        Case 5
                            tx1 = sx_GetString("T_TYPE05")
                            tx3 = sx_GetString("T_PROD05")
                            tx5 = sx_GetDouble("T_QUAN05")
                        Case 6
                            tx1 = sx_GetString("T_TYPE06")
                            tx3 = sx_GetString("T_PROD06")
                            tx5 = sx_GetDouble("T_QUAN06")
                        Case 7
                            tx1 = sx_GetString("T_TYPE07")
                            tx3 = sx_GetString("T_PROD07")
                            tx5 = sx_GetDouble("T_QUAN07")
                        Case 8
                            tx1 = sx_GetString("T_TYPE08")
                            tx3 = sx_GetString("T_PROD08")
                            tx5 = sx_GetDouble("T_QUAN08")
                        Case 9
                            tx1 = sx_GetString("T_TYPE09")
                            tx3 = sx_GetString("T_PROD09")
                            tx5 = sx_GetDouble("T_QUAN09")
                        Case 10
                            tx1 = sx_GetString("T_TYPE10")
                            tx3 = sx_GetString("T_PROD10")
                            tx5 = sx_GetDouble("T_QUAN10")
                        Case 11
                            tx1 = sx_GetString("T_TYPE11")
                            tx3 = sx_GetString("T_PROD11")
                            tx5 = sx_GetDouble("T_QUAN11")
                        Case 12
                            tx1 = sx_GetString("T_TYPE12")
                            tx3 = sx_GetString("T_PROD12")
                            tx5 = sx_GetDouble("T_QUAN12")
                        Case 13
                            tx1 = sx_GetString("T_TYPE13")
                            tx3 = sx_GetString("T_PROD13")
                            tx5 = sx_GetDouble("T_QUAN13")
                        Case 14
                            tx1 = sx_GetString("T_TYPE14")
                            tx3 = sx_GetString("T_PROD14")
                            tx5 = sx_GetDouble("T_QUAN14")
                        Case 15
                            tx1 = sx_GetString("T_TYPE15")
                            tx3 = sx_GetString("T_PROD15")
                            tx5 = sx_GetDouble("T_QUAN15")
                        Case 16
                            tx1 = sx_GetString("T_TYPE16")
                            tx3 = sx_GetString("T_PROD16")
                            tx5 = sx_GetDouble("T_QUAN16")
                        Case 17
                            tx1 = sx_GetString("T_TYPE17")
                            tx3 = sx_GetString("T_PROD17")
                            tx5 = sx_GetDouble("T_QUAN17")
                        Case 18
                            tx1 = sx_GetString("T_TYPE18")
                            tx3 = sx_GetString("T_PROD18")
                            tx5 = sx_GetDouble("T_QUAN18")
                        Case 19
                            tx1 = sx_GetString("T_TYPE19")
                            tx3 = sx_GetString("T_PROD19")
                            tx5 = sx_GetDouble("T_QUAN19")
                    End Select
                    ' Only a slot with a product code produces a PCFTRI line.
                    If Len(Trim(tx3)) > 0 Then
                        Dim tx2
                        ' Looks up the product in PCFPRO by code. If it is not found, the name
                        ' becomes "?" and the unit value 0.
                        Call sx_Select(CShort(Fich3))
                        Call sx_Seek(CStr(tx3))
                        If sx_Eof() = 0 Then
                            tx2 = sx_GetString("P_NAME")
                            Dranovik1.mUnit = sx_GetDouble("P_EPMC")
                        Else
                            tx2 = "?"
                            Dranovik1.mUnit = 0
                        End If

                        ' Appends one PCFTRI line with the type, new identifier, product code and
                        ' name, quantity and the unit value left in Dranovik1.mUnit, then returns
                        ' to PCFTRS.
                        Call sx_Select(CShort(Fich2))
                        Call sx_AppendBlank()
                        Call sx_PutString("I_TYPE", CStr(tx1))
                        Call sx_PutString("I_IDENT", CStr(Ident))
                        Call sx_PutString("I_PRODUCT", CStr(tx3))
                        Call sx_PutString("I_PROD_NM", CStr(tx2))
                        Call sx_PutDouble("I_QUANT", CDbl(tx5))
                        Call sx_PutDouble("I_UNIT", Dranovik1.mUnit)
                        Call sx_Commit()
                        Call sx_Select(CShort(Fich1))
                    Else
                        ' A blank product ends the slot scan: i is set to 19, Next takes it to 20,
                        ' the loop stops, and later slots are never read.
                        i = 19
                    End If
                Next
                Call sx_Select(CShort(Fich1))
                ' Flags the structure as converted.
                Call sx_PutString("T_FLAG", "X")
            End If
            Call sx_Select(CShort(Fich1))
            ' Each skip runs on PCFTRS, whatever area the slot loop last selected.
            Call sx_Skip(1)
        Loop
        Call sx_Select(CShort(Fich1))
        ' PCFTRS1 is rebuilt after the loop because T_IDENT values changed during it.
        Call sx_SetOrder(sx_TagArea("PCFTRS1"))
        Call sx_Reindex()
        Call sx_CloseAll()
        MsgBox("Carregou o PCFTRI com " & CStr(x) & " entradas do PCFTRS", MsgBoxStyle.Information)
    End Function

    Private Sub ZAPToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZAPToolStripMenuItem1.Click
        ' Test-only action: after confirmation it empties PCFTRS and PCFTRI completely with
        ' exclusive access, then reloads Grid1.
        If MsgBox("Só para teste - que mesmo usar?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Call XUSE(Dranovik1.fPCFTRS, "EXCLUSIVE")
            sx_Zap()
            Call sx_Close()
            Call XUSE(Dranovik1.fPCFTRI, "EXCLUSIVE")
            sx_Zap()
            Call sx_Close()
            Show_Grid1()
        End If
    End Sub

    Private Sub btnCria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCria.Click
        ' Arms Grid1 with "CriaTransformação1", the same as the matching menu item.
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "CriaTransformação1"
        Grid1.Focus()
        mGridActive1 = True
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' Arms Grid2 with "View2", the same as its menu item.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "View2"
        Grid2.Focus()
        mGridActive2 = True
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem.Click
        ' Sets Dranovik1.mTransformId to eight spaces before the print dialog opens.
        Dranovik1.mTransformId = Space(8)
        Dim mTPrint As New PCFPRO_Fabrico_Print
        mTPrint.ShowDialog()
    End Sub

    Private Sub ImprimeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimeToolStripMenuItem1.Click
        Dranovik1.mTransformId = Space(8)
        Dim mPrint As New PCFPRO_Fabrico_Trans_Print
        mPrint.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Same as the structure add menu item: opens the dialog, then reloads Grid1.
        Dim mAddS As New PCFPRO_Fabrico_New
        mAddS.ShowDialog()
        Show_Grid1()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Arms Grid2 with "Delete2"; the deletion asks for confirmation when it runs.
        Grid2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid2.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid2.Styles.Focus.BackColor = Color.DarkSeaGreen
        Dranovik1.mSubFunction2 = "Delete2"
        Grid2.Focus()
        mGridActive2 = True
    End Sub

    Private Sub ZAPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZAPToolStripMenuItem.Click
        ' Test-only action: after confirmation it empties PCFTRA with exclusive access, then
        ' reloads Grid2.
        If MsgBox("Só para teste - que mesmo usar?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Call XUSE(Dranovik1.fPCFTRA, "EXCLUSIVE")
            sx_Zap()
            Call sx_Close()
            Show_Grid2()
        End If
    End Sub

End Class
