' Lists the bobine records of fPCFBOB in Grid5 and lets the user modify or delete one by
' double-clicking it. xLoadGrid5 reads the records whose B_STATUS is "A" in PCFBOB9 order, filters
' them by the sTipo choice, and adds one tab-separated row per kept record, with its record number
' in the last column. The double-click handler reads that number back and then, depending on
' mFunction, opens BAR_Modify or deletes the record. The grid is reloaded after either action,
' when sTipo changes and when refresh is pressed.
Imports Apollo.ApolloAPI

Public Class PCFTAB_Bobines

    Private Sub PCFTAB_Bobines_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 lists everything except "PL-" pallets, and any other index lists only pallets.
        sTipo.CheckedIndex = 0
    End Sub

    Function xLoadGrid5() As Object

        ' Keeping only the header row means each reload starts from an empty list.
        Grid5.Rows.Count = 1
        Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.ShowCursor = True
        Grid5.Hide()


        mStatus = "A"

        mBob = XUSE(fPCFBOB, "SHARE")
        sx_SetOrder(sx_TagArea("PCFBOB9"))
        TotRec = sx_RecCount()
        ' The loop stops at the first record whose status differs, so it relies on records with
        ' the same B_STATUS being adjacent in PCFBOB9 order.
        sx_Seek(mStatus)
        Dim i As Integer

        'Ler ficheiro fPCFBOB
        While sx_GetString("B_STATUS") = mStatus And sx_Eof() = 0
            Dim mBOBINE = sx_GetString("B_BOBINE")
            mProduct = sx_GetString("B_PRODUCT")
            Dim mQTY_INI = sx_GetDouble("B_QTY_INI")
            Dim mCORTES = sx_GetDouble("B_CORTES")

            ' For example, 500 initial minus 120 cut leaves 380, and a record with 0 left is
            ' skipped below.
            Dim mQTY_LEFT = mQTY_INI - mCORTES
            Dim mINSERT = True

            If sTipo.CheckedIndex = 0 Then
                '14.08.2008 - Filtrar paletes
                If Mid(mBOBINE, 1, 3) = "PL-" Then
                    mINSERT = False
                End If
            Else
                If Mid(mBOBINE, 1, 3) <> "PL-" Then
                    mINSERT = False
                End If
            End If
            If mINSERT = True Then
                '02.09.2008 - Retirar bobines = "PEÇAS"
                If Trim(mBOBINE) = "PEÇAS" Then
                    mINSERT = False
                ElseIf Mid(mBOBINE, 1, 3) = "ROL" Or Mid(mBOBINE, 1, 3) = "RL-" Then
                    mINSERT = False
                ElseIf mQTY_LEFT = 0 Then
                    mINSERT = False
                ElseIf Len(Trim(mProduct)) = 0 Then
                    mINSERT = False
                End If
            End If
            If mINSERT = True Then

                ' The leading tab leaves the first column empty, and the record number goes last,
                ' where the double-click handler reads it.
                Dim mSTR As String = Chr(9)
                mSTR = mSTR & mBOBINE & Chr(9)
                mSTR = mSTR & mProduct & Chr(9)
                mSTR = mSTR & sx_GetString("B_RES") & Chr(9)
                mSTR = mSTR & mQTY_INI & Chr(9)
                mSTR = mSTR & mCORTES & Chr(9)
                mSTR = mSTR & mQTY_LEFT & Chr(9)
                mSTR = mSTR & CStr(sx_RecNo())
                Grid5.AddItem(mSTR)

            End If


            sx_Skip(1)
            i += 1
        End While

        sx_Close()
        Grid5.Show()
        Grid5.Refresh()

    End Function


    Private Sub Grid5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid5.DoubleClick
        ' - SE TEM O FOCO NO FORM
        If mGridActive = True Then


            '- LER PONTEIRO

            mPointer1 = Grid5.GetData(Grid5.Row, Grid5.Cols.Count - 1)
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.Styles.Focus.BackColor = Color.LightGoldenrodYellow

            ' After BAR_Modify, the grid is reloaded only when mResult comes back as "1".
            If mFunction = "MOD" Then

                Dim BAR_Modify As New BAR_Modify
                BAR_Modify.ShowDialog()
                BAR_Modify.Dispose()
                If mResult = "1" Then
                    xLoadGrid5()
                End If


            ElseIf mFunction = "DEL" Then

                ' The file is reopened with "RW", positioned on the stored record number, and the
                ' grid is rebuilt so the row disappears.
                XUSE(fPCFBOB, "RW")
                sx_Go(CInt(mPointer1))
                sx_Delete()
                sx_Close()
                xLoadGrid5()
                Grid5.Refresh()

            End If

        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub sTipo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sTipo.ValueChanged
        xLoadGrid5()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        xLoadGrid5()
    End Sub
End Class
