' Lists each record of the table opened through fPSIBAR in Grid5, one row per record, with the
' record number stored in the last column. Adding, modifying and deleting share module-level
' state: the Modifica and Elimina menus set mFunction and mGridActive, and a later double-click
' acts on the record number of the chosen row. The dialogs and the reload step communicate through
' mResult, where "1" means the grid must be rebuilt.
Imports Apollo.ApolloAPI

Public Class PCFTAB_Codigos_de_Barra

    Private Sub PCFTAB_Codigos_de_Barra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        xLoadGrid5()
    End Sub

    Function xLoadGrid5()
        ' Keeps only the header row, so every reload rebuilds the list without duplicating rows.
        Grid5.Rows.Count = 1
        Grid5.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Grid5.ShowCursor = True
        ' The grid stays hidden while rows are added and is shown again once the table is closed.
        Grid5.Hide()
        Dim k As Integer
        Dim mRecord As String
        XUSE(fPSIBAR, "SHARE")
        TotRec = sx_RecCount()
        Call sx_GoTop()
        Do While sx_Eof() = 0
            ' The leading tab leaves the first column empty, and sx_RecNo goes last so that
            ' Grid5_DoubleClick can read it from Cols.Count - 1.
            mRecord = Chr(9)
            mRecord = mRecord & sx_GetString("B_REF") & Chr(9)
            mRecord = mRecord & sx_GetString("B_BARRAS") & Chr(9)
            mRecord = mRecord & sx_GetString("B_NOME") & Chr(9)
            mRecord = mRecord & sx_GetString("B_EMBALA") & Chr(9)
            mRecord = mRecord & sx_GetString("B_COR") & Chr(9)
            mRecord = mRecord & sx_RecNo()
            Grid5.AddItem(mRecord)
            Call sx_Skip(1)
            k = k + 1
        Loop
        Call sx_Close()
        Grid5.Show()
        Grid5.Refresh()
    End Function

    Private Sub AdicionaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdicionaToolStripMenuItem.Click
        ' mResult is reset first so that an earlier "1" cannot trigger a reload; the grid is
        ' rebuilt only if the value is "1" after the dialog closes.
        mResult = "0"
        Dim x = New BAR_Nova
        x.ShowDialog()
        x.Dispose()
        If mResult = "1" Then
            Call xLoadGrid5()
            Grid5.Refresh()
        End If
    End Sub

    Private Sub ModificaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModificaToolStripMenuItem.Click
        ' Nothing is edited yet: this arms the grid and highlights the top row, and the next
        ' double-click opens BAR_Modify for the row chosen then.
        mGridActive = True
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid5.Row = Grid5.TopRow
        Grid5.Focus()
        mResult = "0"
        mFunction = "MOD"
    End Sub

    Private Sub EliminaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminaToolStripMenuItem.Click
        ' Deletion follows the same two-step path, and the double-click removes the record
        ' immediately.
        mGridActive = True
        Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Grid5.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen
        Grid5.Row = Grid5.TopRow
        Grid5.Focus()
        mResult = "0"
        mFunction = "DEL"
    End Sub

    Private Sub ImprimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimeToolStripMenuItem.Click
        mFilter = ""
        mReport = mPath8 & "CR_PCFBAR"
        If System.IO.File.Exists(mReport) Then
            Dim x = New CRPrint
            x.ShowDialog()
            x.Dispose()
        Else
            MsgBox("Mapa não definido", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub Grid5_DoubleClick(sender As Object, e As EventArgs) Handles Grid5.DoubleClick
        If mGridActive Then
            ' Reads the record number that xLoadGrid5 placed in the last column.
            mPointer1 = Grid5.GetData(Grid5.Row, (Grid5.Cols.Count - 1))
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
            Grid5.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
            Grid5.Styles.Focus.BackColor = System.Drawing.Color.LightGoldenrodYellow
            If mFunction = "MOD" Then
                Dim x = New BAR_Modify
                x.ShowDialog()
                x.Dispose()
                If mResult = "1" Then
                    Call xLoadGrid5()
                End If
            ElseIf mFunction = "DEL" Then
                ' The table is reopened read-write, positioned by record number, and the record is
                ' deleted before the grid is reloaded.
                XUSE(fPSIBAR, "RW")
                Call sx_Go(mPointer1)
                Call sx_Delete()
                Call sx_Close()
                xLoadGrid5()
                Grid5.Refresh()
            End If
        End If
    End Sub

    Private Sub btnReturn_Click(sender As Object, e As EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Private Sub IndexaçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IndexaçãoToolStripMenuItem.Click
        ' The old index file is removed so that both tags are built anew while the table is held
        ' exclusively.
        System.IO.File.Delete(mPath1 & "PSIBAR.CDX")
        XUSE(fPSIBAR, "EXCLUSIVE")
        Dim x As Object
        Dim mOption As Object
        x = sx_IndexTag(mPath1 & "PSIBAR.CDX", "PSIBAR1", "SUBSTR(B_BARRAS,1,12)", mOption, 0, "")
        ' For example, B_REF "ABC1234X" and B_EMBALA "cx12" give the key "ABC1234CX1".
        x = sx_IndexTag(mPath1 & "PSIBAR.CDX", "PSIBAR2", "SUBSTR(B_REF,1,7)+SUBSTR(UPPER(B_EMBALA),1,3)", mOption, 0, "")
        Call sx_Close()
        MsgBox("Ficheiro " & fPSIBAR & " reindexado com sucesso", MsgBoxStyle.Information)
    End Sub

End Class
