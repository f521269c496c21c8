' Fills this form's stock, last-price and client controls for the current product held in
' mProduct. xLoadStocksFabrica looks up the product's reference in PCFPRO and uses it to find up
' to four barcodes in PSIBAR. It then queries the AS400 tables WLLYB and WLIYB over ODBC, binds
' the results to three grids and writes the combined quantity to sTotFab. xUltPrices has
' xLoadUltimosPreços build a temporary price file, then copies it into DT4 for GridUltPrc. The
' client picker sCli2 is filled by xLoadcli only the first time the single-client option is shown,
' and each method closes its file access with sx_Close before returning.
Partial Public Class PCFPRO_Generic_Info_Mig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless mLigaConsulta is set, and assigns no return value, so its only results
    ''' are the grid bindings and sTotFab.
    ''' </summary>
    Function xLoadStocksFabrica()

        If mLigaConsulta Then

            Dim mPro
            XUSE(fPCFPRO, "SHARE")
            sx_SetOrder(sx_TagArea("PCFPRO1"))
            ' The product is searched under the PCFPRO1 order; when nothing matches, "???" becomes
            ' the reference and the barcode keys below are built from it.
            sx_Seek(mProduct)
            If sx_Found() = True Then
                mPro = sx_GetString("P_REF")
            Else
                mPro = "???"
            End If
            sx_Close()

            XUSE(fPSIBAR, "SHARE")
            sx_SetOrder(sx_TagArea("PSIBAR2"))
            ' Each barcode key is the trimmed reference plus a fixed suffix under PSIBAR2, so
            ' reference "AB12" gives "AB12BOB", "AB12CAR", "AB12ROL" and "AB12CAJ". A key that is
            ' not found leaves that barcode empty.
            Dim mBarBOB, mBarCAR, mBarROL, mBarCAJ
            mBarBOB = ""
            sx_Seek(Trim(mPro) & "BOB")
            If sx_Found() = True Then
                mBarBOB = sx_GetString("B_BARRAS")
            End If
            mBarCAR = ""
            sx_Seek(Trim(mPro) & "CAR")
            If sx_Found() = True Then
                mBarCAR = sx_GetString("B_BARRAS")
            End If
            mBarROL = ""
            sx_Seek(Trim(mPro) & "ROL")
            If sx_Found() = True Then
                mBarROL = sx_GetString("B_BARRAS")
            End If
            mBarCAJ = ""
            sx_Seek(Trim(mPro) & "CAJ")
            If sx_Found() = True Then
                mBarCAJ = sx_GetString("B_BARRAS")
            End If
            sx_Close()

            ' The AS400 is queried only when at least one barcode was found; otherwise the total
            ' becomes zero and the grids keep whatever they showed before.
            If Len(Trim(mBarBOB)) > 0 Or Len(Trim(mBarCAR)) > 0 Or Len(Trim(mBarROL)) > 0 Or Len(Trim(mBarCAJ)) > 0 Then

                GridStkFab.DataSource = Nothing

                Dim mUser = Environment.GetEnvironmentVariable("AS400_ODBC") ' the AS400 and its user come from the setting AS400_ODBC, as ExecuteODBCQuery reaches it

                Dim dsxls As New DataSet("DataSet1")
                Dim mtable As New DataTable("Table1")
                Dim mtable2 As New DataTable("Table2")
                Dim mtable3 As New DataTable("Table3")

                ' With no CAR barcode only the BOB barcode is queried; otherwise lots matching
                ' either barcode come back. Single quotes are doubled so a barcode containing an
                ' apostrophe stays inside the SQL literal, and only lots with LLOHQ above zero are
                ' returned.
                If Len(Trim(mBarCAR)) = 0 Then

                    mTable = ExecuteODBCQuery("SELECT LLLOTN, LLOHQ, LLLOTS, LLSTOR, LLSKU FROM PSIWBFL.WLLYB" &
                        " WHERE LLSKU = '" & Replace(Trim(mBarBOB), "'", "''") & "' AND LLOHQ > 0", mUser, "BOB")

                Else

                    mtable = ExecuteODBCQuery("SELECT LLLOTN, LLOHQ, LLLOTS, LLSTOR, LLSKU FROM PSIWBFL.WLLYB" &
                                " WHERE (LLSKU = '" & Replace(Trim(mBarBOB), "'", "''") & "' OR LLSKU = '" & Replace(Trim(mBarCAR), "'", "''") & "') AND (LLOHQ > 0)", mUser, "BOB")

                End If

                ' On this failure the method leaves before binding anything, so sTotFab keeps its
                ' previous value.
                If Not mTable.IsInitialized Then
                    MsgBox("Ligação a Leon parece estar «em baixo»", MsgBoxStyle.Critical)
                    Exit Function
                End If

                mtable2 = ExecuteODBCQuery("SELECT LYOHQ, LYSKU FROM PSIWBFL.WLIYB" &
                        " WHERE LYSKU = '" & Replace(Trim(mBarROL), "'", "''") & "' AND LYOHQ > 0", mUser, "PEC")

                If mBarROL = mBarCAJ Then
                    mTable3 = Nothing
                Else

                    mtable3 = ExecuteODBCQuery("SELECT LYOHQ, LYSKU FROM PSIWBFL.WLIYB" &
                                                   " WHERE LYSKU = '" & Replace(Trim(mBarCAJ), "'", "''") & "' AND LYOHQ > 0", mUser, "CAX")
                End If

                GridStkFab.DataSource = mtable
                GridUltBob.DataSource = mtable2
                GridUltPec.DataSource = mtable3

                GridStkFab.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Bobine"
                GridStkFab.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Quant"
                GridStkFab.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Disp"
                GridStkFab.DisplayLayout.Bands(0).Columns(3).Header.Caption = "Tipo"
                GridStkFab.DisplayLayout.Bands(0).Columns(4).Header.Caption = "Barras"
                GridStkFab.DisplayLayout.Bands(0).Columns(1).Format = "###,##0"
                GridStkFab.DisplayLayout.Bands(0).Columns(1).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                GridStkFab.DisplayLayout.Bands(0).Columns(1).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending

                GridUltBob.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Quant"
                GridUltBob.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Barras"
                GridUltBob.DisplayLayout.Bands(0).Columns(0).Format = "###,##0"
                GridUltBob.DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                GridUltBob.DisplayLayout.Bands(0).Columns(0).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending

                If mBarROL <> mBarCAJ Then
                    GridUltPec.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Quant"
                    GridUltPec.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Barras"
                    GridUltPec.DisplayLayout.Bands(0).Columns(0).Format = "###,##0"
                    GridUltPec.DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    GridUltPec.DisplayLayout.Bands(0).Columns(0).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
                End If

                Dim mDisp
                Dim mSubTotal, mSubTotROL, mSubTotCAJ As Integer
                Dim iR As Integer

                mSubTotal = 0

                ' The lot subtotal is read from the text of column 1 (LLOHQ) of the bound grid. It
                ' is taken before the summary rows below are appended, so those rows are not added
                ' into mSubTotal.
                For iR = 0 To GridStkFab.Rows.Count - 1
                    mDisp = CInt(GridStkFab.Rows(iR).Cells(1).Text)
                    mSubTotal = mSubTotal + mDisp
                Next
                mSubTotROL = 0

                For iR = 0 To mtable2.Rows.Count - 1
                    mDisp = mtable2.Rows(iR).Item(0)
                    mSubTotROL = mSubTotROL + mDisp
                Next
                mSubTotCAJ = 0

                If Not mBarROL = mBarCAJ Then
                    For iR = 0 To mtable3.Rows.Count - 1
                        mDisp = mtable3.Rows(iR).Item(0)
                        mSubTotCAJ = mSubTotCAJ + mDisp
                    Next
                End If

                If mSubTotROL > 0 Then
                    dsxls.Tables.Add(mtable)
                    Dim row As DataRow
                    row = dsxls.Tables("Table1").NewRow()
                    row.Item(0) = "PEÇAS"
                    row.Item(1) = mSubTotROL
                    row.Item(2) = "DIS"
                    row.Item(3) = "ROLLOS"
                    row.Item(4) = mBarROL
                    dsxls.Tables("Table1").Rows.Add(row)
                End If

                If mSubTotCAJ > 0 Then
                    If mSubTotROL <= 0 Then
                        dsxls.Tables.Add(mtable)
                    End If
                    Dim rowC As DataRow
                    rowC = dsxls.Tables("Table1").NewRow()
                    rowC.Item(0) = "CAIXAS"
                    rowC.Item(1) = mSubTotCAJ
                    rowC.Item(2) = "DIS"
                    rowC.Item(3) = "CAJAS"
                    rowC.Item(4) = mBarCAJ
                    dsxls.Tables("Table1").Rows.Add(rowC)
                End If

                ' Example: lots of 500 and 300, ROL stock totalling 200 and no CAJ stock give one
                ' PEÇAS row of 200 and a total of 1000.
                sTotFab.Text = mSubTotal + mSubTotROL + mSubTotCAJ

            Else
                sTotFab.Text = 0
            End If
            sTotFab.Refresh()

        End If

    End Function

    Function xUltPrices()

        Dim mFile
        ' Path of the temporary file that xLoadUltimosPreços fills and this method reads back.
        mFile = mTempFolder & "F0000PRC"

        ' The filter flags, the chosen client and mProduct are passed on; a result of zero or less
        ' shows a message and leaves DT4 and the grid as they were.
        If xLoadUltimosPreços(sGr.Checked, sEnc.Checked, sOrc.Checked, rbTodos.Checked, sCli2.Text, sCli2.Value, mProduct) > 0 Then

            ' Cleared first so repeated calls do not accumulate rows; every record of the file is
            ' then copied in file order.
            DT4.Clear()

            mTmp = sx_Use(mFile, "Temp", OPEN_EXCLUSIVE, SDEFOX)

            sx_GoTop()
            While sx_Eof() = 0
                Dim mrow As DataRow
                mrow = DT4.NewRow
                mrow("Nome") = sx_GetString("NOME")
                mrow("Data") = xx_GetDateString("DATA")
                mrow("Docum") = sx_GetString("DOCUM")
                mrow("Quant") = sx_GetDouble("QUANT")
                ' When mContrib matches this fixed value, prices are shown multiplied by 1000, so
                ' 0.0125 becomes 12.5.
                If Trim(mContrib) = "502884347" Then
                    mrow("Preço") = sx_GetDouble("PREÇO") * 1000
                Else
                    mrow("Preço") = sx_GetDouble("PREÇO")
                End If
                mrow("Código") = sx_GetString("CODIGO")
                ' Keeps each row's record number in the temporary file.
                mrow("Recno") = sx_RecNo()
                DT4.Rows.Add(mrow)
                sx_Skip(1)
            End While

            sx_Close()

            GridUltPrc.DataSource = DT4
            GridUltPrc.Focus()

        Else
            MsgBox("Não existem entradas para este Cliente/Produto", MsgBoxStyle.Exclamation)
        End If

        ' Returns True whether or not entries were found.
        xUltPrices = True

    End Function

    ''' <summary>
    ''' Visibility follows rbTodos even though the handler is attached to rbOne's change. The client
    ''' list is loaded at most once per form instance through mCliLoaded and is not refreshed later.
    ''' </summary>
    Private Sub rbOne_CheckedChanged(sender As Object, e As EventArgs) Handles rbOne.CheckedChanged
        If rbTodos.Checked Then
            sCli2.Visible = False
            Label8.Visible = False
        Else
            sCli2.Visible = True
            Label8.Visible = True
            If mCliLoaded = False Then
                xLoadcli()
                mCliLoaded = True
            End If
        End If
    End Sub

    Function xLoadcli()

        ' Cleared first so a repeated call does not duplicate entries; each item is the client
        ' code and name joined by a space, in NORVALIA1 order.
        sCli2.Items.Clear()
        XUSE(fNORVALIA, "SHARE")
        sx_SetOrder(sx_TagArea("NORVALIA1"))
        sx_GoTop()
        While sx_Eof() = 0
            sCli2.Items.Add(sx_GetString("C_CLIENT") & " " & sx_GetString("C_NAME"))
            sx_Skip(1)
        End While
        sx_Close()
        sCli2.MaxDropDownItems = 25
    End Function

End Class
