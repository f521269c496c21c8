' Shows one production transformation header and its stock movement lines in a read-only grid. The
' user can step to the previous or next transformation, edit the header, delete single lines or
' print. mTransfNum is the state every handler shares: Load fills it from the record at
' mPointerG2, Prev/Next replace it, and xLoadMov, Apply, Print and the line delete all key off it.
' Headers come from the PCFTRA table and lines from PCFMOV under the PCFMOVD order, and each
' handler closes its table before the next one is opened. Deleting a line takes two steps: the
' context menu arms a mode, then a grid double-click acts on the chosen row.
Imports Apollo.ApolloAPI
Imports GARTAREL.Dranovik1
Imports GARTAREL.DranovikX
Imports GARTAREL.Dranovik4
Imports VB = Microsoft.VisualBasic


Public Class PCFPRO_Fabrico_Trans_View
    ''' <summary>
    ''' Number of the transformation on screen; it is the key used to seek both the header table and
    ''' its movement lines, and it is handed to the print form.
    ''' </summary>
    Dim mTransfNum As String

    ''' <summary>
    ''' The header is read from whatever record mPointerG2 points at, so that pointer must be set
    ''' before the form loads. The header table is closed before xLoadMov opens the movement table.
    ''' </summary>
    Private Sub PCFPRO_Fabrico_Trans_View_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Grid1.Rows.Count = 1
        Grid1.Rows.MinSize = 21

        Grid1.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.ScrollBars = ScrollBars.Horizontal
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False
        Grid1.ContextMenu = ContextMenu1
        Grid1.AllowEditing = False

        Dim x = XUSE(fPCFTRA, "SHARE")
        sx_Go(mPointerG2)
        mTransfNum = sx_GetString("T_NUMBER")
        Dim mTransName = sx_GetString("T_DESCR")
        Dim mTransEstrutura = sx_GetString("T_ORIGEM")
        Dim mTransDate = xx_GetDateString("T_DATE")
        Dim mOper = sx_GetString("T_OPER")
        Dim mQuantidade = sx_GetDouble("T_QUANT")
        sx_Close()

        sTranNum.Text = mTransfNum
        sEstrutura.Text = mTransEstrutura
        sTranName.Text = mTransName
        sTranDate.Text = mTransDate
        sOper.Text = mOper
        sQuant.Text = mQuantidade

        xLoadMov()

        sTranName.Focus()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid with each PCFMOV row whose A_NUMBER equals mTransfNum, cutting back to the
    ''' header row first. It seeks the number under PCFMOVD and reads forward while the number still
    ''' matches, so it relies on that order keeping a transformation's lines together. If the first
    ''' record after the seek carries another number, the grid stays empty.
    ''' </summary>
    Function xLoadMov()

        Grid1.Rows.Count = 1
        Grid1.AllowEditing = False
        Grid1.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid1.ShowCursor = False

        Dim x = XUSE(fPCFMOV, "SHARE")
        sx_SetOrder(sx_TagArea("PCFMOVD"))
        sx_Seek(mTransfNum)

        Dim mRow As String
        Dim mCount As Integer

        While sx_GetString("A_NUMBER") = mTransfNum And sx_Eof() = 0

            ' Line total, e.g. quantity 3 and unit 2.5 give 7.5, shown as 7.50.
            Dim mQuant = sx_GetDouble("A_QUANT") * sx_GetDouble("A_UNIT")

            Dim mTipo

            ' Rows start with a tab so the first grid column stays blank; the columns after it are
            ' type, product, description, quantity, unit, total and record number.
            mRow = Chr(9)

            If sx_GetString("A_TYPE") = "0" Then

                mTipo = "Entrada"

            Else

                mTipo = "Saída"

            End If

            mRow = mRow & mTipo & Chr(9)

            mRow = mRow & sx_GetString("A_PRODUCT") & Chr(9)
            mRow = mRow & sx_GetString("A_DESC_1") & Chr(9)

            ' Whole quantities print without decimals: 1200 shows as 1,200, while 12.5 fails the
            ' CInt test and shows as 12.50.
            If sx_GetDouble("A_QUANT") = CInt(sx_GetDouble("A_QUANT")) Then
                mRow = mRow & Format(sx_GetDouble("A_QUANT"), "###,##0") & Chr(9)
            Else
                mRow = mRow & Format(sx_GetDouble("A_QUANT"), "###,##0.00") & Chr(9)
            End If

            ' mDec is shared; at 5 the unit value keeps five decimals, so 2.5 shows as 2.50000,
            ' otherwise it keeps two.
            If mDec = 5 Then
                mRow = mRow & Format(sx_GetDouble("A_UNIT"), "###,##0.00000") & Chr(9)
            Else
                mRow = mRow & Format(sx_GetDouble("A_UNIT"), "##,###,##0.00") & Chr(9)
            End If

            mRow = mRow & Format(mQuant, "###,##0.00") & Chr(9)
            ' The record number goes in the last column, where xDecideWhatToDo reads it back to
            ' find the record to delete.
            mRow = mRow & sx_RecNo()
            Grid1.AddItem(mRow)
            sx_Skip(1)
            mCount = mCount + 1

        End While

        sx_Close()
        mRow = ""

        Grid1.Refresh()
        Return Nothing

    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        xLimpaTransf()
        Me.Dispose()

    End Sub

    Function xLimpaTransf()

        If MsgBox("Tem a certeza que pretente eliminar esta Transformação?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

        End If

    End Function

    ''' <summary>
    ''' Seeks the current number under PCFTRA1 and steps one record back. At the start of the table
    ''' it closes the table and returns, leaving mTransfNum and the screen on the current
    ''' transformation.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        Dim x As Object = XUSE(fPCFTRA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTRA1"))
        sx_Seek(mTransfNum)
        sx_Skip(-1)
        If sx_Bof() Then
            sx_Close()
            MsgBox("Inicio do Ficheiro", MsgBoxStyle.Information)
            Return
        End If
        mTransfNum = sx_GetString("T_NUMBER")
        Dim mTransName = sx_GetString("T_DESCR")
        Dim mTransEstrutura = sx_GetString("T_ORIGEM")
        Dim mTransDate = xx_GetDateString("T_DATE")
        Dim mOper = sx_GetString("T_OPER")
        Dim mQuantidade = sx_GetDouble("T_QUANT")
        sx_Close()

        sTranNum.Text = mTransfNum
        sEstrutura.Text = mTransEstrutura
        sTranName.Text = mTransName
        sTranDate.Text = mTransDate
        sOper.Text = mOper
        sQuant.Text = mQuantidade

        xLoadMov()

    End Sub

    ''' <summary>
    ''' Same as btnPrev_Click but one record forward; at end of file nothing on screen changes.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Dim x As Object = XUSE(fPCFTRA, "SHARE")
        sx_SetOrder(sx_TagArea("PCFTRA1"))
        sx_Seek(mTransfNum)
        sx_Skip(1)

        If sx_Eof <> 0 Then
            sx_Close()
            MsgBox("Fim do Ficheiro", MsgBoxStyle.Information)
            Return
        End If

        mTransfNum = sx_GetString("T_NUMBER")
        Dim mTransName = sx_GetString("T_DESCR")
        Dim mTransEstrutura = sx_GetString("T_ORIGEM")
        Dim mTransDate = xx_GetDateString("T_DATE")
        Dim mOper = sx_GetString("T_OPER")
        Dim mQuantidade = sx_GetDouble("T_QUANT")
        sx_Close()

        sTranNum.Text = mTransfNum
        sEstrutura.Text = mTransEstrutura
        sTranName.Text = mTransName
        sTranDate.Text = mTransDate
        sOper.Text = mOper
        sQuant.Text = mQuantidade

        xLoadMov()

    End Sub

    ''' <summary>
    ''' Arms delete mode by highlighting the focused row and setting the shared flags that
    ''' xDecideWhatToDo checks, so no line is removed until a later double-click.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid1.Refresh()
        Grid1.Focus()

        mGridActive = True
        mFunction = "Delete"

    End Sub

    Private Sub miLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLimpa.Click
        xLimpaTransf()
    End Sub

    ''' <summary>
    ''' mTransformId is set before the print form is created and shown, so it names this
    ''' transformation while that modal form runs.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        mTransformId = mTransfNum
        Dim listing As New PCFPRO_Fabrico_Trans_Print
        listing.ShowDialog()
    End Sub

    Private Sub miPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrint.Click

        mTransformId = mTransfNum
        Dim listing As New PCFPRO_Fabrico_Trans_Print
        listing.ShowDialog()

    End Sub

    Private Sub Grid1_DoubleClick(sender As Object, e As EventArgs) Handles Grid1.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Acts only when the context menu has armed a mode. It takes the record number from the last
    ''' column of the current row and resets the grid look set by miDelete_Click. mGridActive and
    ''' mFunction stay set afterwards.
    ''' </summary>
    Function xDecideWhatToDo()

        If mGridActive = True Then

            mMovRec = Grid1.GetData(Grid1.Row, Grid1.Cols.Count - 1)
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mFunction = "Modify" Then

            End If

            If mFunction = "Delete" Then

                If MsgBox("Tem a certeza que pretende eliminar esta linha?", MsgBoxStyle.YesNo, "Elimina") = MsgBoxResult.Yes Then

                    ' The fields are read into variables before sx_Delete, so xUpdatePro still
                    ' receives the product, type, quantity, location and date after the record is
                    ' gone.
                    mMov = XUSE(fPCFMOV, "RW")
                    sx_Go(mMovRec)
                    sx_GetString("A_NUMBER")
                    mNumber = sx_GetString("A_NUMBER")
                    mType = sx_GetString("A_TYPE") ' the stock movement type ("0" in, "3" out) that the transformation wrote

                    Dim mProduct = Trim(sx_GetString("A_PRODUCT"))
                    Dim mLocation = sx_GetString("A_LOC")
                    mQuant = sx_GetDouble("A_QUANT")
                    Dim mDate = xx_GetDateString("A_DATE")
                    sx_GetString("A_CABO")

                    ' Audit fields are stamped on the record before it is deleted, using the
                    ' shared operator and terminal ids rather than anything typed on the form.
                    sx_Rlock(sx_RecNo())
                    sx_PutString("A_UOPER", mOper)
                    sx_PutString("A_UTERM", mTermId)
                    sx_PutDateString("A_UDATE", VB.DateAndTime.Now.ToShortDateString)
                    sx_PutString("A_UTIME", VB.DateAndTime.Now.ToShortTimeString)
                    sx_PutString("A_UPROG", "W/TRF")

                    sx_Delete()
                    xUpdatePro("Del", mProduct, mType, mQuant, mLocation, mDate, 0, "")
                    sx_Select(mMov) ' xUpdatePro closes the product table it opened
                    sx_Close()

                    ' Reloads the grid so the deleted line disappears from it.
                    xLoadMov()

                End If

            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Saves the description, date and operator from the text boxes to the header. It then copies
    ''' the new date onto each movement line of this transformation so that the lines and the header
    ''' carry the same date. The date is captured once, before either table is opened, and written
    ''' to both A_DATE and A_DATE_DOC.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click


        Dim mNewDate = sTranDate.Text

        Dim x = XUSE(fPCFTRA, "RW")
        sx_SetOrder(sx_TagArea("PCFTRA1"))
        sx_Seek(mTransfNum)
        sx_Rlock(sx_RecNo)
        sx_PutString("T_DESCR", sTranName.Text)
        sx_PutDateString("T_DATE", sTranDate.Text)
        sx_PutString("T_OPER", sOper.Text)
        sx_Commit()
        sx_Close()

        x = XUSE(fPCFMOV, "RW")
        sx_SetOrder(sx_TagArea("PCFMOVD"))
        sx_Seek(mTransfNum)

        ' Uses the same matching walk as xLoadMov, locking and committing each line before moving
        ' to the next.
        While sx_GetString("A_NUMBER") = mTransfNum And sx_Eof() = 0
            sx_Rlock(sx_RecNo)
            sx_PutDateString("A_DATE", mNewDate)
            sx_PutDateString("A_DATE_DOC", mNewDate)
            sx_PutString("A_UOPER", mOper)
            sx_PutString("A_UTERM", mTermId)
            sx_PutDateString("A_UDATE", VB.DateAndTime.Now.ToLongDateString)
            sx_PutString("A_UTIME", VB.DateAndTime.Now.ToShortTimeString)
            sx_PutString("A_UPROG", "W/TMO")
            sx_Commit()
            sx_Skip(1)
        End While
        sx_Close()

        MsgBox("Cabeçalho da Transformação actualizada", MsgBoxStyle.Information)

    End Sub
End Class
