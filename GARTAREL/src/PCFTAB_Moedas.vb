' Maintains the currency and exchange-rate table: the form lists the records of the Apollo table
' Dranovik1.fPCFCMB in Grid1 and lets the user add, modify, delete or print them. Each data step
' opens the table through DranovikX.xUse, works on it and closes it again, so no table stays open
' between events. Modify and Delete take two steps: the menu item or key sets Dranovik1.mFunction
' and mGridActive, and the next grid click or Enter runs xDecideWhatToDo, which stores the chosen
' row's record number in mTblRec. Saving goes through xEditUpdate, which picks add or modify from
' mFunction and then reloads the grid.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.IO
Imports Apollo

'TABELA DE MOEDAS E CAMBIOS
Public Class PCFTAB_Moedas
    Inherits System.Windows.Forms.Form
    Dim Tbl As New DataTable("Table")
    ''' <summary>
    ''' Record number of the row picked in xDecideWhatToDo; xEditUpdate uses it to return to that
    ''' record and to tell the record's own code apart from a duplicate.
    ''' </summary>
    Dim mTblRec As Double

    ''' <summary>
    ''' Fills the grid before showing it, and starts with the edit box hidden and the grid at full
    ''' height.
    ''' </summary>
    Private Sub PCFTAB_Moedas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call xSetTooltips()
        Call Get_Table_Items()
        Me.ContextMenu = TabContext
        Grid1.Focus()
        GroupBox1.Visible = False
        ' 488 is the grid height with GroupBox1 hidden; the add and modify paths shrink it to 336
        ' to make room for the edit fields.
        Grid1.Height = 488
    End Sub

    ''' <summary>
    ''' Reloads the whole grid from the table in currency-code order; the save, delete and cancel
    ''' paths all call it to refresh the list.
    ''' </summary>
    Private Sub Get_Table_Items()

        Dim _ItemToList As String

        ' Keeping only the first row drops the rows of the last load, so repeated calls do not
        ' append duplicates.
        Grid1.Rows.Count = 1


        'Propriedades do flexgrid                                
        Grid1.AllowEditing = False                                 'nao permite que se edite o grid
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.ShowCursor = False

        ' Regional detection is off so the rate box takes its separators from Dranovik1; five
        ' decimals match the five optional decimals shown in the grid.
        sCambio.NumberDetectRegionalOptions = False
        sCambio.NumberDigitGroupingSymbol = "~"
        sCambio.NumberDecimalSymbol = Dranovik1.mDecSym
        sCambio.NumberDigitGroupingSymbol = Dranovik1.mDecSep
        sCambio.NumberOfDecimalDigits = 5


        ' Opened exclusively because the next step builds an index tag on the table.
        DranovikX.xUse(Dranovik1.fPCFCMB, "EXCLUSIVE")

        ' Builds the PCFCMB1 tag on C_MOEDA and makes it the active order, so rows arrive sorted
        ' by code and the seeks in xEditUpdate can use the same tag.
        Call ApolloAPI.sx_IndexTag(Dranovik1.fPCFCMB, "PCFCMB1", "C_MOEDA", 0, 0, "")
        Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFCMB1"))
        Call ApolloAPI.sx_GoTop()
        While ApolloAPI.sx_Eof = 0
            ' Each row is a tab-separated string; the leading tab leaves the first column empty,
            ' and the record number goes last so xDecideWhatToDo can read it from the grid's last
            ' column.
            _ItemToList = Chr(9)
            _ItemToList = _ItemToList & ApolloAPI.sx_GetString("C_MOEDA") & Chr(9)
            _ItemToList = _ItemToList & ApolloAPI.sx_GetString("C_PAIS") & Chr(9)
            ' The rate is shown with grouping and up to five decimals; for example, 1234.5 is
            ' displayed as 1,234.5.
            _ItemToList = _ItemToList & Format(ApolloAPI.sx_GetDouble("C_CAMBIO"), "###,###.#####") & Chr(9)
            _ItemToList = _ItemToList & Dranovik4.xx_GetDateString("C_DATA") & Chr(9)
            _ItemToList = _ItemToList & ApolloAPI.sx_RecNo & Chr(9)

            Grid1.AddItem(_ItemToList)
            Call ApolloAPI.sx_Skip(1)
        End While

        ' Closing here releases the exclusive hold, so later steps can reopen the table in RW or
        ' EXCLUSIVE mode.
        Call ApolloAPI.sx_Close()

        Grid1.Refresh()

        ' Clearing mFunction here, as the add paths also do, makes xEditUpdate treat the next save
        ' as an add.
        Dranovik1.mFunction = ""

        Me.Focus()
        Grid1.Focus()
    End Sub

    ''' <summary>
    ''' Attaches help texts to the grid, the code and name boxes and the return button.
    ''' </summary>
    Public Function xSetTooltips()
        Dim _msg1 As String
        Dim _msg2 As String
        Dim _msg3 As String
        Dim _msg4 As String

        _msg1 = "O código da Moeda (max. 3 caracteres)"
        _msg2 = "O nome da Moeda ou País"
        _msg3 = "Sai deste ecrã"

        ToolTip1.SetToolTip(Grid1, _msg4)
        ToolTip1.SetToolTip(sMoeda, _msg1)
        ToolTip1.SetToolTip(sPais, _msg2)
        ToolTip1.SetToolTip(btnReturn, _msg3)


    End Function

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes the screen.
        Me.Dispose()
    End Sub

    Private Sub miAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miAdd.Click

        ' An empty mFunction sends the next save in xEditUpdate down the add branch.
        Dranovik1.mFunction = ""
        GroupBox1.Visible = True
        Grid1.Height = 336
        ' The boxes start as blanks; xEditUpdate trims them, so a code or name left blank is
        ' rejected as empty.
        sMoeda.Text = Space(3)
        sPais.Text = Space(30)
        sCambio.Text = 0
        sData.Text = DateAndTime.Today
        sMoeda.Focus()
    End Sub

    ''' <summary>
    ''' Only arms the grid: highlights the focus row and sets Modify; the record is loaded on the
    ''' next click or Enter.
    ''' </summary>
    Private Sub miMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miMod.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Modify"


    End Sub

    ''' <summary>
    ''' Same arming as miMod_Click, but the next click or Enter deletes the chosen row after
    ''' confirmation.
    ''' </summary>
    Private Sub miDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miDel.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()
        Dranovik1.mGridActive = True
        Dranovik1.mFunction = "Delete"
    End Sub

    Private Sub miPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miPrint.Click
        ' The report file sits in the folder held by Dranovik1.mPath8; CRPrint is opened only when
        ' that file exists.
        Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFMOE.rpt"
        If File.Exists(Dranovik1.mReport) = True Then
            Dranovik1.mFilter = ""
            Dranovik1.mSubRep = ""
            ' CRPrint reads these shared fields, so they must be set before ShowDialog, which
            ' blocks until the report window closes.
            Dranovik1.mChangeSeq = True
            Dranovik1.mRepName = "Tabela de Moedas"
            Dim frmReportProc As New CRPrint
            frmReportProc.ShowDialog()
            frmReportProc.Dispose()
        Else
            MsgBox("Falta definir este mapa " & Dranovik1.mReport, vbExclamation)
        End If
    End Sub


    Private Sub Grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.Click
        Call xDecideWhatToDo()

    End Sub

    ''' <summary>
    ''' Runs the armed action on the current row; without mGridActive set, clicks and Enter do
    ''' nothing.
    ''' </summary>
    Public Function xDecideWhatToDo()
        If Dranovik1.mGridActive = True Then
            ' Clicks on the header row are ignored, so no record number is read from it.
            If Grid1.Row < Grid1.Rows.Fixed Then Exit Function
            ' The last column holds the record number written by Get_Table_Items.
            mTblRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If Dranovik1.mFunction = "Modify" Then 'modificação do registo

                GroupBox1.Visible = True
                Grid1.Height = 336

                ' The record is read and the table closed again before editing, so nothing stays
                ' open while the user types; xEditUpdate reopens it.
                DranovikX.xUse(Dranovik1.fPCFCMB, "RW")
                ApolloAPI.sx_Go(CInt(mTblRec))

                sMoeda.Text = ApolloAPI.sx_GetString("C_MOEDA")
                sPais.Text = ApolloAPI.sx_GetString("C_PAIS")
                sCambio.Text = ApolloAPI.sx_GetString("C_CAMBIO")
                sData.Text = ApolloAPI.sx_GetString("C_DATA")

                ApolloAPI.sx_Close()

                sMoeda.Focus()

            End If
            If Dranovik1.mFunction = "Delete" Then                   'Remoção do registo
                If MsgBox("Tem a certeza?", vbYesNo, "Elimina") = vbYes Then
                    DranovikX.xUse(Dranovik1.fPCFCMB, "RW")
                    ApolloAPI.sx_Go(CInt(mTblRec))
                    ' After the delete, the reload refreshes the list and clears mFunction, so the
                    ' grid must be armed again for the next action.
                    ApolloAPI.sx_Delete()

                    ApolloAPI.sx_Close()
                    Call Get_Table_Items()
                End If
            End If

        End If

    End Function


    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress

        ' Keys.Escape and Keys.Enter equal the character codes 27 and 13, so they can be compared
        ' with the typed character.
        Dim KeyAscii As Short = Asc(e.KeyChar)


        ' Escape only disarms the grid; mFunction is left as it was, and clicks do nothing until M
        ' or E arms the grid again.
        If KeyAscii = Keys.Escape Then         'escape
            Dranovik1.mGridActive = False
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Exit Sub
        End If

        If e.KeyChar = "/" Then            'menu de contexto
            TabContext.Show(Me, New Point(450, 200))
            Exit Sub
        End If

        ' Enter acts only on an armed grid; the letter shortcuts are checked only when the key is
        ' not Enter.
        If KeyAscii = Keys.Enter Then         'ENTER
            If Dranovik1.mGridActive = True Then
                Call xDecideWhatToDo()
            End If
        Else
            ' Keyboard form of miAdd_Click: clears mFunction and opens empty edit fields.
            If e.KeyChar = "A" Or e.KeyChar = "a" Then          'Adicionar nova entrada
                Dranovik1.mFunction = ""
                GroupBox1.Visible = True
                Grid1.Height = 336
                sMoeda.Text = Space(4)
                sPais.Text = Space(30)
                sCambio.Text = 0
                sData.Text = DateAndTime.Today
                sMoeda.Focus()
                Exit Sub
            End If

            If e.KeyChar = "M" Or e.KeyChar = "m" Then      'Modificar entrada
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                Dranovik1.mGridActive = True
                Dranovik1.mFunction = "Modify"

                Exit Sub
            End If

            If e.KeyChar = "E" Or e.KeyChar = "e" Then      'eliminar entrada
                Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
                Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
                Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
                Grid1.Refresh()
                Grid1.Focus()
                Dranovik1.mGridActive = True
                Dranovik1.mFunction = "Delete"
                Exit Sub
            End If

            If e.KeyChar = "I" Or e.KeyChar = "i" Then      'imprimir grid

                Dranovik1.mReport = Dranovik1.mPath8 & "CR_PCFMOE.rpt"
                If File.Exists(Dranovik1.mReport) = True Then
                    Dranovik1.mFilter = ""
                    Dranovik1.mSubRep = ""
                    Dranovik1.mChangeSeq = True
                    Dranovik1.mRepName = "Tabela de Moedas"
                    Dim frmReportProc As New CRPrint
                    frmReportProc.ShowDialog()
                    frmReportProc.Dispose()
                Else
                    MsgBox("Falta definir este mapa " & Dranovik1.mReport, vbExclamation)
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' Saves the edit fields, modifying the record at mTblRec when mFunction is Modify and
    ''' appending a new one otherwise; on success it hides the editor and reloads the grid.
    ''' </summary>
    Public Function xEditUpdate()

        ' Only the code and name are checked here.
        If Trim(sMoeda.Text) = "" Or Trim(sPais.Text) = "" Then
            MsgBox("Código e nome têm de ser entrados", vbExclamation)
            sMoeda.Focus()
        ElseIf Dranovik1.mFunction = "Modify" Then
            ' An empty or non-numeric rate makes CDbl raise an error here, before the table is opened.
            Dim _Cambio As Double = CDbl(sCambio.Text)
            DranovikX.xUse(Dranovik1.fPCFCMB, "EXCLUSIVE")

            Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFCMB1"))
            Call ApolloAPI.sx_Seek(sMoeda.Text)
            ' A match counts as a duplicate only if it is another record; for example, saving
            ' record 7 with code EUR passes when the seek finds record 7, but fails if record 3
            ' already holds EUR.
            If Not ApolloAPI.sx_Eof() AndAlso Trim(ApolloAPI.sx_GetString("C_MOEDA")) = Trim(sMoeda.Text) AndAlso ApolloAPI.sx_RecNo() <> mTblRec Then
                Call ApolloAPI.sx_Close()
                MsgBox("Essa entrada já existe", vbExclamation)
                Exit Function
            End If
            ' The seek moved the table's position, so the chosen record must be selected again
            ' before writing.
            Call ApolloAPI.sx_Go(CInt(mTblRec))

            Call ApolloAPI.sx_PutString("C_MOEDA", sMoeda.Text)
            Call ApolloAPI.sx_PutString("C_PAIS", sPais.Text)
            Call ApolloAPI.sx_PutDouble("C_CAMBIO", _Cambio)
            Call ApolloAPI.sx_PutDateString("C_DATA", sData.Text)

            Call ApolloAPI.sx_Commit()

            Call ApolloAPI.sx_Close()

            GroupBox1.Visible = False
            Grid1.Height = 488

            Call Get_Table_Items()
            Grid1.Focus()
        Else

            Dim _Cambio As Double = CDbl(sCambio.Text)
            DranovikX.xUse(Dranovik1.fPCFCMB, "EXCLUSIVE")

            Call ApolloAPI.sx_SetOrder(ApolloAPI.sx_TagArea("PCFCMB1"))
            Call ApolloAPI.sx_Seek(sMoeda.Text)


            ' When adding, any existing record with the same trimmed code blocks the save; the
            ' table is closed first and the editor stays open so the code can be changed.
            If Not ApolloAPI.sx_Eof AndAlso Trim(ApolloAPI.sx_GetString("C_MOEDA")) = Trim(sMoeda.Text) Then
                Call ApolloAPI.sx_Close()
                MsgBox("Essa entrada já existe", vbExclamation)
            Else
                ' A blank record is appended first and then filled field by field before the
                ' commit.
                Call ApolloAPI.sx_AppendBlank()

                Call ApolloAPI.sx_PutString("C_MOEDA", sMoeda.Text)
                Call ApolloAPI.sx_PutString("C_PAIS", sPais.Text)
                Call ApolloAPI.sx_PutDouble("C_CAMBIO", _Cambio)
                Call ApolloAPI.sx_PutDateString("C_DATA", sData.Text)

                Call ApolloAPI.sx_Commit()

                Call ApolloAPI.sx_Close()

                GroupBox1.Visible = False
                Grid1.Height = 488

                Call Get_Table_Items()
                Grid1.Focus()
            End If

        End If

    End Function

    ''' <summary>
    ''' Escape in the code box cancels editing: the editor is hidden, and the reload discards
    ''' unsaved input and clears mFunction.
    ''' </summary>
    Private Sub sMoeda_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sMoeda.KeyDownEvent
        If e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 488
            Call Get_Table_Items()
            Grid1.Focus()
        End If

    End Sub

    Private Sub sData_KeyDownEvent(ByVal sender As Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyDownEvent) Handles sData.KeyDownEvent

        ' The date is the last field, so Tab or Enter on it saves the entry, while Escape cancels
        ' as in the code box.
        If e.keyCode = Keys.Tab Or e.keyCode = Keys.Enter Then
            Call xEditUpdate()
        ElseIf e.keyCode = Keys.Escape Then
            GroupBox1.Visible = False
            Grid1.Height = 488
            Call Get_Table_Items()
            Grid1.Focus()
        End If

    End Sub
End Class
