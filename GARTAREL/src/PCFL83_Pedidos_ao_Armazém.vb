' Lists warehouse order lines from the PCFPED table in Grid5 and lets the user act on a whole
' order at once. On load the table is opened exclusively, lines with a blank P_NIVEL are deleted
' and packed away, and xLoad_Data fills the grid. Menu items and buttons only arm a mode by
' setting mGridActive and a text in mSubFunction2. The next double-click on a row runs
' xDecideWhatToDo, which takes the record number from the row's last column and suspends,
' reactivates, deletes, reprioritises or prints every line sharing that row's P_PED_NUM. Printing
' an order builds a temporary table with xCriaTempFile, fills it with xExtraiDados and opens
' CRPrint, which works from shared settings such as mReport, mPrtFilter and mRepName.
Imports System.IO

Public Class PCFL83_Pedidos_ao_Armazém
    ''' <summary>
    ''' Order number of the row last acted on. xDecideWhatToDo sets it, and xExtraiDados uses it as
    ''' its seek key, so it must be set before xExtraiDados runs.
    ''' </summary>
    Private mPedNum As String
    ''' <summary>
    ''' Base path of the temporary print table, without extension. xCriaTempFile adds ".DBF" and
    ''' ".CDX" to it, and xExtraiDados opens the table through this field.
    ''' </summary>
    Private w_file As String

    ''' <summary>
    ''' Cleans the table before showing it, so the grid only ever lists lines that have a priority
    ''' level.
    ''' </summary>
    Private Sub PCFL83_Pedidos_ao_Armazém_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Leaves only the first row, so nothing from an earlier view remains while the cleanup
        ' runs.
        Grid5.Rows.Count = 1
        Grid5.AllowEditing = 0

        ' Exclusive access is taken here because the reindex and pack below rewrite the file. The
        ' "RW" opens used elsewhere do not do that.
        XUSE(fPCFPED, "EXCLUSIVE")

        sx_SetOrder(sx_TagArea("PCFPED1"))

        ' Rebuilds the PCFPED1 tag before the walk, so the scan and the later seeks run on a
        ' current index.
        sx_Reindex()
  
        sx_GoTop()

        While sx_Eof = 0
            ' Trim makes a level made only of spaces count as empty, so such lines are marked for
            ' deletion too.
            If Trim(sx_GetString("P_NIVEL")) = "" Then
                sx_Delete()
            End If
            sx_Skip(1)
        End While

        ' Pack physically removes every record marked deleted, including any marked earlier by
        ' miZapAnteriores_Click.
        sx_Pack()
        sx_Close()

        xLoad_Data()
        Grid5.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds Grid5 from the table in PCFPED1 order, one grid row per record. It also corrects
    ''' P_ZONA on the way and clears mSubFunction2, so any action must be armed again after a
    ''' reload.
    ''' </summary>
    Function xLoad_Data()

        ' Later assignments override the earlier zeros, and the grid ends with HighLight 2,
        ' FocusRect 3 and a green focus colour.
        Grid5.SelectionMode() = 3
        Grid5.FocusRect = 0
        Grid5.HighLight = 0
        Grid5.FocusRect = 0
        Grid5.ShowCursor = True
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        ' Resets to the first row before AddItem appends, so reloading after an action does not
        ' duplicate rows.
        Grid5.Rows.Count = 1

        ' Opened read-write because the loop may write P_ZONA back.
        XUSE(fPCFPED, "RW")

        sx_SetOrder(sx_TagArea("PCFPED1"))

        sx_GoTop()

        Dim mZona, mz, mInverz As Object
        Dim mLocal, mItem As String
        While sx_Eof = 0
            If sx_GetString("P_PED_STA") = "A" Or sx_GetString("P_PED_STA") = "X" Then
                mInverz = Space(1)
            Else
                mInverz = Space(1)
            End If


            mLocal = sx_GetString("P_LOC_SUGE")
            mZona = sx_GetString("P_ZONA")

            ' The zone is derived from the suggested location and written back only when it
            ' differs from the stored value, so unchanged records are not committed.
            mz = xFindZona(mLocal)

            If mz <> mZona Then
                sx_PutString("P_ZONA", mz)
                sx_Commit()
            End If

            ' The leading tab leaves column 0 empty, which puts P_NIVEL in column 1 and each
            ' following field one column further right.
            mItem = vbTab
            mItem = mItem + sx_GetString("P_NIVEL") + vbTab
            mItem = mItem + sx_GetString("P_PED_NUM") + vbTab
            mItem = mItem + sx_GetString("P_PED_STA") + vbTab
            mItem = mItem + sx_GetString("P_ENCNUM") + vbTab
            mItem = mItem + sx_GetString("P_ENCLIN") + vbTab
            mItem = mItem + sx_GetString("P_LOCAL") + vbTab
            mItem = mItem + sx_GetString("P_PRODUCT") + vbTab
            mItem = mItem + sx_GetString("P_EMBALA") + vbTab
            mItem = mItem + sx_GetString("P_DESC") + vbTab
            ' Whole units with thousands grouping, e.g. 1234567 shows as "1,234,567" (separator
            ' set by culture) and 0 shows as "0".
            mItem = mItem + Format(sx_GetDouble("P_QTY_PED"), "##,###,##0") + vbTab
            mItem = mItem + sx_GetString("P_ZONA") + vbTab
            mItem = mItem + sx_GetString("P_CLIENT") + vbTab
            mItem = mItem + sx_GetString("P_CLINAME") + vbTab
            mItem = mItem + sx_GetString("P_BOB_SUGE") + vbTab
            mItem = mItem + sx_GetString("P_LOC_SUGE") + vbTab
            ' Date and time are joined by a space into one cell. The processing date and time
            ' below are joined the same way.
            mItem = mItem & xx_GetDateString("P_PED_DT") & " " & sx_GetString("P_PED_HR") & vbTab
            mItem = mItem & xx_GetDateString("P_PROC_DT") & " " & sx_GetString("P_PROC_HR") & vbTab
            mItem = mItem & mInverz & vbTab
            mItem = mItem + sx_GetString("P_PROC_OP") + vbTab
            ' The record number has no trailing tab and lands in column 20. xDecideWhatToDo reads
            ' it from Cols.Count - 1, so the two agree only while the grid has 21 columns.
            mItem = mItem & sx_RecNo

            Grid5.AddItem(mItem)
            sx_Skip(1)
        End While

        sx_Close()
        Grid5.Refresh()
        mSubFunction2 = ""

        Me.Focus()
        Grid5.Focus()

    End Function

    ''' <summary>
    ''' Only arms the action. Nothing is written until a row is double-clicked, which then runs the
    ''' "Suspende" branch of xDecideWhatToDo. The other arming handlers below follow this same
    ''' pattern.
    ''' </summary>
    Private Sub miSuspend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSuspend.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Suspende"
    End Sub

    Private Sub miReactiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miReactiva.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Reactiva"
    End Sub

    Private Sub Grid5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick
        xDecideWhatToDo()
    End Sub

    ''' <summary>
    ''' Runs the armed mode on the double-clicked row. If no mode is armed, or mSubFunction2 was
    ''' cleared by a reload, no branch matches and nothing happens.
    ''' </summary>
    Function xDecideWhatToDo()
        If mGridActive Then
            ' The record number stored by xLoad_Data in the last column. The following branches
            ' use it to reach the physical record behind the row.
            Dim mRecno As Object = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)

            ' Switches off the green focus look set when the mode was armed. This shows that the
            ' click has been taken.
            Grid5.FocusRect = 0
            Grid5.HighLight = 0
            Grid5.FocusRect = 0
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            If mSubFunction2 = "Suspende" Then
                XUSE(fPCFPED, "RW")

                sx_SetOrder(sx_TagArea("PCFPED1"))
                ' The jump by record number only yields the order number. The seek then lands on
                ' the order's first line in PCFPED1 order.
                sx_Go(mRecno)

                mPedNum = sx_GetString("P_PED_NUM")

                sx_Seek(mPedNum)

                ' The loop stops at the first record with another order number. It therefore
                ' relies on the PCFPED1 key keeping all lines of one order next to each other.
                While sx_GetString("P_PED_NUM") = mPedNum And sx_Eof = 0
                    ' Every line of the order gets status "X". The Reactiva branch sets the same
                    ' lines back to "A".
                    sx_PutString("P_PED_STA", "X")
                    sx_Commit()
                    sx_Skip(1)
                End While

                sx_Close()
                ' Reloading shows the new statuses and clears mSubFunction2, so a second
                ' double-click does not repeat the action.
                xLoad_Data()

            ElseIf mSubFunction2 = "Reactiva" Then
                XUSE(fPCFPED, "RW")

                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(mRecno)

                mPedNum = sx_GetString("P_PED_NUM")

                sx_Seek(mPedNum)

                While mPedNum = sx_GetString("P_PED_NUM") And sx_Eof = 0
                    sx_PutString("P_PED_STA", "A")
                    sx_Commit()
                    sx_Skip(1)
                End While

                sx_Close()
                xLoad_Data()

            ElseIf mSubFunction2 = "Print Ped" Then
                mNivel = "2"
                XUSE(fPCFPED, "RW")

                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(mRecno)

                mPedNum = sx_GetString("P_PED_NUM")
                ' These values are read from the clicked line and are used by xExtraiDados and the
                ' report title below.
                mNivel = sx_GetString("P_NIVEL")
                mCliCode = sx_GetString("P_CLIENT")
                mLocalX = sx_GetString("P_LOCAL")

                sx_Close()

                w_file = mTempFolder + "T0000L34"
                ' The table must be created first, because xExtraiDados opens it and selects its
                ' TmpCdx1 tag.
                xCriaTempFile(w_file)
                xExtraiDados()


                ' CRPrint reads these shared settings when it opens. An empty filter prints every
                ' record of the temporary table.
                mReport = mPath8 + "CR_PCFL34PA.rpt"
                mPrtFilter = ""
                mSubRep = ""
                mChangeSeq = False

                ' Level "1", "2" or "3" picks the title, e.g. order "123" at level "1" gives
                ' "Pedido 123 (Prioridade Alta)". Any other level leaves mRepName as the last
                ' report set it.
                If mNivel = "1" Then
                    mRepName = "Pedido " + mPedNum + " (Prioridade Alta)"
                ElseIf mNivel = "2" Then
                    mRepName = "Pedido " + mPedNum + " (Prioridade Normal)"
                ElseIf mNivel = "3" Then
                    mRepName = "Pedido " + mPedNum + " (Prioridade Baixa)"
                End If

                Dim f As CRPrint = New CRPrint()
                f.ShowDialog()
                f.Dispose()

            ElseIf mSubFunction2 = "Print Eti Teste" Then
                mNivel = "2"
                XUSE(fPCFPED, "RW")

                sx_SetOrder(sx_TagArea("PCFPED1"))
                sx_Go(mRecno)

                mPedNum = sx_GetString("P_PED_NUM")
                mNivel = sx_GetString("P_NIVEL")

                sx_Close()

                mReport = mPath8 + "CR_PCFLBL_Teste.rpt"
                ' A report selection formula limits the labels to the clicked order's number.
                mPrtFilter = "{PCFPED.P_PED_NUM}='" + mPedNum + "'"
                mSubRep = ""
                mChangeSeq = False
                mRepName = "Lista de Etiquetas para Teste"

                Dim f As CRPrint = New CRPrint()
                f.ShowDialog()
                f.Dispose()

            ElseIf mSubFunction2 = "Delete" Then

                XUSE(fPCFPED, "RW")

                sx_SetOrder(sx_TagArea("PCFPED1"))

                sx_Go(mRecno)

                mPedNum = sx_GetString("P_PED_NUM")

                ' After each deletion the order number is sought again instead of skipping. The
                ' loop ends only when the table reports end of file, so it depends on the seek
                ' reaching end of file once the order has no undeleted lines left.
                sx_Seek(mPedNum)

                While sx_Eof = 0
                    sx_Delete()
                    sx_Seek(mPedNum)
                End While
                sx_Close()
                xLoad_Data()

            ElseIf mSubFunction2 = "Pri1" Or mSubfunction2 = "Pri2" Or mSubFunction2 = "Pri3" Then

                XUSE(fPCFPED, "RW")

                sx_SetOrder(sx_TagArea("PCFPED1"))

                sx_Go(mRecno)

                mPedNum = sx_GetString("P_PED_NUM")

                sx_Seek(mPedNum)

                While mPedNum = sx_GetString("P_PED_NUM") And sx_Eof = 0
                    ' The fourth character of the mode becomes the new level on every line of the
                    ' order, e.g. "Pri2" gives "2".
                    sx_PutString("P_NIVEL", Mid(mSubFunction2, 4, 1))
                    sx_Commit()
                    sx_Skip(1)
                End While
                sx_Close()
                xLoad_Data()


            End If
        End If
    End Function

    ''' <summary>
    ''' Prints the full pending list directly with no filter and needs no selected row.
    ''' </summary>
    Private Sub miPrintLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintLista.Click
        mReport = mPath8 + "CR_PCFPED.rpt"
        mPrtFilter = ""
        mSubRep = ""
        mChangeSeq = False
        mRepName = "Lista de Pedidos Pendentes"
        Dim f As CRPrint = New CRPrint()
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it. Any table opened by this form is closed by the handler
        ' that opened it.
        MyBase.Dispose()
    End Sub

    Private Sub miVazias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miVazias.Click
        mReport = mPath8 + "CR_PCFLBL_Vazias.rpt"
        ' Selects bobbins with status "A" whose initial quantity minus cuts is zero and whose code
        ' starts with "12", "0" or "E".
        mPrtFilter = "({PCFBOB.B_STATUS}='A') and ({PCFBOB.B_QTY_INI} - {PCFBOB.B_CORTES}=0) and (mid({PCFBOB.B_BOBINE},1,2) = '12' or mid({PCFBOB.B_BOBINE},1,1) = '0' or mid({PCFBOB.B_BOBINE},1,1) = 'E')"
        mSubRep = ""
        mChangeSeq = False
        mRepName = "Lista de Bobines Vazias"
        Dim f As CRPrint = New CRPrint()
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Arms the label test print, which only reads the clicked line's order number and level.
    ''' </summary>
    Private Sub btnLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLabels.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Print Eti Teste"
    End Sub

    ''' <summary>
    ''' Arms the same "Print Ped" mode as miPrintPed_Click.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Print Ped"
    End Sub

    Private Sub miPrintPed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintPed.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Print Ped"
    End Sub


    ''' <summary>
    ''' Recreates the temporary print table from nothing each time. Old .DBF and .CDX files are
    ''' removed first so leftover data from an earlier print cannot appear.
    ''' </summary>
    Function xCriaTempFile(ByRef w_file As String)
        Dim w_file2 As String
        Dim mResult As Object

        ' File.Delete raises no error when the file is absent, so the first print works without an
        ' existing file.
        File.Delete(w_file + ".DBF")
        w_file2 = w_file + ".CDX"
        File.Delete(w_file2)
        mResult = sx_CreateNew(w_file + ".DBF", "Tmp", SDEFOX, 38)

        sx_CreateField("CLIENTE", "C", 8, 0)
        sx_CreateField("CLINAME", "C", 35, 0)
        sx_CreateField("NUMERO", "C", 8, 0)
        sx_CreateField("LINHA", "C", 3, 0)
        sx_CreateField("LOCAL", "C", 2, 0)
        sx_CreateField("LOC_NM", "C", 40, 0)
        sx_CreateField("PRODUTO", "C", 12, 0)
        sx_CreateField("DESC", "C", 40, 0)
        sx_CreateField("DESC2", "C", 40, 0)
        sx_CreateField("DESC3", "C", 40, 0)
        sx_CreateField("EMBALA", "C", 3, 0)
        sx_CreateField("DATA", "D", 8, 0)
        sx_CreateField("MES", "C", 7, 0)
        sx_CreateField("PREVISTA", "D", 8, 0)
        sx_CreateField("MESPREV", "C", 7, 0)
        sx_CreateField("SIT", "C", 1, 0)
        sx_CreateField("VEND", "C", 4, 0)
        sx_CreateField("QUANT", "N", 12, 0)
        sx_CreateField("FALTA", "N", 12, 0)
        sx_CreateField("STOCK", "N", 12, 0)
        sx_CreateField("UNIT", "N", 15, 5)
        sx_CreateField("UN", "C", 3, 0)
        sx_CreateField("KM", "C", 1, 0)
        sx_CreateField("TAXAIVA", "N", 2, 0)
        sx_CreateField("DESCT1", "N", 10, 2)
        sx_CreateField("DESCT2", "N", 10, 2)
        sx_CreateField("DESCT3", "N", 10, 2)
        sx_CreateField("DESCT4", "N", 10, 2)
        sx_CreateField("MOEDA", "C", 3, 0)
        sx_CreateField("CAMBIO", "N", 12, 5)
        sx_CreateField("LIQ", "N", 12, 2)
        sx_CreateField("IVA", "N", 12, 2)
        sx_CreateField("TOT", "N", 12, 2)
        sx_CreateField("BOBINE", "C", 20, 0)
        sx_CreateField("OBS", "C", 50, 0)
        sx_CreateField("ENCCLI", "C", 20, 0)
        sx_CreateField("TRANSP", "C", 1, 0)
        sx_CreateField("BOBDEST", "C", 10, 0)

        ' Writes the structure declared by the sx_CreateField calls above. The file must be closed
        ' before it is reopened to build the index.
        sx_CreateExec()
        sx_Close()

        ' Reopened exclusively so the index tag can be written into the .CDX file.
        sx_Use(w_file, "Tmp", OPEN_EXCLUSIVE, SDEFOX)

        ' Orders the copied lines by client, then date as a yyyymmdd text, then product.
        ' xExtraiDados selects this tag before appending.
        sx_IndexTag(w_file2, "TmpCdx1", "CLIENTE+DTOS(DATA)+PRODUTO")

        sx_Close()
    End Function


    ''' <summary>
    ''' Copies every line of the order in mPedNum into the temporary table. It looks up a location
    ''' name for each line in PCFALT by client and location code.
    ''' </summary>
    Function xExtraiDados()
        Dim f1, f2, f4 As Object

        f1 = XUSE(fPCFPED, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPED1"))

        f4 = XUSE(fPCFALT, "SHARE")
        sx_SetOrder(sx_TagArea("PCFALT1"))

        ' The value kept from each open call is used with sx_Select to switch among the three open
        ' tables. Each field read or write acts on the table selected at that moment.
        f2 = sx_Use(w_file, "Temp", OPEN_EXCLUSIVE, SDEFOX)

        sx_SetOrder(sx_TagArea("TmpCdx1"))

        sx_Select(f1)
        ' Puts the order table on the order's first line. The loop then walks forward while the
        ' number still matches.
        sx_Seek(mPedNum)
        Dim mData As Date
        Dim mCli, mDesc, mEmbalagem, mDesc2, mDesc3, mEncCli, mTransp, mBobdest As Object

        While sx_GetString("P_PED_NUM") = mPedNum And sx_Eof = 0
            mNumber = sx_GetString("P_ENCNUM")
            mNivel = sx_GetString("P_NIVEL")

            mCli = sx_GetString("P_CLIENT")
            mCliName = sx_GetString("P_CLINAME")

            mProduct = sx_GetString("P_PRODUCT")
            mDesc = sx_GetString("P_DESC")
            mEmbalagem = sx_GetString("P_EMBALA")
            mDesc2 = sx_GetString("P_BOB_SUGE")
            mDesc3 = sx_GetString("P_LOC_SUGE")
            mQuant = sx_GetDouble("P_QTY_PED")
            mEncCli = sx_GetString("P_ENCCLI")
            mLocalX = sx_GetString("P_LOCAL")

            ' A date whose first character is a space counts as blank and is stored as xNoDate.
            If Mid(sx_GetString("P_PED_DT"), 1, 1) = Space(1) Then
                mData = xNoDate
            Else
                mData = xx_GetDateString("P_PED_DT")
            End If

            mTransp = sx_GetString("P_TRANSP")
            mBobdest = sx_GetString("P_BOB_DEST")


            sx_Select(f4)

            ' The key is client followed by location, e.g. client "00000012" and location "01"
            ' give "0000001201".
            sx_Seek(mCli & mLocalX)

            ' When no PCFALT entry is found, the location name is left empty instead of keeping
            ' the previous line's name.
            If sx_Eof = 0 Then
                mLocNmX = sx_GetString("A_LOC_NM")
            Else
                mLocNmX = ""
            End If

            sx_Select(f2)

            sx_AppendBlank()
            sx_PutString("NUMERO", mNumber)
            sx_PutString("CLIENTE", mCli)
            sx_PutString("CLINAME", mCliName)
            sx_PutString("PRODUTO", mProduct)
            sx_PutString("DESC", mDesc)
            sx_PutString("EMBALA", mEmbalagem)
            sx_PutString("DESC2", mDesc2)
            sx_PutString("DESC3", mDesc3)
            ' The date is passed as text in the current culture's short date format.
            sx_PutDateString("DATA", mData.ToShortDateString)
            sx_PutDouble("QUANT", mQuant)
            sx_PutString("ENCCLI", mEncCli)
            sx_PutString("LOCAL", mLocalX)
            sx_PutString("LOC_NM", mLocNmX)
            sx_PutString("TRANSP", mTransp)
            sx_PutString("BOBDEST", mBobdest)
            sx_Commit()

            ' The order table must be selected again before skipping, or the skip would move the
            ' temporary table instead.
            sx_Select(f1)
            sx_skip(1)

        End While


        ' Closes all three tables, so CRPrint can open the temporary file afterwards.
        sx_CloseAll()


    End Function

    ''' <summary>
    ''' Arms deletion. No confirmation is asked, and the next double-click deletes every line of
    ''' that row's order.
    ''' </summary>
    Private Sub miDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDelete.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Delete"
    End Sub

    ''' <summary>
    ''' The digit at the end of the mode text is written as the new P_NIVEL for the order. The same
    ''' applies to Pri2 and Pri3.
    ''' </summary>
    Private Sub miPri1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPri1.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Pri1"
    End Sub

    Private Sub miPri2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPri2.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Pri2"
    End Sub

    Private Sub miPri3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPri3.Click
        Grid5.HighLight = 2
        Grid5.FocusRect = 3
        Grid5.Styles.Focus.BackColor = Color.DarkSeaGreen
        Grid5.Refresh()
        Grid5.Focus()
        mGridActive = True
        mSubFunction2 = "Pri3"
    End Sub

    ''' <summary>
    ''' After confirmation, every record is removed. The table is opened exclusively for this, then
    ''' the empty grid is reloaded.
    ''' </summary>
    Private Sub miZap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZap.Click

        If MsgBox("LIMPA O FICHEIRO DE PEDIDOS AO ARMAZÉM - Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            XUSE(fPCFPED, "EXCLUSIVE")
            sx_Zap()
            sx_CloseAll()
            xLoad_Data()

        End If
    End Sub

    ''' <summary>
    ''' After confirmation, marks for deletion every line whose order date is before today. The
    ''' marked lines stay in the file until the pack in the next form load.
    ''' </summary>
    Private Sub miZapAnteriores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miZapAnteriores.Click
        Dim mRecno As Object
        If MsgBox("LIMPA O FICHEIRO DE PEDIDOS AO ARMAZÉM - Tem a certeza?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            XUSE(fPCFPED, "RW")

            sx_SetOrder(sx_TagArea("PCFPED1"))
            sx_Go(mRecno)

            mPedNum = sx_GetString("P_PED_NUM")
            sx_GoTop()

            While sx_Eof = 0
                If xx_GetDateString("P_PED_DT") < Today Then
                    sx_Delete()
                End If
                sx_Skip(1)
            End While
            sx_Close()
            xLoad_Data()
        End If
    End Sub

    ''' <summary>
    ''' Deletes one fixed file and reports the result in a message box. The handlers that follow do
    ''' the same for other file names.
    ''' </summary>
    Private Sub miDelSymbol1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion1.Click
        Dim w_file = "C:\pcffiles\PDTX11.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub
    Private Sub miDelSymbol2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion2.Click
        Dim w_file = "C:\pcffiles\PDTX21.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub
    Private Sub miDelSymbol3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion3.Click
        Dim w_file = "C:\pcffiles\PDTX31.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub

    Private Sub Psion4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion4.Click

        Dim w_file = "C:\pcffiles\PDTX41.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub

    Private Sub Psion5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion5.Click

        Dim w_file = "C:\pcffiles\PDTX51.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub

    Private Sub Psion6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion6.Click

        Dim w_file = "C:\pcffiles\PDTX61.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub

    Private Sub Psion9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Psion9.Click

        Dim w_file = "C:\pcffiles\PDTX91.DBF"

        If File.Exists(w_file) Then
            File.Delete(w_file)
            MsgBox("Apagou o " & w_file, MsgBoxStyle.Information)
        Else
            MsgBox("O ficheiro " & w_file & " não existe")
        End If

    End Sub

End Class
