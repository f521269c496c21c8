' Shows the activity/composed-product structure records of fPCFEDP in Grid4, one screenful at a
' time, and runs actions on the record the user picks. Show_Data reads the page that starts at
' record mPointerA0 and stops after mxNumRows records, or at end of file. Grid4_SizeChanged works
' out mxNumRows, and the paging, scroll-bar and find handlers move mPointerA0. A menu or button
' choice stores an action name in mSubFunction2 and arms the grid through mGridActive. Enter or a
' double-click then runs xDecideWhatToDo on the row's record number, which Show_Data places in the
' last grid column.
Imports System.IO
Imports C1.C1Excel
Imports Apollo.ApolloAPI
Public Class PCFR90_Lista_Actividades
    Dim str As String
    ''' <summary>
    ''' Set by VScroll1_Scroll. Show_Data reads it only in the branch where the structure table has
    ''' no records.
    ''' </summary>
    Dim mAfterScroll As Boolean = False
    ''' <summary>
    ''' CodeBase handles and return code, used only by VScroll1_Scroll, which opens and releases
    ''' them within one event.
    ''' </summary>
    Dim cb As Long
    Dim db As Long
    Dim rc As Integer
    ''' <summary>
    ''' Structure code (E_ESTRUCT) of the record being acted on. xPosition, the delete and copy
    ''' actions, and the recalculation loop fill it; xImprimeFicha reads it to build its report
    ''' filter.
    ''' </summary>
    Dim mTransformId As String
    ''' <summary>
    ''' Record number of the first record on the current page. The value 0 makes Show_Data start
    ''' from the top of the PCFEDP1 order.
    ''' </summary>
    Dim mPointerA0 As Double
    ''' <summary>
    ''' Number of records Show_Data reads per page, and the number Page_Up and Page_Down skip.
    ''' </summary>
    Dim mxNumRows As Integer
    ''' <summary>
    ''' Type filter applied by Show_Data: "T" lists every record, "S" only records whose E_TIPO is a
    ''' single blank, and "X" only records whose E_TIPO is "X". xbTipos_Click cycles through the
    ''' three values.
    ''' </summary>
    Dim mFiltroActividades As String = "T"
    ''' <summary>
    ''' Makes the grid read-only with whole-row selection, fills the status bar, and loads the first
    ''' page of all records. mPointerA0 and the filter are reset so each opening starts at the top.
    ''' </summary>
    Private Sub PCFR90_Lista_Actividades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Grid setup
        Grid4.Rows.Count = 1
        Grid4.Rows.MinSize = 21
        Grid4.AllowEditing = False
        Grid4.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid4.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid4.ScrollBars = ScrollBars.Horizontal
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid4.ShowCursor = False

        StatusBar1.Panels.Item("Version").Text = mVersion
        StatusBar1.Panels.Item("Licence").Text = "Licenciado a: " & Trim(mCompany)
        StatusBar1.Panels.Item("Copyright").Text = mCopyright

        mPointerA0 = 0

        Grid4.ExtendLastCol = True

        Me.StartPosition = FormStartPosition.CenterScreen

        Me.Refresh()

        mFiltroActividades = "T"
        Show_Data()

        Grid4.Focus()
    End Sub 

    ''' <summary>
    ''' Recomputes how many rows fit and redraws the page. Example: height 420 with 21-pixel rows
    ''' gives CInt(420 / 21.2) - 1 = CInt(19.81) - 1 = 19 rows, and 420 - 19 * 21.2 = 17.2 is left
    ''' for the header row.
    ''' </summary>
    Private Sub Grid4_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid4.SizeChanged

        If Grid4.Rows.Count > 1 Then
            mxNumRows = CInt(Grid4.Height / (Grid4.Rows(1).HeightDisplay + 0.2)) - 1

            Dim Proximo As Double
            Proximo = Grid4.Height - ((mxNumRows) * (Grid4.Rows(1).HeightDisplay + 0.2))
            Proximo = Math.Round(Proximo, 2)
            Grid4.Rows(0).HeightDisplay = Proximo
        Else
            ' With no data rows there is no row height to measure, so 20.2 per row is assumed.
            ' Example: height 420 gives CInt(20.79) - 1 = 20.
            mxNumRows = CInt(Grid4.Height / 20.2) - 1
        End If

        ' The page length may have changed, so the page is read again from the same mPointerA0.
        Show_Data()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------
    '   Show_Data : Mostra os dados na tela
    '-----------------------------------------------------------------------------------------------------------------------------------  
    Private Function Show_Data()
        Dim mAbreEstrutura As Object, mAbreProduto As Object

        Dim mHelper1 As String, mHelper2 As Object, mHelper3 As Object
        Dim mSelecionado As Object

        Dim mNumLin As Integer

        ' Show_Data opens the structure table and the product table in shared mode, each in its
        ' own work area, and switches between them with sx_Select for every row. It closes both at
        ' the end, so each call starts from fresh opens and needs no table left open by the
        ' caller.
        mAbreEstrutura = XUSE(fPCFEDP, "SHARE")                                                             'Recorrer
        sx_SetOrder(sx_TagArea("PCFEDP1"))                                                                  'às estruturas

        mAbreProduto = XUSE(fPCFPRO, "SHARE")                                                               'Recorrer
        sx_SetOrder(sx_TagArea("PCFPRO1"))                                                                  'ao produto composto


        sx_Select(mAbreEstrutura)                                                                           'Conta Fichas
        TotRec = sx_RecCount()
        ' -------------------------------------------------------------------------------------------------------------
        'Lê Fichas de Estrutura
        ' -------------------------------------------------------------------------------------------------------------
        Grid4.Rows.Count = 1
        ' When records exist, the page starts at the top if mPointerA0 is 0, otherwise at record
        ' mPointerA0.
        If TotRec > 0 Then
            If mPointerA0 = 0 Then
                sx_GoTop()
                VScroll1.Value = VScroll1.Minimum
            Else
                sx_Go(mPointerA0)
            End If
        Else
            ' Only reached when the record count is zero; it then takes the current record number
            ' as mPointerA0 and clears the scroll flag.
            If mAfterScroll = True Then                                                                     'Pag Down / Up
                If sx_Eof() <> 0 Then
                    mPointerA0 = 0
                End If
                mPointerA0 = sx_RecNo()
                mAfterScroll = False
            End If
            sx_Go(mPointerA0)
        End If


        ' mNumLin counts every record read, including those the filter drops. A filtered page can
        ' therefore show fewer than mxNumRows rows, while Page_Down still advances by exactly
        ' mxNumRows records.
        mNumLin = 1
        mPointerA0 = sx_RecNo()
        Do While (sx_Eof() = 0 And mNumLin <= mxNumRows)
            ' If mFiltroActividades held any value other than T, S or X, mSelecionado would keep
            ' its value from the previous record.
            If mFiltroActividades = "T" Then                                                               'Todas
                mSelecionado = True
            ElseIf mFiltroActividades = "S" Then
                If sx_GetString("E_TIPO") = Space(1) Then                                                   'Sistema
                    mSelecionado = True
                Else
                    mSelecionado = False
                End If
            ElseIf mFiltroActividades = "X" Then
                If sx_GetString("E_TIPO") = "X" Then                                                        'Exclusivo
                    mSelecionado = True
                Else
                    mSelecionado = False
                End If
            End If
            If mSelecionado = True Then
                ' Builds one tab-separated row for AddItem. The leading tab leaves the first
                ' column empty. The columns that follow are type, code, date, product name, group,
                ' sale price, cost, note and record number.
                mHelper1 = Chr(9)
                mHelper2 = sx_GetString("E_ESTRUCT")

                ' The product name is looked up by the trimmed structure code in PCFPRO1 order. It
                ' stays empty when no product matches.
                sx_Select(mAbreProduto)
                sx_Seek(Trim(mHelper2))
                mHelper3 = IIf(sx_Eof() = 0, sx_GetString("P_NAME"), "")

                ' Switches back to the structure work area before reading more fields, so the
                ' following sx_GetString calls read the structure record and not the product.
                sx_Select(mAbreEstrutura)
                mHelper1 = mHelper1 & sx_GetString("E_TIPO") & Chr(9)
                mHelper1 = mHelper1 & (mHelper2 & Chr(9))
                mHelper1 = mHelper1 & (xx_GetDateString("E_DATE") & Chr(9))
                mHelper1 = mHelper1 & (mHelper3 & Chr(9))
                mHelper1 = mHelper1 & sx_GetString("E_GRUPO") & Chr(9)

                ' mDec selects two or five decimals. Example: 1234.5 shows as 1,234.50 or
                ' 1,234.50000 under a culture whose group separator is a comma and decimal
                ' separator is a point.
                If mDec = 2 Then
                    mHelper1 = mHelper1 & Format(sx_GetDouble("E_TABELA"), "###,##0.00") & Chr(9)
                    mHelper1 = mHelper1 & Format(sx_GetDouble("E_CUSTO"), "###,##0.00") & Chr(9)
                Else
                    mHelper1 = mHelper1 & Format(sx_GetDouble("E_TABELA"), "###,##0.00000") & Chr(9)
                    mHelper1 = mHelper1 & Format(sx_GetDouble("E_CUSTO"), "###,##0.00000") & Chr(9)
                End If

                mHelper1 = mHelper1 & sx_GetString("E_COMM1") & Chr(9)
                ' The record number must stay the last column, because xDecideWhatToDo reads it
                ' with Cols.Count - 1 to reposition on the record.
                mHelper1 = mHelper1 & sx_RecNo()

                Grid4.AddItem(mHelper1)
            End If
            sx_Skip(1)
            mNumLin = mNumLin + 1
        Loop
        ' Closes both work areas opened above, so the next caller reopens whatever it needs.
        sx_CloseAll()

        Grid4.Focus()
    End Function

    ''' <summary>
    ''' Runs the armed action only; xDecideWhatToDo does nothing unless a menu or button has set
    ''' mGridActive.
    ''' </summary>
    Private Sub Grid4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid4.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Runs while the thumb is dragged. Through CodeBase it only moves mPointerA0 and shows the
    ''' landing record's code, date and note as a tooltip. The grid is redrawn later, in
    ''' VScroll1_MouseUp.
    ''' </summary>
    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Dim PointerA0 As Double
        Dim mEstrutura As Object, mData As Object, mObs As Object
        Dim mHelper As Object

        ' Example: NewValue 45 gives Round(0.4945, 2) = 0.49, which is passed to d4positionSet.
        ' The record it lands on becomes the new page top.
        PointerA0 = Round(e.NewValue / 91, 2)

        cb = code4init()
        db = d4open(cb, fPCFEDP)
        Tag = d4tag(db, "PCFEDP1")
        d4tagSelect(db, Tag)

        rc = d4positionSet(db, PointerA0)
        mPointerA0 = d4recNo(db)

        mEstrutura = f4str(d4field(db, "E_ESTRUCT"))
        mData = f4str(d4field(db, "E_DATE"))
        mObs = f4str(d4field(db, "E_COMM1"))

        ' Converts the stored date into DD/MM/CCYY text for the tooltip.
        date4format(mData, mHelper, "DD/MM/CCYY")
        'Controlo do ToolTip
        ToolTip1.SetToolTip(VScroll1, mEstrutura & vbNewLine & mHelper & vbNewLine & mObs)

        ' Releases the CodeBase session opened above, so each scroll event opens and closes its
        ' own.
        rc = code4initUndo(cb)

        ' Marks that a scroll has happened. Show_Data consults this only in its no-records branch.
        mAfterScroll = True
    End Sub

    ''' <summary>
    ''' Redraws from the mPointerA0 chosen during the drag once the mouse is released.
    ''' </summary>
    Private Sub VScroll1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles VScroll1.MouseUp
        Show_Data()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------
    '   xDecideWhatToDo : Decide o que fazer com o registo
    '-----------------------------------------------------------------------------------------------------------------------------------  
    Private Function xDecideWhatToDo()
        ' Acts only while armed by a menu or button choice; Escape and a right mouse click disarm
        ' it.
        If mGridActive = True Then
            ' A fixed header row holds no record number, so selecting it does nothing.
            If Grid4.Row < Grid4.Rows.Fixed Then Exit Function
            ' mPointerA1 gets the structure record number taken from the row's last column, as
            ' written by Show_Data.
            mPointerA1 = Grid4.GetData(Grid4.Row, Grid4.Cols.Count - 1)

            Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid4.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Grid4.ShowCursor = False
            ' Set by the branches that change data, so only those redraw the page at the end.
            Dim mRepaint As Object = False

            ' View and Modify both load mTransformId through xPosition, set mFunction to the mode,
            ' and open the same modal form. Only Modify redraws afterwards.
            If mSubFunction2 = "View" Then
                xPosition()
                mFunction = "View"
                Dim PCFR93_Actividade_Mod1 As New PCFR93_Actividade_Mod
                PCFR93_Actividade_Mod1.ShowDialog()
                mRepaint = False
            ElseIf mSubFunction2 = "Modify" Then
                xPosition()
                mFunction = "Modify"
                Dim PCFR93_Actividade_Mod1 As New PCFR93_Actividade_Mod
                PCFR93_Actividade_Mod1.ShowDialog()
                mRepaint = True
            ElseIf mSubFunction2 = "Delete" Then
                If MsgBox("Tem a certeza que quer eliminar esta Actividade/Produto Composto?", MsgBoxStyle.YesNo) = vbYes Then

                    Dim mAbreEstrutura As Object, mAbreInstrucao As Object

                    ' The structure table is opened exclusively because sx_Pack follows, which
                    ' rewrites the file.
                    mAbreEstrutura = XUSE(fPCFEDP, "EXCLUSIVE")                     'Elimina o registo...

                    sx_Go(mPointerA1)
                    ' The code is captured before the delete and pack, because it is needed
                    ' afterwards to find the instructions that belong to this structure.
                    mTransformId = sx_GetString("E_ESTRUCT")
                    sx_Delete()
                    sx_Commit()
                    sx_Unlock(sx_RecNo())

                    sx_Pack()

                    ' After the pack, mPointerA1 becomes the first remaining record, or 0 when the
                    ' table is empty.
                    sx_GoTop()
                    If sx_Eof() And sx_Bof() Then
                        mPointerA1 = 0
                    Else
                        mPointerA1 = sx_RecNo()
                    End If
                    sx_Close()


                    ' Instructions are deleted in a second exclusive pass. The loop seeks the
                    ' first one with this structure code in PCFEDI1 order and walks forward while
                    ' the code still matches.
                    mAbreInstrucao = XUSE(fPCFEDI, "EXCLUSIVE")                     'Eliminar as Instrucoes

                    sx_SetOrder(sx_TagArea("PCFEDI1"))
                    sx_Seek(Trim(mTransformId))

                    Do While sx_GetString("I_ESTRUCT") = mTransformId And sx_Eof() = 0
                        sx_Delete()
                        sx_Skip(1)
                    Loop
                    sx_Pack()
                    sx_CloseAll()
                    mRepaint = True
                End If
            ElseIf mSubFunction2 = "Print Ficha" Then
                xPosition()
                ' The print path needs mTransformId from xPosition first, because xImprimeFicha
                ' filters the report on it.
                xCriaTempActivityFile(mTempFolder & "T0000ACT")
                xLoadActivity(True)
                xImprimeFicha()
                mRepaint = False            'This is a report..
            ElseIf mSubFunction2 = "RecalcOne" Then
                ' Redraws afterwards so the recalculated prices appear in the grid.
                xRecalcOne()
                mRepaint = True
            ElseIf mSubFunction2 = "Memoriza" Then

                Dim mDummy As Object

                ' Copies the structure code of the chosen record to the clipboard as text. The
                ' page is not redrawn.
                mDummy = XUSE(fPCFEDP, "RW")
                sx_Go(mPointerA1)
                mTransformId = sx_GetString("E_ESTRUCT")
                sx_Close()
                Clipboard.SetDataObject(mTransformId)
                mMsg = "Código de Produto da Actividade copiado para o Clibboard"                  'Texto
                MsgBox(mMsg, MsgBoxStyle.Information)

            Else
                ' Any action name without a branch is reported in the current language, through
                ' xLang.
                MsgBox(mSubFunction2 & xLang(" não definida", " not defined", "no esta definida", "???"))

            End If
            If mRepaint Then
                Show_Data()
            End If
        End If
    End Function

    ''' <summary>
    ''' Escape disarms the grid, "/" opens the context menu at a fixed point on the form, and Enter
    ''' runs the armed action.
    ''' </summary>
    Private Sub Grid4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid4.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Keys.Escape and Keys.Enter have the same values as the ASCII escape and carriage-return
        ' codes, so comparing them with the typed character works.
        If KeyAscii = Keys.Escape Then                                                                        'Escape
            mGridActive = False
            Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid4.Styles.Focus.BackColor = Color.LightGoldenrodYellow
            Return
        End If

        If e.KeyChar = "/" Then                                                                      'Context Menu
            ContextMenu1.Show(Me, New Point(550, 300))
            Return
        End If

        If KeyAscii = Keys.Enter Then
            If mGridActive Then                                                                      'Grid Selection
                xDecideWhatToDo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A right click disarms the grid the same way Escape does.
    ''' </summary>
    Private Sub Grid4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid4.MouseUp
        If mGridActive = True And e.Button = MouseButtons.Right Then
            mGridActive = False
            Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid4.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' After adding a record, the page is redrawn from the unchanged mPointerA0.
    ''' </summary>
    Private Sub miAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAdd.Click
        Dim PCFR92_New_Actividade_1 As New PCFR92_Actividade_New
        PCFR92_New_Actividade_1.ShowDialog() 'Title: Ficha de Actividade : ADI -> Nova Actividade
        Show_Data()
    End Sub

    ''' <summary>
    ''' miView_Click, like the other menu and button handlers that follow, only highlights the grid,
    ''' stores an action name and arms it. The action itself runs on Enter or double-click in
    ''' xDecideWhatToDo.
    ''' </summary>
    Private Sub miView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miView.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        mSubFunction2 = "View"
        Grid4.Focus()
        mGridActive = True
    End Sub

    Private Sub miModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miModify.Click
        'Modifica
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen

        mSubFunction2 = "Modify"

        Grid4.Focus()
        mGridActive = True
    End Sub

    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen

        mSubFunction2 = "Delete"

        Grid4.Focus()
        mGridActive = True
    End Sub

    Private Sub miPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintList.Click

        Dim PCFMAP_Estrutura_1 As New PCFMAP_Lista_de_Estruturas 'Gera Mapa de Lista de Estruturas
        PCFMAP_Estrutura_1.ShowDialog()

    End Sub

    Private Sub miPrintFicha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintFicha.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()

        mSubFunction2 = "Print Ficha"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Moves forward one page by skipping mxNumRows records from the current top, ignoring the
    ''' filter. The top changes only if that does not run past the end.
    ''' </summary>
    Private Sub Page_Down()
        Dim mAbreEstrutura As Object, i As Object

        mAbreEstrutura = XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))

        sx_Go(mPointerA0)                                'Recorrer para BAIXO
        For i = 1 To mxNumRows
            sx_Skip(1)                                   'Recorrer POR LINHA
        Next

        ' Landing past the last record leaves mPointerA0 and the grid unchanged and shows an
        ' end-of-file message.
        If sx_Eof() = 0 Then                             '...e se andar para baixo...
            mPointerA0 = sx_RecNo()                      'Recalcula a linha PointerA0
            sx_Close()                                   'Fecha as bases
            Show_Data()                                  'Volta a mostrar os dados
        Else
            sx_Close()                                   'Fecha as bases
            MsgBox(xLang("Fim do ficheiro", "End of file", "Fin del fichero", "Fin du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
        End If
    End Sub

    ''' <summary>
    ''' Moves back one page by skipping mxNumRows records from the current top, ignoring the filter.
    ''' </summary>
    Private Sub Page_Up()
        Dim mAbreEstrutura As Object, i As Object

        mAbreEstrutura = XUSE(fPCFEDP, "SHARE")
        sx_SetOrder(sx_TagArea("PCFEDP1"))

        sx_Go(mPointerA0)                        'Recorrer para CIMA
        For i = 1 To mxNumRows
            sx_Skip(-1)                          'Recorrer POR LINHA
        Next

        If sx_Bof() = 0 Then                     '...e se andar para cima...
            mPointerA0 = sx_RecNo()              'Recalcula a linha PointerA0
            sx_Close()                           'Fecha as bases
            Show_Data()                          'Volta a mostrar os dados
        Else                                                    'Se ja esta no BOF...
            ' When the beginning is hit partway through the skip, the view jumps to the first
            ' record. The message is shown only when the record reached is still the current top.
            If mPointerA0 <> sx_RecNo() Then                    'Mas já andou cancela o BOF...
                sx_GoTop()
                mPointerA0 = sx_RecNo()          'Recalcula a linha PointerA0
                sx_Close()                       'Fecha as bases
                Show_Data()                      'Volta a mostrar os dados
            Else                                                'De resto, esta no Inicio do ficheiro
                sx_Close()
                MsgBox(xLang("Inicio do ficheiro", "Beginning of file", "Inicio del fichero", "Comence du fichier"), MsgBoxStyle.Exclamation, "Lasernet 2000")
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------
    '   xImprimeFicha        : Imprime Ficha da Actividade
    '-----------------------------------------------------------------------------------------------------------------------------------  
    Public Function xImprimeFicha()              
        ' Sets the shared report parameters: report file, subreport name, and a selection formula
        ' limited to the current mTransformId. It then opens the CRPrint dialog, which is given no
        ' arguments here.
        Me.Cursor = Cursors.WaitCursor

        mReport = mPath8 & "CR_PCFACT1.rpt"                                     'Mapa
        mSubRep = "SubReport1"                                                  'Subreports
        mSubFilter = ""
        ' Example: mTransformId "ACT01   " gives the formula {pcfedp.E_ESTRUCT}='ACT01', because
        ' the code is trimmed first.
        mPrtFilter = "{pcfedp.E_ESTRUCT}='" & Trim(mTransformId) & "'"   'RecordSelectionFormula
        mChangeSeq = False
        mSelectedSort = ""                                          'SortFields
        mRepName = "Ficha de Actividade"                                       'Report Windows Title

        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' Stops with a message when the report file is missing from mPath8, before any print
        ' dialog opens.
        If File.Exists(mReport) = False Then
            Me.Cursor = Cursors.Default
            MsgBox("O mapa " & mReport & " não existe", MsgBoxStyle.Critical)
            Return Nothing
        End If

        Dim CrPrint_1 As New CRPrint
        CrPrint_1 = New CRPrint
        CrPrint_1.ShowDialog()
        CrPrint_1.Dispose()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Function
    '-----------------------------------------------------------------------------------------------------------------------------------
    '   xPosition: Posiciona QUERY / ITEM 
    '-----------------------------------------------------------------------------------------------------------------------------------  
    Public Function xPosition()
        ' Loads mTransformId from structure record mPointerA1. It must run before View, Modify and
        ' Print Ficha, which depend on that code.
        Dim mDummy As Object

        mDummy = XUSE(fPCFEDP, "SHARE")
        sx_Go(mPointerA1)
        mTransformId = sx_GetString("E_ESTRUCT")
        sx_Close()
    End Function

    ''' <summary>
    ''' Arms the grid for the copy-to-clipboard action.
    ''' </summary>
    Private Sub miMemoriza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miMemoriza.Click
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Memoriza"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Arms the grid for recalculating the single chosen record.
    ''' </summary>
    Private Sub miRecalcOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecalcOne.Click

        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen

        Grid4.Focus()

        mSubFunction2 = "RecalcOne"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Recalculates every structure in one pass. For each one, its instructions' prices are
    ''' refreshed from their products, the priced quantities are summed into sale and cost totals,
    ''' and those totals are written to the structure and to the product that has the same code.
    ''' </summary>
    Private Sub miRecalcAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecalcAll.Click
        Dim mOpenEstrutura As Object
        Dim mOpenProduto As Object
        Dim mOpenInstrucao As Object
        Dim mHelper1 As Object
        Dim mHelper2 As Object
        Dim mHelper3 As Object
        Dim mNo_Fichas As Object
        Dim mNo_Instrucoes As Object

        '---------------------------------------------------------------------------------
        ' Recalcula P3 & P6 de todas as estruturas que tenham na composição um Produto X
        '---------------------------------------------------------------------------------
        mOpenEstrutura = XUSE(fPCFEDP, "RW")
        ' All three tables are opened read-write, each in its own work area, so the nested loops
        ' can switch between them without losing their positions.
        mOpenProduto = XUSE(fPCFPRO, "RW")
        sx_SetOrder(sx_TagArea("PCFPRO1"))
        mOpenInstrucao = XUSE(fPCFEDI, "RW")
        sx_SetOrder(sx_TagArea("PCFEDI1"))

        '-------------------------
        'Recorrer a todas estruturas
        '--------------------------
        sx_Select(mOpenEstrutura)
        sx_GoTop()
        mNo_Fichas = 0
        mNo_Instrucoes = 0
        ' The outer loop walks the structure work area. The inner loop leaves it on the
        ' instruction area, so it is reselected before the skip at the bottom.
        Do While sx_Eof() = 0
            mTransformId = sx_GetString("E_ESTRUCT")
            sx_Select(mOpenInstrucao)
            sx_Seek(mTransformId)
            ' The totals are reset for each structure, so they never carry over from the previous
            ' one.
            mTotVenda = 0
            mTotCusto = 0
            Do While sx_GetString("I_ESTRUCT") = mTransformId And sx_Eof() = 0
                'Para cada Instrução...
                mHelper1 = sx_GetString("I_PROD1")
                mHelper2 = sx_GetDouble("I_QUANT")
                ' mUnit and mCusto are zeroed for each instruction. When the product is missing,
                ' the message is shown and the instruction is written and totalled at zero.
                mUnit = 0
                mCusto = 0
                'Obter Categoria e Preços Base
                sx_Select(mOpenProduto)
                sx_Seek(Trim(mHelper1))
                If sx_Eof() = 0 Then
                    sx_GetString("P_NAME")
                    mHelper3 = sx_GetString("P_MO")
                    xDecidePreco(mBaseVenda, mBaseCusto)
                Else
                    mHelper3 = ""
                    MsgBox("Produto em falta " & mHelper1, MsgBoxStyle.Information)
                End If
                'Update da Instrucao
                sx_Select(mOpenInstrucao)
                sx_Rlock(sx_RecNo())
                ' I_MO is written as "O" when the product's P_MO is "S", and as "M" in every other
                ' case, including a missing product.
                If mHelper3 = "S" Then
                    sx_PutString("I_MO", "O")
                Else
                    sx_PutString("I_MO", "M")
                End If
                sx_PutDouble("I_UNIT", mUnit)
                sx_PutDouble("I_CUSTO", mCusto)
                sx_Commit()

                ' Example: instructions with quantity 2 at 5.00 and quantity 3 at 1.50 give a sale
                ' total of 10 + 4.5 = 14.5.
                mTotVenda = mTotVenda + (mUnit * mHelper2)                  'Total do Preco de Venda
                mTotCusto = mTotCusto + (mCusto * mHelper2)                 'Total do Preco de Custo
                '
                mNo_Instrucoes = mNo_Instrucoes + 1
                sx_Skip(1)
            Loop


            'Update da Estrutura
            sx_Select(mOpenEstrutura)
            ' The sale total goes to E_TABELA and the cost total to E_CUSTO of the current
            ' structure record.
            sx_Rlock(sx_RecNo())
            sx_PutDouble("E_TABELA", mTotVenda)                             'Preco de Venda
            sx_PutDouble("E_CUSTO", mTotCusto)                              'Preco de Custo
            sx_Commit()

            'Update do Produto
            sx_Select(mOpenProduto)
            ' The product with the same code as the structure receives the sale total in P_VEN6E
            ' and the cost total in P_VEN3E. Structures without such a product skip this step.
            sx_Seek(mTransformId)
            If sx_Eof() = 0 Then
                sx_Rlock(sx_RecNo())
                sx_PutDouble("P_VEN6E", mTotVenda)
                sx_PutDouble("P_VEN3E", mTotCusto)
                sx_Commit()
            End If
            '
            sx_Select(mOpenEstrutura)
            mNo_Fichas = mNo_Fichas + 1
            sx_Skip(1)
        Loop

        ' Closes all three work areas before the summary and the redraw.
        sx_CloseAll()

        mMsg = "Actualizou o Preço de Venda e Preço de Custo de " & mNo_Fichas & _
                 " Actividades " & mNo_Instrucoes & vbCrLf

        mMsg = mMsg & "Actualizou também o P3 (Venda) e o P6 (Custo) das fichas de produtos correspondetes a essas Actividades"

        MsgBox(mMsg, MsgBoxStyle.Information)
        Show_Data()
        Grid4.Focus()
    End Sub


    ''' <summary>
    ''' Opens the quick-activity form. The list is not redrawn afterwards.
    ''' </summary>
    Private Sub miActRapida_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miActRapida.Click

        Dim PCFR55_Actividade_Rapida1 As New PCFR55_Actividade_Rapida
        PCFR55_Actividade_Rapida1.ShowDialog()

    End Sub


    Private Sub xbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim PCFR92_New_Actividade_1 As New PCFR92_Actividade_New
        PCFR92_New_Actividade_1.ShowDialog() 'Title: Ficha de Actividade : ADI -> Nova Actividade
        ' Unlike miAdd_Click, this handler also clears mPointerA1 before redrawing.
        mPointerA1 = 0
        Show_Data()
    End Sub

    Private Sub xbRápida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim PCFR55_Actividade_Rapida1 As New PCFR55_Actividade_Rapida
        PCFR55_Actividade_Rapida1.ShowDialog()

    End Sub

    Private Sub xbView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "View"
        mGridActive = True
    End Sub

    Private Sub xbModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Modifica
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Modify"
        mGridActive = True
    End Sub

    Private Sub xbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Delete"
        mGridActive = True
    End Sub

    Private Sub xbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Moves focus to the find box; its Enter key does the search.
        sFind.Focus()
    End Sub

    Private Sub xbProds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim PCFPRO_Lista_1 As New PCFPRO_Lista
        PCFPRO_Lista_1.ShowDialog()

    End Sub

    Private Sub xbPgUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The paging buttons call Page_Up and Page_Down, which are not filter-aware.
        Page_Up()
    End Sub

    Private Sub xbPgDn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Page_Down()
    End Sub

    Private Sub xbReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Disposes the form directly, which also closes it.
        Me.Dispose()
    End Sub

    Private Sub sTipos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub xbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Grid4.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid4.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid4.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid4.Focus()
        mSubFunction2 = "Print Ficha"
        mGridActive = True
    End Sub


    Private Sub miFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFind.Click
        sFind.Focus()
    End Sub

    ''' <summary>
    ''' Escape is accepted and does nothing. Enter looks up the typed code and, if it is found,
    ''' makes that record the top of the page.
    ''' </summary>
    Private Sub sFind_KeyPressEvent(ByVal sender As System.Object, ByVal e As AxPOWEREDITLib._DPowerEditEvents_KeyPressEvent) Handles sFind.KeyPressEvent
        Select Case e.keyAscii

            Case Keys.Escape                                                                                  'Escape

            Case Keys.Enter                                                                                  'Enter

                ' A blank entry is rejected before any table is opened.
                If Trim(sFind.Text) = "" Then
                    MsgBox("Por favor introduza um código", MsgBoxStyle.Exclamation)                                     'AVISO "Por favor introduza um código"
                Else
                    Dim mAbreEstrutura As Object
                    mAbreEstrutura = XUSE(fPCFEDP, "SHARE")                                         'Recorrer
                    sx_SetOrder(sx_TagArea("PCFEDP1"))                                              'às estruturas

                    ' The seek uses the trimmed text against the PCFEDP1 order, the same order
                    ' Show_Data pages through.
                    sx_Seek(Trim(sFind.Text))                                                       'Procurar

                    ' Each outcome closes the table before acting, and mPointerA0 and the page
                    ' stay unchanged when the code is not found.
                    If sx_Eof() = 0 Then
                        mPointerA0 = sx_RecNo()                                                     'Recalcula mPointerA0
                        sx_Close()
                        Show_Data()
                    Else                                                                            'Não Encontrou!
                        sx_Close()
                        MsgBox("Não encontra esse código", MsgBoxStyle.Exclamation)                                      'AVISO "Não encontra esse código"
                    End If
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Cycles the filter T to S to X and back to T, then restarts the list from the first record
    ''' because mPointerA0 is set to 0.
    ''' </summary>
    Private Sub xbTipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If mFiltroActividades = "T" Then
            mFiltroActividades = "S"
        ElseIf mFiltroActividades = "S" Then
            mFiltroActividades = "X"
        ElseIf mFiltroActividades = "X" Then
            mFiltroActividades = "T"
        End If
        mPointerA0 = 0
        Show_Data()
        Grid4.Focus()
    End Sub
End Class
